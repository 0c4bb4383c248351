'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PocketDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTBLBORDRO As TBLBORDRODataTable
    
    Private tableTBLCARIISLEMLER As TBLCARIISLEMLERDataTable
    
    Private tableTBLCARIKARTLAR As TBLCARIKARTLARDataTable
    
    Private tableTBLCEKSENET As TBLCEKSENETDataTable
    
    Private tableTBLDEPOHARDETBAG As TBLDEPOHARDETBAGDataTable
    
    Private tableTBLFIYATGRUP As TBLFIYATGRUPDataTable
    
    Private tableTBLGELIRGIDER As TBLGELIRGIDERDataTable
    
    Private tableTBLGELIRGIDERTANIM As TBLGELIRGIDERTANIMDataTable
    
    Private tableTBLGRUP As TBLGRUPDataTable
    
    Private tableTBLKASA As TBLKASADataTable
    
    Private tableTBLKASAHAREKETLERI As TBLKASAHAREKETLERIDataTable
    
    Private tableTBLKONTROL As TBLKONTROLDataTable
    
    Private tableTBLSONSATISFIYAT As TBLSONSATISFIYATDataTable
    
    Private tableTBLSTOKHARDETBAG As TBLSTOKHARDETBAGDataTable
    
    Private tableTBLTAHSILATRAPORU As TBLTAHSILATRAPORUDataTable
    
    Private tableTBLYAZICIALTTASARIM As TBLYAZICIALTTASARIMDataTable
    
    Private tableTBLYAZICIDETAYTASARIM As TBLYAZICIDETAYTASARIMDataTable
    
    Private tableTBLYAZICIUSTTASARIM As TBLYAZICIUSTTASARIMDataTable
    
    Private tableTBLYETKILER As TBLYETKILERDataTable
    
    Private tableTBLZIYARET As TBLZIYARETDataTable
    
    Private tableTBLCARICLUBKART As TBLCARICLUBKARTDataTable
    
    Private tableTBLSABITLER As TBLSABITLERDataTable
    
    Private tableTBLSTOKHAR As TBLSTOKHARDataTable
    
    Private tableTBLSTOKKARTLARI As TBLSTOKKARTLARIDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TBLBORDRO")) Is Nothing) Then
                MyBase.Tables.Add(New TBLBORDRODataTable(ds.Tables("TBLBORDRO")))
            End If
            If (Not (ds.Tables("TBLCARIISLEMLER")) Is Nothing) Then
                MyBase.Tables.Add(New TBLCARIISLEMLERDataTable(ds.Tables("TBLCARIISLEMLER")))
            End If
            If (Not (ds.Tables("TBLCARIKARTLAR")) Is Nothing) Then
                MyBase.Tables.Add(New TBLCARIKARTLARDataTable(ds.Tables("TBLCARIKARTLAR")))
            End If
            If (Not (ds.Tables("TBLCEKSENET")) Is Nothing) Then
                MyBase.Tables.Add(New TBLCEKSENETDataTable(ds.Tables("TBLCEKSENET")))
            End If
            If (Not (ds.Tables("TBLDEPOHARDETBAG")) Is Nothing) Then
                MyBase.Tables.Add(New TBLDEPOHARDETBAGDataTable(ds.Tables("TBLDEPOHARDETBAG")))
            End If
            If (Not (ds.Tables("TBLFIYATGRUP")) Is Nothing) Then
                MyBase.Tables.Add(New TBLFIYATGRUPDataTable(ds.Tables("TBLFIYATGRUP")))
            End If
            If (Not (ds.Tables("TBLGELIRGIDER")) Is Nothing) Then
                MyBase.Tables.Add(New TBLGELIRGIDERDataTable(ds.Tables("TBLGELIRGIDER")))
            End If
            If (Not (ds.Tables("TBLGELIRGIDERTANIM")) Is Nothing) Then
                MyBase.Tables.Add(New TBLGELIRGIDERTANIMDataTable(ds.Tables("TBLGELIRGIDERTANIM")))
            End If
            If (Not (ds.Tables("TBLGRUP")) Is Nothing) Then
                MyBase.Tables.Add(New TBLGRUPDataTable(ds.Tables("TBLGRUP")))
            End If
            If (Not (ds.Tables("TBLKASA")) Is Nothing) Then
                MyBase.Tables.Add(New TBLKASADataTable(ds.Tables("TBLKASA")))
            End If
            If (Not (ds.Tables("TBLKASAHAREKETLERI")) Is Nothing) Then
                MyBase.Tables.Add(New TBLKASAHAREKETLERIDataTable(ds.Tables("TBLKASAHAREKETLERI")))
            End If
            If (Not (ds.Tables("TBLKONTROL")) Is Nothing) Then
                MyBase.Tables.Add(New TBLKONTROLDataTable(ds.Tables("TBLKONTROL")))
            End If
            If (Not (ds.Tables("TBLSONSATISFIYAT")) Is Nothing) Then
                MyBase.Tables.Add(New TBLSONSATISFIYATDataTable(ds.Tables("TBLSONSATISFIYAT")))
            End If
            If (Not (ds.Tables("TBLSTOKHARDETBAG")) Is Nothing) Then
                MyBase.Tables.Add(New TBLSTOKHARDETBAGDataTable(ds.Tables("TBLSTOKHARDETBAG")))
            End If
            If (Not (ds.Tables("TBLTAHSILATRAPORU")) Is Nothing) Then
                MyBase.Tables.Add(New TBLTAHSILATRAPORUDataTable(ds.Tables("TBLTAHSILATRAPORU")))
            End If
            If (Not (ds.Tables("TBLYAZICIALTTASARIM")) Is Nothing) Then
                MyBase.Tables.Add(New TBLYAZICIALTTASARIMDataTable(ds.Tables("TBLYAZICIALTTASARIM")))
            End If
            If (Not (ds.Tables("TBLYAZICIDETAYTASARIM")) Is Nothing) Then
                MyBase.Tables.Add(New TBLYAZICIDETAYTASARIMDataTable(ds.Tables("TBLYAZICIDETAYTASARIM")))
            End If
            If (Not (ds.Tables("TBLYAZICIUSTTASARIM")) Is Nothing) Then
                MyBase.Tables.Add(New TBLYAZICIUSTTASARIMDataTable(ds.Tables("TBLYAZICIUSTTASARIM")))
            End If
            If (Not (ds.Tables("TBLYETKILER")) Is Nothing) Then
                MyBase.Tables.Add(New TBLYETKILERDataTable(ds.Tables("TBLYETKILER")))
            End If
            If (Not (ds.Tables("TBLZIYARET")) Is Nothing) Then
                MyBase.Tables.Add(New TBLZIYARETDataTable(ds.Tables("TBLZIYARET")))
            End If
            If (Not (ds.Tables("TBLCARICLUBKART")) Is Nothing) Then
                MyBase.Tables.Add(New TBLCARICLUBKARTDataTable(ds.Tables("TBLCARICLUBKART")))
            End If
            If (Not (ds.Tables("TBLSABITLER")) Is Nothing) Then
                MyBase.Tables.Add(New TBLSABITLERDataTable(ds.Tables("TBLSABITLER")))
            End If
            If (Not (ds.Tables("TBLSTOKHAR")) Is Nothing) Then
                MyBase.Tables.Add(New TBLSTOKHARDataTable(ds.Tables("TBLSTOKHAR")))
            End If
            If (Not (ds.Tables("TBLSTOKKARTLARI")) Is Nothing) Then
                MyBase.Tables.Add(New TBLSTOKKARTLARIDataTable(ds.Tables("TBLSTOKKARTLARI")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLBORDRO() As TBLBORDRODataTable
        Get
            Return Me.tableTBLBORDRO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLCARIISLEMLER() As TBLCARIISLEMLERDataTable
        Get
            Return Me.tableTBLCARIISLEMLER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLCARIKARTLAR() As TBLCARIKARTLARDataTable
        Get
            Return Me.tableTBLCARIKARTLAR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLCEKSENET() As TBLCEKSENETDataTable
        Get
            Return Me.tableTBLCEKSENET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLDEPOHARDETBAG() As TBLDEPOHARDETBAGDataTable
        Get
            Return Me.tableTBLDEPOHARDETBAG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLFIYATGRUP() As TBLFIYATGRUPDataTable
        Get
            Return Me.tableTBLFIYATGRUP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLGELIRGIDER() As TBLGELIRGIDERDataTable
        Get
            Return Me.tableTBLGELIRGIDER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLGELIRGIDERTANIM() As TBLGELIRGIDERTANIMDataTable
        Get
            Return Me.tableTBLGELIRGIDERTANIM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLGRUP() As TBLGRUPDataTable
        Get
            Return Me.tableTBLGRUP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLKASA() As TBLKASADataTable
        Get
            Return Me.tableTBLKASA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLKASAHAREKETLERI() As TBLKASAHAREKETLERIDataTable
        Get
            Return Me.tableTBLKASAHAREKETLERI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLKONTROL() As TBLKONTROLDataTable
        Get
            Return Me.tableTBLKONTROL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLSONSATISFIYAT() As TBLSONSATISFIYATDataTable
        Get
            Return Me.tableTBLSONSATISFIYAT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLSTOKHARDETBAG() As TBLSTOKHARDETBAGDataTable
        Get
            Return Me.tableTBLSTOKHARDETBAG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLTAHSILATRAPORU() As TBLTAHSILATRAPORUDataTable
        Get
            Return Me.tableTBLTAHSILATRAPORU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLYAZICIALTTASARIM() As TBLYAZICIALTTASARIMDataTable
        Get
            Return Me.tableTBLYAZICIALTTASARIM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLYAZICIDETAYTASARIM() As TBLYAZICIDETAYTASARIMDataTable
        Get
            Return Me.tableTBLYAZICIDETAYTASARIM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLYAZICIUSTTASARIM() As TBLYAZICIUSTTASARIMDataTable
        Get
            Return Me.tableTBLYAZICIUSTTASARIM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLYETKILER() As TBLYETKILERDataTable
        Get
            Return Me.tableTBLYETKILER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLZIYARET() As TBLZIYARETDataTable
        Get
            Return Me.tableTBLZIYARET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLCARICLUBKART() As TBLCARICLUBKARTDataTable
        Get
            Return Me.tableTBLCARICLUBKART
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLSABITLER() As TBLSABITLERDataTable
        Get
            Return Me.tableTBLSABITLER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLSTOKHAR() As TBLSTOKHARDataTable
        Get
            Return Me.tableTBLSTOKHAR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLSTOKKARTLARI() As TBLSTOKKARTLARIDataTable
        Get
            Return Me.tableTBLSTOKKARTLARI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PocketDataSet = CType(MyBase.Clone,PocketDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
