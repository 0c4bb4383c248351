Partial Public Class EntDepoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLDEPOHARDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIslemNo = New Global.System.Data.DataColumn("IslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemNo)
            Me.columnIslemTarihi = New Global.System.Data.DataColumn("IslemTarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTarihi)
            Me.columnStokKodu = New Global.System.Data.DataColumn("StokKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokKodu)
            Me.columnStokAdi = New Global.System.Data.DataColumn("StokAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokAdi)
            Me.columnAnaBirim = New Global.System.Data.DataColumn("AnaBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnaBirim)
            Me.columnAnaBirimMiktar = New Global.System.Data.DataColumn("AnaBirimMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnaBirimMiktar)
            Me.columnAnaBirimBarkodu = New Global.System.Data.DataColumn("AnaBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnaBirimBarkodu)
            Me.columnAnaBirimeGoreMiktar = New Global.System.Data.DataColumn("AnaBirimeGoreMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnaBirimeGoreMiktar)
            Me.columnIkinciBirim = New Global.System.Data.DataColumn("IkinciBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkinciBirim)
            Me.columnIkinciBirimMiktar = New Global.System.Data.DataColumn("IkinciBirimMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkinciBirimMiktar)
            Me.columnIkinciBirimBarkodu = New Global.System.Data.DataColumn("IkinciBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkinciBirimBarkodu)
            Me.columnIkinciBirimeGoreMiktar = New Global.System.Data.DataColumn("IkinciBirimeGoreMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkinciBirimeGoreMiktar)
            Me.columnUcuncuBirim = New Global.System.Data.DataColumn("UcuncuBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUcuncuBirim)
            Me.columnUcuncuBirimMiktar = New Global.System.Data.DataColumn("UcuncuBirimMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUcuncuBirimMiktar)
            Me.columnUcuncuBirimBarkodu = New Global.System.Data.DataColumn("UcuncuBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUcuncuBirimBarkodu)
            Me.columnUcuncuBirimeGoreMiktar = New Global.System.Data.DataColumn("UcuncuBirimeGoreMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUcuncuBirimeGoreMiktar)
            Me.columnDorduncuBirim = New Global.System.Data.DataColumn("DorduncuBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorduncuBirim)
            Me.columnDorduncuBirimMiktar = New Global.System.Data.DataColumn("DorduncuBirimMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorduncuBirimMiktar)
            Me.columnDorduncuBirimBarkodu = New Global.System.Data.DataColumn("DorduncuBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorduncuBirimBarkodu)
            Me.columnDorduncuBirimeGoreMiktar = New Global.System.Data.DataColumn("DorduncuBirimeGoreMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorduncuBirimeGoreMiktar)
            Me.columnBesinciBirim = New Global.System.Data.DataColumn("BesinciBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBesinciBirim)
            Me.columnBesinciBirimMiktar = New Global.System.Data.DataColumn("BesinciBirimMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBesinciBirimMiktar)
            Me.columnBesinciBirimBarkodu = New Global.System.Data.DataColumn("BesinciBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBesinciBirimBarkodu)
            Me.columnBesinciBirimeGoreMiktar = New Global.System.Data.DataColumn("BesinciBirimeGoreMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBesinciBirimeGoreMiktar)
            Me.columnAltinciBirim = New Global.System.Data.DataColumn("AltinciBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltinciBirim)
            Me.columnAltinciBirimMiktar = New Global.System.Data.DataColumn("AltinciBirimMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltinciBirimMiktar)
            Me.columnAltinciBirimBarkodu = New Global.System.Data.DataColumn("AltinciBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltinciBirimBarkodu)
            Me.columnAltinciBirimeGoreMiktar = New Global.System.Data.DataColumn("AltinciBirimeGoreMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltinciBirimeGoreMiktar)
            Me.columnYuklenenMiktar = New Global.System.Data.DataColumn("YuklenenMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYuklenenMiktar)
            Me.columnKalanMiktar = New Global.System.Data.DataColumn("KalanMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKalanMiktar)
            Me.columnDepo = New Global.System.Data.DataColumn("Depo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepo)
            Me.columnDurumu = New Global.System.Data.DataColumn("Durumu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurumu)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnStokKodu.MaxLength = 30
            Me.columnStokAdi.MaxLength = 40
            Me.columnAnaBirim.MaxLength = 10
            Me.columnAnaBirimBarkodu.MaxLength = 16
            Me.columnIkinciBirim.MaxLength = 10
            Me.columnIkinciBirimBarkodu.MaxLength = 16
            Me.columnUcuncuBirim.MaxLength = 10
            Me.columnUcuncuBirimBarkodu.MaxLength = 16
            Me.columnDorduncuBirim.MaxLength = 10
            Me.columnDorduncuBirimBarkodu.MaxLength = 16
            Me.columnBesinciBirim.MaxLength = 10
            Me.columnBesinciBirimBarkodu.MaxLength = 16
            Me.columnAltinciBirim.MaxLength = 10
            Me.columnAltinciBirimBarkodu.MaxLength = 16
            Me.columnDepo.MaxLength = 30
            Me.columnDurumu.MaxLength = 1
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLDEPOHARRow() As TBLDEPOHARRow
            Return CType(Me.NewRow,TBLDEPOHARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLDEPOHARRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLDEPOHARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLDEPOHARRowChanged(Me, New TBLDEPOHARRowChangeEvent(CType(e.Row,TBLDEPOHARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLDEPOHARRowChanging(Me, New TBLDEPOHARRowChangeEvent(CType(e.Row,TBLDEPOHARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLDEPOHARRowDeleted(Me, New TBLDEPOHARRowChangeEvent(CType(e.Row,TBLDEPOHARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLDEPOHARRowDeleting(Me, New TBLDEPOHARRowChangeEvent(CType(e.Row,TBLDEPOHARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLDEPOHARRow(ByVal row As TBLDEPOHARRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EntDepoDataSet = New EntDepoDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TBLDEPOHARDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TBLDEPOHARDETBAGDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnIslemNo As Global.System.Data.DataColumn
        
        Private columnTarih As Global.System.Data.DataColumn
        
        Private columnYuklenecekDepo As Global.System.Data.DataColumn
        
        Private columnDurumu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLDEPOHARDETBAG"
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
        Public ReadOnly Property IslemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarih
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YuklenecekDepoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYuklenecekDepo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurumuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDurumu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLDEPOHARDETBAGRow
            Get
                Return CType(Me.Rows(index),TBLDEPOHARDETBAGRow)
            End Get
        End Property
        
        Public Event TBLDEPOHARDETBAGRowChanging As TBLDEPOHARDETBAGRowChangeEventHandler
        
        Public Event TBLDEPOHARDETBAGRowChanged As TBLDEPOHARDETBAGRowChangeEventHandler
        
        Public Event TBLDEPOHARDETBAGRowDeleting As TBLDEPOHARDETBAGRowChangeEventHandler
        
        Public Event TBLDEPOHARDETBAGRowDeleted As TBLDEPOHARDETBAGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLDEPOHARDETBAGRow(ByVal row As TBLDEPOHARDETBAGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLDEPOHARDETBAGRow(ByVal IslemNo As Integer, ByVal Tarih As Date, ByVal YuklenecekDepo As String, ByVal Durumu As String) As TBLDEPOHARDETBAGRow
            Dim rowTBLDEPOHARDETBAGRow As TBLDEPOHARDETBAGRow = CType(Me.NewRow,TBLDEPOHARDETBAGRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IslemNo, Tarih, YuklenecekDepo, Durumu}
            rowTBLDEPOHARDETBAGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLDEPOHARDETBAGRow)
            Return rowTBLDEPOHARDETBAGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLDEPOHARDETBAGRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLDEPOHARDETBAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLDEPOHARDETBAGDataTable = CType(MyBase.Clone,TBLDEPOHARDETBAGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLDEPOHARDETBAGDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnIslemNo = MyBase.Columns("IslemNo")
            Me.columnTarih = MyBase.Columns("Tarih")
            Me.columnYuklenecekDepo = MyBase.Columns("YuklenecekDepo")
            Me.columnDurumu = MyBase.Columns("Durumu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnIslemNo = New Global.System.Data.DataColumn("IslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemNo)
            Me.columnTarih = New Global.System.Data.DataColumn("Tarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarih)
            Me.columnYuklenecekDepo = New Global.System.Data.DataColumn("YuklenecekDepo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYuklenecekDepo)
            Me.columnDurumu = New Global.System.Data.DataColumn("Durumu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurumu)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnYuklenecekDepo.MaxLength = 30
            Me.columnDurumu.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLDEPOHARDETBAGRow() As TBLDEPOHARDETBAGRow
            Return CType(Me.NewRow,TBLDEPOHARDETBAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLDEPOHARDETBAGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLDEPOHARDETBAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLDEPOHARDETBAGRowChanged(Me, New TBLDEPOHARDETBAGRowChangeEvent(CType(e.Row,TBLDEPOHARDETBAGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLDEPOHARDETBAGRowChanging(Me, New TBLDEPOHARDETBAGRowChangeEvent(CType(e.Row,TBLDEPOHARDETBAGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLDEPOHARDETBAGRowDeleted(Me, New TBLDEPOHARDETBAGRowChangeEvent(CType(e.Row,TBLDEPOHARDETBAGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLDEPOHARDETBAGRowDeleting(Me, New TBLDEPOHARDETBAGRowChangeEvent(CType(e.Row,TBLDEPOHARDETBAGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLDEPOHARDETBAGRow(ByVal row As TBLDEPOHARDETBAGRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
