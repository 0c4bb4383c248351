Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYETKILERDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYETKILERRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnYeniCariKart = New Global.System.Data.DataColumn("YeniCariKart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYeniCariKart)
            Me.columnFiyatDegistir = New Global.System.Data.DataColumn("FiyatDegistir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiyatDegistir)
            Me.columnIskontolar = New Global.System.Data.DataColumn("Iskontolar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskontolar)
            Me.columnRutDisi = New Global.System.Data.DataColumn("RutDisi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutDisi)
            Me.columnRiskKontrol = New Global.System.Data.DataColumn("RiskKontrol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskKontrol)
            Me.columnFiyatGrup = New Global.System.Data.DataColumn("FiyatGrup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiyatGrup)
            Me.columnYazarKasaNo = New Global.System.Data.DataColumn("YazarKasaNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYazarKasaNo)
            Me.columnStokKontrol = New Global.System.Data.DataColumn("StokKontrol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokKontrol)
            Me.columnStokKontrolGec = New Global.System.Data.DataColumn("StokKontrolGec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokKontrolGec)
            Me.columnKmTakibi = New Global.System.Data.DataColumn("KmTakibi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmTakibi)
            Me.columnCariSec = New Global.System.Data.DataColumn("CariSec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariSec)
            Me.columnKdvDegistir = New Global.System.Data.DataColumn("KdvDegistir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvDegistir)
            Me.columnTahsilatSil = New Global.System.Data.DataColumn("TahsilatSil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTahsilatSil)
            Me.columnVadeRisk = New Global.System.Data.DataColumn("VadeRisk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVadeRisk)
            Me.columnRiskGecebilir = New Global.System.Data.DataColumn("RiskGecebilir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskGecebilir)
            Me.columnAlisFiyatiGorsun = New Global.System.Data.DataColumn("AlisFiyatiGorsun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisFiyatiGorsun)
            Me.columnMusteriKartiAktif = New Global.System.Data.DataColumn("MusteriKartiAktif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMusteriKartiAktif)
            Me.columnStokSecimiYapabilir = New Global.System.Data.DataColumn("StokSecimiYapabilir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokSecimiYapabilir)
            Me.columnGecmisTarih = New Global.System.Data.DataColumn("GecmisTarih", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGecmisTarih)
            Me.columnServerTarih = New Global.System.Data.DataColumn("ServerTarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServerTarih)
            Me.columnVirmanYapabilir = New Global.System.Data.DataColumn("VirmanYapabilir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirmanYapabilir)
            Me.columnFaturaTimeOut = New Global.System.Data.DataColumn("FaturaTimeOut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaturaTimeOut)
            Me.columnFaturaMevcutStok = New Global.System.Data.DataColumn("FaturaMevcutStok", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaturaMevcutStok)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnYeniCariKart.MaxLength = 1
            Me.columnFiyatDegistir.MaxLength = 1
            Me.columnIskontolar.MaxLength = 1
            Me.columnRutDisi.MaxLength = 1
            Me.columnRiskKontrol.MaxLength = 1
            Me.columnFiyatGrup.MaxLength = 15
            Me.columnStokKontrol.MaxLength = 1
            Me.columnStokKontrolGec.MaxLength = 1
            Me.columnKmTakibi.MaxLength = 1
            Me.columnCariSec.MaxLength = 1
            Me.columnKdvDegistir.MaxLength = 1
            Me.columnTahsilatSil.MaxLength = 1
            Me.columnVadeRisk.MaxLength = 1
            Me.columnRiskGecebilir.MaxLength = 1
            Me.columnAlisFiyatiGorsun.MaxLength = 1
            Me.columnMusteriKartiAktif.MaxLength = 1
            Me.columnStokSecimiYapabilir.MaxLength = 1
            Me.columnGecmisTarih.MaxLength = 1
            Me.columnVirmanYapabilir.MaxLength = 1
            Me.columnFaturaMevcutStok.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTBLYETKILERRow() As TBLYETKILERRow
            Dim rowTBLYETKILERRow As TBLYETKILERRow = CType(Me.NewRow,TBLYETKILERRow)
            Return rowTBLYETKILERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLYETKILERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLYETKILERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLYETKILERRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLYETKILERRowChanged(Me, New TBLYETKILERRowChangeEvent(CType(e.Row,TBLYETKILERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLYETKILERRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLYETKILERRowChanging(Me, New TBLYETKILERRowChangeEvent(CType(e.Row,TBLYETKILERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLYETKILERRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLYETKILERRowDeleted(Me, New TBLYETKILERRowChangeEvent(CType(e.Row,TBLYETKILERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLYETKILERRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLYETKILERRowDeleting(Me, New TBLYETKILERRowChangeEvent(CType(e.Row,TBLYETKILERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBLYETKILERRow(ByVal row As TBLYETKILERRow)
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
            attribute2.FixedValue = "TBLYETKILERDataTable"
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
    Partial Public Class TBLSTOKHARDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLSTOKHARRow)
        
        Private columnFisNo As Global.System.Data.DataColumn
        
        Private columnHareketTuru As Global.System.Data.DataColumn
        
        Private columnCariNo As Global.System.Data.DataColumn
        
        Private columnCariKodu As Global.System.Data.DataColumn
        
        Private columnCariAdi As Global.System.Data.DataColumn
        
        Private columnIslemTipi As Global.System.Data.DataColumn
        
        Private columnStokNo As Global.System.Data.DataColumn
        
        Private columnStokKodu As Global.System.Data.DataColumn
        
        Private columnStokAdi As Global.System.Data.DataColumn
        
        Private columnMiktar As Global.System.Data.DataColumn
        
        Private columnFaturaMiktari As Global.System.Data.DataColumn
        
        Private columnBirim As Global.System.Data.DataColumn
        
        Private columnKdvsizBirimFiyat As Global.System.Data.DataColumn
        
        Private columnKdvliBirimFiyat As Global.System.Data.DataColumn
        
        Private columnIsk1 As Global.System.Data.DataColumn
        
        Private columnIsk2 As Global.System.Data.DataColumn
        
        Private columnIsk3 As Global.System.Data.DataColumn
        
        Private columnIsk4 As Global.System.Data.DataColumn
        
        Private columnEkIsk1 As Global.System.Data.DataColumn
        
        Private columnEkIsk2 As Global.System.Data.DataColumn
        
        Private columnEkIsk3 As Global.System.Data.DataColumn
        
        Private columnKdvOrani As Global.System.Data.DataColumn
        
        Private columnIsksizTutar As Global.System.Data.DataColumn
        
        Private columnSatirIskTutar As Global.System.Data.DataColumn
        
        Private columnEkIskTutar As Global.System.Data.DataColumn
        
        Private columnIskTutar As Global.System.Data.DataColumn
        
        Private columnKdvTutar As Global.System.Data.DataColumn
        
        Private columnGenelTutar As Global.System.Data.DataColumn
        
        Private columnDepo As Global.System.Data.DataColumn
        
        Private columnGC As Global.System.Data.DataColumn
        
        Private columnKdvHD As Global.System.Data.DataColumn
        
        Private columnIslemNo As Global.System.Data.DataColumn
        
        Private columnPocketIslemNo As Global.System.Data.DataColumn
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnTevkifat As Global.System.Data.DataColumn
        
        Private columnTevkifatTutar As Global.System.Data.DataColumn
        
        Private columnIstasyonKodu As Global.System.Data.DataColumn
        
        Private columnStokAgirlik As Global.System.Data.DataColumn
        
        Private columnTarih As Global.System.Data.DataColumn
        
        Private columnBarkod As Global.System.Data.DataColumn
        
        Private columnToplamOkutma As Global.System.Data.DataColumn
        
        Private columnIskliTutar As Global.System.Data.DataColumn
        
        Private columnIskliFiyat As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLSTOKHARRowChanging As TBLSTOKHARRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLSTOKHARRowChanged As TBLSTOKHARRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLSTOKHARRowDeleting As TBLSTOKHARRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLSTOKHARRowDeleted As TBLSTOKHARRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLSTOKHAR"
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
        Public ReadOnly Property FisNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFisNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HareketTuruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHareketTuru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CariNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CariKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CariAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IslemTipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemTipi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StokNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StokKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StokAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaturaMiktariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaMiktari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KdvsizBirimFiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvsizBirimFiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KdvliBirimFiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvliBirimFiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Isk1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsk1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Isk2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Isk3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsk3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Isk4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsk4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EkIsk1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIsk1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EkIsk2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIsk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EkIsk3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIsk3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KdvOraniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvOrani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsksizTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsksizTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SatirIskTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatirIskTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EkIskTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIskTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IskTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KdvTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenelTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenelTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KdvHDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvHD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IslemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocketIslemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocketIslemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TevkifatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTevkifat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TevkifatTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTevkifatTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IstasyonKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIstasyonKodu
            End Get
        End Property
        
    End Class
    
End Class
