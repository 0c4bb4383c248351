Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLCARIBARKODLARIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLCARIBARKODLARIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnBarkodu = New Global.System.Data.DataColumn("Barkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarkodu)
            Me.columnAciklama = New Global.System.Data.DataColumn("Aciklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama)
            Me.columnKontrolTarihi = New Global.System.Data.DataColumn("KontrolTarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontrolTarihi)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnCariKodu.MaxLength = 30
            Me.columnBarkodu.MaxLength = 20
            Me.columnAciklama.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTBLCARIBARKODLARIRow() As TBLCARIBARKODLARIRow
            Return CType(Me.NewRow,TBLCARIBARKODLARIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLCARIBARKODLARIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLCARIBARKODLARIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLCARIBARKODLARIRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLCARIBARKODLARIRowChanged(Me, New TBLCARIBARKODLARIRowChangeEvent(CType(e.Row,TBLCARIBARKODLARIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLCARIBARKODLARIRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLCARIBARKODLARIRowChanging(Me, New TBLCARIBARKODLARIRowChangeEvent(CType(e.Row,TBLCARIBARKODLARIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLCARIBARKODLARIRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLCARIBARKODLARIRowDeleted(Me, New TBLCARIBARKODLARIRowChangeEvent(CType(e.Row,TBLCARIBARKODLARIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLCARIBARKODLARIRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLCARIBARKODLARIRowDeleting(Me, New TBLCARIBARKODLARIRowChangeEvent(CType(e.Row,TBLCARIBARKODLARIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBLCARIBARKODLARIRow(ByVal row As TBLCARIBARKODLARIRow)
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
            attribute2.FixedValue = "TBLCARIBARKODLARIDataTable"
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
    Partial Public Class TBLYETKILERDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYETKILERRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnYeniCariKart As Global.System.Data.DataColumn
        
        Private columnFiyatDegistir As Global.System.Data.DataColumn
        
        Private columnIskontolar As Global.System.Data.DataColumn
        
        Private columnRutDisi As Global.System.Data.DataColumn
        
        Private columnRiskKontrol As Global.System.Data.DataColumn
        
        Private columnFiyatGrup As Global.System.Data.DataColumn
        
        Private columnYazarKasaNo As Global.System.Data.DataColumn
        
        Private columnStokKontrol As Global.System.Data.DataColumn
        
        Private columnStokKontrolGec As Global.System.Data.DataColumn
        
        Private columnKmTakibi As Global.System.Data.DataColumn
        
        Private columnCariSec As Global.System.Data.DataColumn
        
        Private columnKdvDegistir As Global.System.Data.DataColumn
        
        Private columnTahsilatSil As Global.System.Data.DataColumn
        
        Private columnVadeRisk As Global.System.Data.DataColumn
        
        Private columnRiskGecebilir As Global.System.Data.DataColumn
        
        Private columnAlisFiyatiGorsun As Global.System.Data.DataColumn
        
        Private columnMusteriKartiAktif As Global.System.Data.DataColumn
        
        Private columnStokSecimiYapabilir As Global.System.Data.DataColumn
        
        Private columnGecmisTarih As Global.System.Data.DataColumn
        
        Private columnServerTarih As Global.System.Data.DataColumn
        
        Private columnVirmanYapabilir As Global.System.Data.DataColumn
        
        Private columnFaturaTimeOut As Global.System.Data.DataColumn
        
        Private columnFaturaMevcutStok As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLYETKILER"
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
        Public ReadOnly Property YeniCariKartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYeniCariKart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FiyatDegistirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiyatDegistir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IskontolarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskontolar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RutDisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutDisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiskKontrolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskKontrol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FiyatGrupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiyatGrup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YazarKasaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYazarKasaNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StokKontrolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokKontrol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StokKontrolGecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokKontrolGec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KmTakibiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmTakibi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CariSecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariSec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KdvDegistirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvDegistir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TahsilatSilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTahsilatSil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VadeRiskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVadeRisk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiskGecebilirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskGecebilir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlisFiyatiGorsunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlisFiyatiGorsun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MusteriKartiAktifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMusteriKartiAktif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StokSecimiYapabilirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokSecimiYapabilir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GecmisTarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGecmisTarih
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServerTarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServerTarih
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VirmanYapabilirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVirmanYapabilir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaturaTimeOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaTimeOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaturaMevcutStokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaMevcutStok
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLYETKILERRow
            Get
                Return CType(Me.Rows(index),TBLYETKILERRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYETKILERRowChanging As TBLYETKILERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYETKILERRowChanged As TBLYETKILERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYETKILERRowDeleting As TBLYETKILERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYETKILERRowDeleted As TBLYETKILERRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBLYETKILERRow(ByVal row As TBLYETKILERRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBLYETKILERRow(ByVal YeniCariKart As String, ByVal FiyatDegistir As String, ByVal Iskontolar As String, ByVal RutDisi As String, ByVal RiskKontrol As String, ByVal FiyatGrup As String, ByVal YazarKasaNo As Integer, ByVal StokKontrol As String, ByVal StokKontrolGec As String, ByVal KmTakibi As String, ByVal CariSec As String, ByVal KdvDegistir As String, ByVal TahsilatSil As String, ByVal VadeRisk As String, ByVal RiskGecebilir As String, ByVal AlisFiyatiGorsun As String, ByVal MusteriKartiAktif As String, ByVal StokSecimiYapabilir As String, ByVal GecmisTarih As String, ByVal ServerTarih As Date, ByVal VirmanYapabilir As String, ByVal FaturaTimeOut As Integer, ByVal FaturaMevcutStok As String) As TBLYETKILERRow
            Dim rowTBLYETKILERRow As TBLYETKILERRow = CType(Me.NewRow,TBLYETKILERRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, YeniCariKart, FiyatDegistir, Iskontolar, RutDisi, RiskKontrol, FiyatGrup, YazarKasaNo, StokKontrol, StokKontrolGec, KmTakibi, CariSec, KdvDegistir, TahsilatSil, VadeRisk, RiskGecebilir, AlisFiyatiGorsun, MusteriKartiAktif, StokSecimiYapabilir, GecmisTarih, ServerTarih, VirmanYapabilir, FaturaTimeOut, FaturaMevcutStok}
            rowTBLYETKILERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLYETKILERRow)
            Return rowTBLYETKILERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLYETKILERRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLYETKILERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLYETKILERDataTable = CType(MyBase.Clone,TBLYETKILERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLYETKILERDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnYeniCariKart = MyBase.Columns("YeniCariKart")
            Me.columnFiyatDegistir = MyBase.Columns("FiyatDegistir")
            Me.columnIskontolar = MyBase.Columns("Iskontolar")
            Me.columnRutDisi = MyBase.Columns("RutDisi")
            Me.columnRiskKontrol = MyBase.Columns("RiskKontrol")
            Me.columnFiyatGrup = MyBase.Columns("FiyatGrup")
            Me.columnYazarKasaNo = MyBase.Columns("YazarKasaNo")
            Me.columnStokKontrol = MyBase.Columns("StokKontrol")
            Me.columnStokKontrolGec = MyBase.Columns("StokKontrolGec")
            Me.columnKmTakibi = MyBase.Columns("KmTakibi")
            Me.columnCariSec = MyBase.Columns("CariSec")
            Me.columnKdvDegistir = MyBase.Columns("KdvDegistir")
            Me.columnTahsilatSil = MyBase.Columns("TahsilatSil")
            Me.columnVadeRisk = MyBase.Columns("VadeRisk")
            Me.columnRiskGecebilir = MyBase.Columns("RiskGecebilir")
            Me.columnAlisFiyatiGorsun = MyBase.Columns("AlisFiyatiGorsun")
            Me.columnMusteriKartiAktif = MyBase.Columns("MusteriKartiAktif")
            Me.columnStokSecimiYapabilir = MyBase.Columns("StokSecimiYapabilir")
            Me.columnGecmisTarih = MyBase.Columns("GecmisTarih")
            Me.columnServerTarih = MyBase.Columns("ServerTarih")
            Me.columnVirmanYapabilir = MyBase.Columns("VirmanYapabilir")
            Me.columnFaturaTimeOut = MyBase.Columns("FaturaTimeOut")
            Me.columnFaturaMevcutStok = MyBase.Columns("FaturaMevcutStok")
        End Sub
        
    End Class
    
End Class
