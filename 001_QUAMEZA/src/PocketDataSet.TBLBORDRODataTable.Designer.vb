Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTBLBORDRO = CType(MyBase.Tables("TBLBORDRO"),TBLBORDRODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLBORDRO) Is Nothing) Then
                Me.tableTBLBORDRO.InitVars
            End If
        End If
        Me.tableTBLCARIISLEMLER = CType(MyBase.Tables("TBLCARIISLEMLER"),TBLCARIISLEMLERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLCARIISLEMLER) Is Nothing) Then
                Me.tableTBLCARIISLEMLER.InitVars
            End If
        End If
        Me.tableTBLCARIKARTLAR = CType(MyBase.Tables("TBLCARIKARTLAR"),TBLCARIKARTLARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLCARIKARTLAR) Is Nothing) Then
                Me.tableTBLCARIKARTLAR.InitVars
            End If
        End If
        Me.tableTBLCEKSENET = CType(MyBase.Tables("TBLCEKSENET"),TBLCEKSENETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLCEKSENET) Is Nothing) Then
                Me.tableTBLCEKSENET.InitVars
            End If
        End If
        Me.tableTBLDEPOHARDETBAG = CType(MyBase.Tables("TBLDEPOHARDETBAG"),TBLDEPOHARDETBAGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLDEPOHARDETBAG) Is Nothing) Then
                Me.tableTBLDEPOHARDETBAG.InitVars
            End If
        End If
        Me.tableTBLFIYATGRUP = CType(MyBase.Tables("TBLFIYATGRUP"),TBLFIYATGRUPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLFIYATGRUP) Is Nothing) Then
                Me.tableTBLFIYATGRUP.InitVars
            End If
        End If
        Me.tableTBLGELIRGIDER = CType(MyBase.Tables("TBLGELIRGIDER"),TBLGELIRGIDERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLGELIRGIDER) Is Nothing) Then
                Me.tableTBLGELIRGIDER.InitVars
            End If
        End If
        Me.tableTBLGELIRGIDERTANIM = CType(MyBase.Tables("TBLGELIRGIDERTANIM"),TBLGELIRGIDERTANIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLGELIRGIDERTANIM) Is Nothing) Then
                Me.tableTBLGELIRGIDERTANIM.InitVars
            End If
        End If
        Me.tableTBLGRUP = CType(MyBase.Tables("TBLGRUP"),TBLGRUPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLGRUP) Is Nothing) Then
                Me.tableTBLGRUP.InitVars
            End If
        End If
        Me.tableTBLKASA = CType(MyBase.Tables("TBLKASA"),TBLKASADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLKASA) Is Nothing) Then
                Me.tableTBLKASA.InitVars
            End If
        End If
        Me.tableTBLKASAHAREKETLERI = CType(MyBase.Tables("TBLKASAHAREKETLERI"),TBLKASAHAREKETLERIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLKASAHAREKETLERI) Is Nothing) Then
                Me.tableTBLKASAHAREKETLERI.InitVars
            End If
        End If
        Me.tableTBLKONTROL = CType(MyBase.Tables("TBLKONTROL"),TBLKONTROLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLKONTROL) Is Nothing) Then
                Me.tableTBLKONTROL.InitVars
            End If
        End If
        Me.tableTBLSONSATISFIYAT = CType(MyBase.Tables("TBLSONSATISFIYAT"),TBLSONSATISFIYATDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLSONSATISFIYAT) Is Nothing) Then
                Me.tableTBLSONSATISFIYAT.InitVars
            End If
        End If
        Me.tableTBLSTOKHARDETBAG = CType(MyBase.Tables("TBLSTOKHARDETBAG"),TBLSTOKHARDETBAGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLSTOKHARDETBAG) Is Nothing) Then
                Me.tableTBLSTOKHARDETBAG.InitVars
            End If
        End If
        Me.tableTBLTAHSILATRAPORU = CType(MyBase.Tables("TBLTAHSILATRAPORU"),TBLTAHSILATRAPORUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLTAHSILATRAPORU) Is Nothing) Then
                Me.tableTBLTAHSILATRAPORU.InitVars
            End If
        End If
        Me.tableTBLYAZICIALTTASARIM = CType(MyBase.Tables("TBLYAZICIALTTASARIM"),TBLYAZICIALTTASARIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLYAZICIALTTASARIM) Is Nothing) Then
                Me.tableTBLYAZICIALTTASARIM.InitVars
            End If
        End If
        Me.tableTBLYAZICIDETAYTASARIM = CType(MyBase.Tables("TBLYAZICIDETAYTASARIM"),TBLYAZICIDETAYTASARIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLYAZICIDETAYTASARIM) Is Nothing) Then
                Me.tableTBLYAZICIDETAYTASARIM.InitVars
            End If
        End If
        Me.tableTBLYAZICIUSTTASARIM = CType(MyBase.Tables("TBLYAZICIUSTTASARIM"),TBLYAZICIUSTTASARIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLYAZICIUSTTASARIM) Is Nothing) Then
                Me.tableTBLYAZICIUSTTASARIM.InitVars
            End If
        End If
        Me.tableTBLYETKILER = CType(MyBase.Tables("TBLYETKILER"),TBLYETKILERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLYETKILER) Is Nothing) Then
                Me.tableTBLYETKILER.InitVars
            End If
        End If
        Me.tableTBLZIYARET = CType(MyBase.Tables("TBLZIYARET"),TBLZIYARETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLZIYARET) Is Nothing) Then
                Me.tableTBLZIYARET.InitVars
            End If
        End If
        Me.tableTBLCARICLUBKART = CType(MyBase.Tables("TBLCARICLUBKART"),TBLCARICLUBKARTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLCARICLUBKART) Is Nothing) Then
                Me.tableTBLCARICLUBKART.InitVars
            End If
        End If
        Me.tableTBLSABITLER = CType(MyBase.Tables("TBLSABITLER"),TBLSABITLERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLSABITLER) Is Nothing) Then
                Me.tableTBLSABITLER.InitVars
            End If
        End If
        Me.tableTBLSTOKHAR = CType(MyBase.Tables("TBLSTOKHAR"),TBLSTOKHARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLSTOKHAR) Is Nothing) Then
                Me.tableTBLSTOKHAR.InitVars
            End If
        End If
        Me.tableTBLSTOKKARTLARI = CType(MyBase.Tables("TBLSTOKKARTLARI"),TBLSTOKKARTLARIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLSTOKKARTLARI) Is Nothing) Then
                Me.tableTBLSTOKKARTLARI.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "PocketDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PocketDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTBLBORDRO = New TBLBORDRODataTable()
        MyBase.Tables.Add(Me.tableTBLBORDRO)
        Me.tableTBLCARIISLEMLER = New TBLCARIISLEMLERDataTable()
        MyBase.Tables.Add(Me.tableTBLCARIISLEMLER)
        Me.tableTBLCARIKARTLAR = New TBLCARIKARTLARDataTable()
        MyBase.Tables.Add(Me.tableTBLCARIKARTLAR)
        Me.tableTBLCEKSENET = New TBLCEKSENETDataTable()
        MyBase.Tables.Add(Me.tableTBLCEKSENET)
        Me.tableTBLDEPOHARDETBAG = New TBLDEPOHARDETBAGDataTable()
        MyBase.Tables.Add(Me.tableTBLDEPOHARDETBAG)
        Me.tableTBLFIYATGRUP = New TBLFIYATGRUPDataTable()
        MyBase.Tables.Add(Me.tableTBLFIYATGRUP)
        Me.tableTBLGELIRGIDER = New TBLGELIRGIDERDataTable()
        MyBase.Tables.Add(Me.tableTBLGELIRGIDER)
        Me.tableTBLGELIRGIDERTANIM = New TBLGELIRGIDERTANIMDataTable()
        MyBase.Tables.Add(Me.tableTBLGELIRGIDERTANIM)
        Me.tableTBLGRUP = New TBLGRUPDataTable()
        MyBase.Tables.Add(Me.tableTBLGRUP)
        Me.tableTBLKASA = New TBLKASADataTable()
        MyBase.Tables.Add(Me.tableTBLKASA)
        Me.tableTBLKASAHAREKETLERI = New TBLKASAHAREKETLERIDataTable()
        MyBase.Tables.Add(Me.tableTBLKASAHAREKETLERI)
        Me.tableTBLKONTROL = New TBLKONTROLDataTable()
        MyBase.Tables.Add(Me.tableTBLKONTROL)
        Me.tableTBLSONSATISFIYAT = New TBLSONSATISFIYATDataTable()
        MyBase.Tables.Add(Me.tableTBLSONSATISFIYAT)
        Me.tableTBLSTOKHARDETBAG = New TBLSTOKHARDETBAGDataTable()
        MyBase.Tables.Add(Me.tableTBLSTOKHARDETBAG)
        Me.tableTBLTAHSILATRAPORU = New TBLTAHSILATRAPORUDataTable()
        MyBase.Tables.Add(Me.tableTBLTAHSILATRAPORU)
        Me.tableTBLYAZICIALTTASARIM = New TBLYAZICIALTTASARIMDataTable()
        MyBase.Tables.Add(Me.tableTBLYAZICIALTTASARIM)
        Me.tableTBLYAZICIDETAYTASARIM = New TBLYAZICIDETAYTASARIMDataTable()
        MyBase.Tables.Add(Me.tableTBLYAZICIDETAYTASARIM)
        Me.tableTBLYAZICIUSTTASARIM = New TBLYAZICIUSTTASARIMDataTable()
        MyBase.Tables.Add(Me.tableTBLYAZICIUSTTASARIM)
        Me.tableTBLYETKILER = New TBLYETKILERDataTable()
        MyBase.Tables.Add(Me.tableTBLYETKILER)
        Me.tableTBLZIYARET = New TBLZIYARETDataTable()
        MyBase.Tables.Add(Me.tableTBLZIYARET)
        Me.tableTBLCARICLUBKART = New TBLCARICLUBKARTDataTable()
        MyBase.Tables.Add(Me.tableTBLCARICLUBKART)
        Me.tableTBLSABITLER = New TBLSABITLERDataTable()
        MyBase.Tables.Add(Me.tableTBLSABITLER)
        Me.tableTBLSTOKHAR = New TBLSTOKHARDataTable()
        MyBase.Tables.Add(Me.tableTBLSTOKHAR)
        Me.tableTBLSTOKKARTLARI = New TBLSTOKKARTLARIDataTable()
        MyBase.Tables.Add(Me.tableTBLSTOKKARTLARI)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLBORDRO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLCARIISLEMLER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLCARIKARTLAR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLCEKSENET() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLDEPOHARDETBAG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLFIYATGRUP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLGELIRGIDER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLGELIRGIDERTANIM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLGRUP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLKASA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLKASAHAREKETLERI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLKONTROL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLSONSATISFIYAT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLSTOKHARDETBAG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLTAHSILATRAPORU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLYAZICIALTTASARIM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLYAZICIDETAYTASARIM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLYAZICIUSTTASARIM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLYETKILER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLZIYARET() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLCARICLUBKART() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLSABITLER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLSTOKHAR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLSTOKKARTLARI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PocketDataSet = New PocketDataSet()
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBLBORDRODataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLBORDRORow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnBordroNo As Global.System.Data.DataColumn
        
        Private columnTarih As Global.System.Data.DataColumn
        
        Private columnCariKodu As Global.System.Data.DataColumn
        
        Private columnCariAdi As Global.System.Data.DataColumn
        
        Private columnEvrakTuru As Global.System.Data.DataColumn
        
        Private columnTutar As Global.System.Data.DataColumn
        
        Private columnIslemNo As Global.System.Data.DataColumn
        
        Private columnPocketIslemNo As Global.System.Data.DataColumn
        
        Public Event TBLBORDRORowChanging As TBLBORDRORowChangeEventHandler
        
        Public Event TBLBORDRORowChanged As TBLBORDRORowChangeEventHandler
        
        Public Event TBLBORDRORowDeleting As TBLBORDRORowChangeEventHandler
        
        Public Event TBLBORDRORowDeleted As TBLBORDRORowChangeEventHandler
        
    End Class
    
End Class
