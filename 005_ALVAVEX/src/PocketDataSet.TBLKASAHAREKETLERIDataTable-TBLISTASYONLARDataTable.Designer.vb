Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLKASAHAREKETLERIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLKASAHAREKETLERIRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnKasaKodu As Global.System.Data.DataColumn
        
        Private columnKasaAdi As Global.System.Data.DataColumn
        
        Private columnTarih As Global.System.Data.DataColumn
        
        Private columnCariKodu As Global.System.Data.DataColumn
        
        Private columnCariAdi As Global.System.Data.DataColumn
        
        Private columnBorc As Global.System.Data.DataColumn
        
        Private columnAlacak As Global.System.Data.DataColumn
        
        Private columnBA As Global.System.Data.DataColumn
        
        Private columnIslemTipi As Global.System.Data.DataColumn
        
        Private columnAciklama As Global.System.Data.DataColumn
        
        Private columnTahsilatTipi As Global.System.Data.DataColumn
        
        Private columnPortfoyNo As Global.System.Data.DataColumn
        
        Private columnFaturaNo As Global.System.Data.DataColumn
        
        Private columnIslemNo As Global.System.Data.DataColumn
        
        Private columnPocketIslemNo As Global.System.Data.DataColumn
        
        Private columnCariNo As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLKASAHAREKETLERIRowDeleted As TBLKASAHAREKETLERIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBLKASAHAREKETLERIRow(ByVal row As TBLKASAHAREKETLERIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBLKASAHAREKETLERIRow( _
                    ByVal KasaKodu As String,  _
                    ByVal KasaAdi As String,  _
                    ByVal Tarih As Date,  _
                    ByVal CariKodu As String,  _
                    ByVal CariAdi As String,  _
                    ByVal Borc As Double,  _
                    ByVal Alacak As Double,  _
                    ByVal BA As String,  _
                    ByVal IslemTipi As String,  _
                    ByVal Aciklama As String,  _
                    ByVal TahsilatTipi As String,  _
                    ByVal PortfoyNo As Integer,  _
                    ByVal FaturaNo As Integer,  _
                    ByVal IslemNo As Integer,  _
                    ByVal PocketIslemNo As Integer,  _
                    ByVal CariNo As Integer) As TBLKASAHAREKETLERIRow
            Dim rowTBLKASAHAREKETLERIRow As TBLKASAHAREKETLERIRow = CType(Me.NewRow,TBLKASAHAREKETLERIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, KasaKodu, KasaAdi, Tarih, CariKodu, CariAdi, Borc, Alacak, BA, IslemTipi, Aciklama, TahsilatTipi, PortfoyNo, FaturaNo, IslemNo, PocketIslemNo, CariNo}
            rowTBLKASAHAREKETLERIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLKASAHAREKETLERIRow)
            Return rowTBLKASAHAREKETLERIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLKASAHAREKETLERIRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLKASAHAREKETLERIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLKASAHAREKETLERIDataTable = CType(MyBase.Clone,TBLKASAHAREKETLERIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLKASAHAREKETLERIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnKasaKodu = MyBase.Columns("KasaKodu")
            Me.columnKasaAdi = MyBase.Columns("KasaAdi")
            Me.columnTarih = MyBase.Columns("Tarih")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
            Me.columnBorc = MyBase.Columns("Borc")
            Me.columnAlacak = MyBase.Columns("Alacak")
            Me.columnBA = MyBase.Columns("BA")
            Me.columnIslemTipi = MyBase.Columns("IslemTipi")
            Me.columnAciklama = MyBase.Columns("Aciklama")
            Me.columnTahsilatTipi = MyBase.Columns("TahsilatTipi")
            Me.columnPortfoyNo = MyBase.Columns("PortfoyNo")
            Me.columnFaturaNo = MyBase.Columns("FaturaNo")
            Me.columnIslemNo = MyBase.Columns("IslemNo")
            Me.columnPocketIslemNo = MyBase.Columns("PocketIslemNo")
            Me.columnCariNo = MyBase.Columns("CariNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnKasaKodu = New Global.System.Data.DataColumn("KasaKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasaKodu)
            Me.columnKasaAdi = New Global.System.Data.DataColumn("KasaAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasaAdi)
            Me.columnTarih = New Global.System.Data.DataColumn("Tarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarih)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnCariAdi = New Global.System.Data.DataColumn("CariAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAdi)
            Me.columnBorc = New Global.System.Data.DataColumn("Borc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorc)
            Me.columnAlacak = New Global.System.Data.DataColumn("Alacak", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlacak)
            Me.columnBA = New Global.System.Data.DataColumn("BA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBA)
            Me.columnIslemTipi = New Global.System.Data.DataColumn("IslemTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTipi)
            Me.columnAciklama = New Global.System.Data.DataColumn("Aciklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama)
            Me.columnTahsilatTipi = New Global.System.Data.DataColumn("TahsilatTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTahsilatTipi)
            Me.columnPortfoyNo = New Global.System.Data.DataColumn("PortfoyNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortfoyNo)
            Me.columnFaturaNo = New Global.System.Data.DataColumn("FaturaNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaturaNo)
            Me.columnIslemNo = New Global.System.Data.DataColumn("IslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemNo)
            Me.columnPocketIslemNo = New Global.System.Data.DataColumn("PocketIslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocketIslemNo)
            Me.columnCariNo = New Global.System.Data.DataColumn("CariNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnKasaKodu.MaxLength = 6
            Me.columnKasaAdi.MaxLength = 10
            Me.columnCariKodu.MaxLength = 20
            Me.columnCariAdi.MaxLength = 50
            Me.columnBA.MaxLength = 1
            Me.columnIslemTipi.MaxLength = 15
            Me.columnAciklama.MaxLength = 60
            Me.columnTahsilatTipi.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTBLKASAHAREKETLERIRow() As TBLKASAHAREKETLERIRow
            Return CType(Me.NewRow,TBLKASAHAREKETLERIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLKASAHAREKETLERIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLKASAHAREKETLERIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLKASAHAREKETLERIRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLKASAHAREKETLERIRowChanged(Me, New TBLKASAHAREKETLERIRowChangeEvent(CType(e.Row,TBLKASAHAREKETLERIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLKASAHAREKETLERIRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLKASAHAREKETLERIRowChanging(Me, New TBLKASAHAREKETLERIRowChangeEvent(CType(e.Row,TBLKASAHAREKETLERIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLKASAHAREKETLERIRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLKASAHAREKETLERIRowDeleted(Me, New TBLKASAHAREKETLERIRowChangeEvent(CType(e.Row,TBLKASAHAREKETLERIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLKASAHAREKETLERIRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLKASAHAREKETLERIRowDeleting(Me, New TBLKASAHAREKETLERIRowChangeEvent(CType(e.Row,TBLKASAHAREKETLERIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBLKASAHAREKETLERIRow(ByVal row As TBLKASAHAREKETLERIRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PocketDataSet = New PocketDataSet()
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
            attribute2.FixedValue = "TBLKASAHAREKETLERIDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBLISTASYONLARDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLISTASYONLARRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnKodu As Global.System.Data.DataColumn
        
        Private columnAdi As Global.System.Data.DataColumn
        
        Private columnBarkodu As Global.System.Data.DataColumn
        
        Private columnTeraziPortu As Global.System.Data.DataColumn
        
        Private columnYaziciPortu As Global.System.Data.DataColumn
        
        Private columnGostergePortu As Global.System.Data.DataColumn
        
        Private columnDeposu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLISTASYONLAR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeraziPortuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeraziPortu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YaziciPortuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYaziciPortu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GostergePortuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGostergePortu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeposuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeposu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLISTASYONLARRow
            Get
                Return CType(Me.Rows(index),TBLISTASYONLARRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLISTASYONLARRowChanging As TBLISTASYONLARRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLISTASYONLARRowChanged As TBLISTASYONLARRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLISTASYONLARRowDeleting As TBLISTASYONLARRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLISTASYONLARRowDeleted As TBLISTASYONLARRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBLISTASYONLARRow(ByVal row As TBLISTASYONLARRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBLISTASYONLARRow( _
                    ByVal Kodu As String,  _
                    ByVal Adi As String,  _
                    ByVal Barkodu As String,  _
                    ByVal TeraziPortu As String,  _
                    ByVal YaziciPortu As String,  _
                    ByVal GostergePortu As String,  _
                    ByVal Deposu As String) As TBLISTASYONLARRow
            Dim rowTBLISTASYONLARRow As TBLISTASYONLARRow = CType(Me.NewRow,TBLISTASYONLARRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Kodu, Adi, Barkodu, TeraziPortu, YaziciPortu, GostergePortu, Deposu}
            rowTBLISTASYONLARRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLISTASYONLARRow)
            Return rowTBLISTASYONLARRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLISTASYONLARRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLISTASYONLARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLISTASYONLARDataTable = CType(MyBase.Clone,TBLISTASYONLARDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLISTASYONLARDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnKodu = MyBase.Columns("Kodu")
            Me.columnAdi = MyBase.Columns("Adi")
            Me.columnBarkodu = MyBase.Columns("Barkodu")
            Me.columnTeraziPortu = MyBase.Columns("TeraziPortu")
            Me.columnYaziciPortu = MyBase.Columns("YaziciPortu")
            Me.columnGostergePortu = MyBase.Columns("GostergePortu")
            Me.columnDeposu = MyBase.Columns("Deposu")
        End Sub
        
    End Class
    
End Class
