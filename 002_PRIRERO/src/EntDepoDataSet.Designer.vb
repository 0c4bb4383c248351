'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EntDepoDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class EntDepoDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTBLCARIKARTLAR As TBLCARIKARTLARDataTable
    
    Private tableTBLDEPOHAR As TBLDEPOHARDataTable
    
    Private tableTBLDEPOHARDETBAG As TBLDEPOHARDETBAGDataTable
    
    Private tableTBLDEPOLAR As TBLDEPOLARDataTable
    
    Private tableTBLFISLER As TBLFISLERDataTable
    
    Private tableTBLHAREKETLER As TBLHAREKETLERDataTable
    
    Private tableTBLSTOKKARTLARI As TBLSTOKKARTLARIDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("TBLCARIKARTLAR")) Is Nothing) Then
                MyBase.Tables.Add(New TBLCARIKARTLARDataTable(ds.Tables("TBLCARIKARTLAR")))
            End If
            If (Not (ds.Tables("TBLDEPOHAR")) Is Nothing) Then
                MyBase.Tables.Add(New TBLDEPOHARDataTable(ds.Tables("TBLDEPOHAR")))
            End If
            If (Not (ds.Tables("TBLDEPOHARDETBAG")) Is Nothing) Then
                MyBase.Tables.Add(New TBLDEPOHARDETBAGDataTable(ds.Tables("TBLDEPOHARDETBAG")))
            End If
            If (Not (ds.Tables("TBLDEPOLAR")) Is Nothing) Then
                MyBase.Tables.Add(New TBLDEPOLARDataTable(ds.Tables("TBLDEPOLAR")))
            End If
            If (Not (ds.Tables("TBLFISLER")) Is Nothing) Then
                MyBase.Tables.Add(New TBLFISLERDataTable(ds.Tables("TBLFISLER")))
            End If
            If (Not (ds.Tables("TBLHAREKETLER")) Is Nothing) Then
                MyBase.Tables.Add(New TBLHAREKETLERDataTable(ds.Tables("TBLHAREKETLER")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLCARIKARTLAR() As TBLCARIKARTLARDataTable
        Get
            Return Me.tableTBLCARIKARTLAR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLDEPOHAR() As TBLDEPOHARDataTable
        Get
            Return Me.tableTBLDEPOHAR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLDEPOHARDETBAG() As TBLDEPOHARDETBAGDataTable
        Get
            Return Me.tableTBLDEPOHARDETBAG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLDEPOLAR() As TBLDEPOLARDataTable
        Get
            Return Me.tableTBLDEPOLAR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLFISLER() As TBLFISLERDataTable
        Get
            Return Me.tableTBLFISLER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLHAREKETLER() As TBLHAREKETLERDataTable
        Get
            Return Me.tableTBLHAREKETLER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLSTOKKARTLARI() As TBLSTOKKARTLARIDataTable
        Get
            Return Me.tableTBLSTOKKARTLARI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As EntDepoDataSet = CType(MyBase.Clone,EntDepoDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return CType(cln,Global.System.Data.DataSet)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TBLCARIKARTLAR")) Is Nothing) Then
                MyBase.Tables.Add(New TBLCARIKARTLARDataTable(ds.Tables("TBLCARIKARTLAR")))
            End If
            If (Not (ds.Tables("TBLDEPOHAR")) Is Nothing) Then
                MyBase.Tables.Add(New TBLDEPOHARDataTable(ds.Tables("TBLDEPOHAR")))
            End If
            If (Not (ds.Tables("TBLDEPOHARDETBAG")) Is Nothing) Then
                MyBase.Tables.Add(New TBLDEPOHARDETBAGDataTable(ds.Tables("TBLDEPOHARDETBAG")))
            End If
            If (Not (ds.Tables("TBLDEPOLAR")) Is Nothing) Then
                MyBase.Tables.Add(New TBLDEPOLARDataTable(ds.Tables("TBLDEPOLAR")))
            End If
            If (Not (ds.Tables("TBLFISLER")) Is Nothing) Then
                MyBase.Tables.Add(New TBLFISLERDataTable(ds.Tables("TBLFISLER")))
            End If
            If (Not (ds.Tables("TBLHAREKETLER")) Is Nothing) Then
                MyBase.Tables.Add(New TBLHAREKETLERDataTable(ds.Tables("TBLHAREKETLER")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTBLCARIKARTLAR = CType(MyBase.Tables("TBLCARIKARTLAR"),TBLCARIKARTLARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLCARIKARTLAR) Is Nothing) Then
                Me.tableTBLCARIKARTLAR.InitVars
            End If
        End If
        Me.tableTBLDEPOHAR = CType(MyBase.Tables("TBLDEPOHAR"),TBLDEPOHARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLDEPOHAR) Is Nothing) Then
                Me.tableTBLDEPOHAR.InitVars
            End If
        End If
        Me.tableTBLDEPOHARDETBAG = CType(MyBase.Tables("TBLDEPOHARDETBAG"),TBLDEPOHARDETBAGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLDEPOHARDETBAG) Is Nothing) Then
                Me.tableTBLDEPOHARDETBAG.InitVars
            End If
        End If
        Me.tableTBLDEPOLAR = CType(MyBase.Tables("TBLDEPOLAR"),TBLDEPOLARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLDEPOLAR) Is Nothing) Then
                Me.tableTBLDEPOLAR.InitVars
            End If
        End If
        Me.tableTBLFISLER = CType(MyBase.Tables("TBLFISLER"),TBLFISLERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLFISLER) Is Nothing) Then
                Me.tableTBLFISLER.InitVars
            End If
        End If
        Me.tableTBLHAREKETLER = CType(MyBase.Tables("TBLHAREKETLER"),TBLHAREKETLERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLHAREKETLER) Is Nothing) Then
                Me.tableTBLHAREKETLER.InitVars
            End If
        End If
        Me.tableTBLSTOKKARTLARI = CType(MyBase.Tables("TBLSTOKKARTLARI"),TBLSTOKKARTLARIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLSTOKKARTLARI) Is Nothing) Then
                Me.tableTBLSTOKKARTLARI.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "EntDepoDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EntDepoDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTBLCARIKARTLAR = New TBLCARIKARTLARDataTable()
        MyBase.Tables.Add(Me.tableTBLCARIKARTLAR)
        Me.tableTBLDEPOHAR = New TBLDEPOHARDataTable()
        MyBase.Tables.Add(Me.tableTBLDEPOHAR)
        Me.tableTBLDEPOHARDETBAG = New TBLDEPOHARDETBAGDataTable()
        MyBase.Tables.Add(Me.tableTBLDEPOHARDETBAG)
        Me.tableTBLDEPOLAR = New TBLDEPOLARDataTable()
        MyBase.Tables.Add(Me.tableTBLDEPOLAR)
        Me.tableTBLFISLER = New TBLFISLERDataTable()
        MyBase.Tables.Add(Me.tableTBLFISLER)
        Me.tableTBLHAREKETLER = New TBLHAREKETLERDataTable()
        MyBase.Tables.Add(Me.tableTBLHAREKETLER)
        Me.tableTBLSTOKKARTLARI = New TBLSTOKKARTLARIDataTable()
        MyBase.Tables.Add(Me.tableTBLSTOKKARTLARI)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBLCARIKARTLAR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBLDEPOHAR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBLDEPOHARDETBAG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBLDEPOLAR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBLFISLER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBLHAREKETLER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBLSTOKKARTLARI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As EntDepoDataSet = New EntDepoDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBLCARIKARTLARDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnCariNo As Global.System.Data.DataColumn
        
        Private columnCariKodu As Global.System.Data.DataColumn
        
        Private columnCariAdi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLCARIKARTLAR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CariNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CariKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CariAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLCARIKARTLARRow
            Get
                Return CType(Me.Rows(index),TBLCARIKARTLARRow)
            End Get
        End Property
        
        Public Event TBLCARIKARTLARRowChanging As TBLCARIKARTLARRowChangeEventHandler
        
        Public Event TBLCARIKARTLARRowChanged As TBLCARIKARTLARRowChangeEventHandler
        
        Public Event TBLCARIKARTLARRowDeleting As TBLCARIKARTLARRowChangeEventHandler
        
        Public Event TBLCARIKARTLARRowDeleted As TBLCARIKARTLARRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLCARIKARTLARRow(ByVal row As TBLCARIKARTLARRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLCARIKARTLARRow(ByVal CariNo As Integer, ByVal CariKodu As String, ByVal CariAdi As String) As TBLCARIKARTLARRow
            Dim rowTBLCARIKARTLARRow As TBLCARIKARTLARRow = CType(Me.NewRow,TBLCARIKARTLARRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CariNo, CariKodu, CariAdi}
            rowTBLCARIKARTLARRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLCARIKARTLARRow)
            Return rowTBLCARIKARTLARRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLCARIKARTLARRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLCARIKARTLARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLCARIKARTLARDataTable = CType(MyBase.Clone,TBLCARIKARTLARDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLCARIKARTLARDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnCariNo = MyBase.Columns("CariNo")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnCariNo = New Global.System.Data.DataColumn("CariNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariNo)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnCariAdi = New Global.System.Data.DataColumn("CariAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAdi)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnCariKodu.MaxLength = 30
            Me.columnCariAdi.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLCARIKARTLARRow() As TBLCARIKARTLARRow
            Return CType(Me.NewRow,TBLCARIKARTLARRow)
        End Function
        
    End Class
    
End Class
