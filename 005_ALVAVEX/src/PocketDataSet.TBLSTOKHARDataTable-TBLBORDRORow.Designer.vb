Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKHARDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLSTOKHARRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StokAgirlikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokAgirlik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarih
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BarkodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarkod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ToplamOkutmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToplamOkutma
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property IskliTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskliTutar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property IskliFiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskliFiyat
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLSTOKHARRow
            Get
                Return CType(Me.Rows(index),TBLSTOKHARRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBLSTOKHARRow(ByVal row As TBLSTOKHARRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBLSTOKHARRow( _
                    ByVal FisNo As Integer,  _
                    ByVal HareketTuru As String,  _
                    ByVal CariNo As Integer,  _
                    ByVal CariKodu As String,  _
                    ByVal CariAdi As String,  _
                    ByVal IslemTipi As String,  _
                    ByVal StokNo As Integer,  _
                    ByVal StokKodu As String,  _
                    ByVal StokAdi As String,  _
                    ByVal Miktar As Double,  _
                    ByVal FaturaMiktari As Double,  _
                    ByVal Birim As String,  _
                    ByVal KdvsizBirimFiyat As Double,  _
                    ByVal KdvliBirimFiyat As Double,  _
                    ByVal Isk1 As Double,  _
                    ByVal Isk2 As Double,  _
                    ByVal Isk3 As Double,  _
                    ByVal Isk4 As Double,  _
                    ByVal EkIsk1 As Double,  _
                    ByVal EkIsk2 As Double,  _
                    ByVal EkIsk3 As Double,  _
                    ByVal KdvOrani As Double,  _
                    ByVal IsksizTutar As Double,  _
                    ByVal SatirIskTutar As Double,  _
                    ByVal EkIskTutar As Double,  _
                    ByVal IskTutar As Double,  _
                    ByVal KdvTutar As Double,  _
                    ByVal GenelTutar As Double,  _
                    ByVal Depo As String,  _
                    ByVal GC As String,  _
                    ByVal KdvHD As String,  _
                    ByVal IslemNo As Integer,  _
                    ByVal PocketIslemNo As Integer,  _
                    ByVal Tevkifat As Double,  _
                    ByVal TevkifatTutar As Double,  _
                    ByVal IstasyonKodu As String,  _
                    ByVal StokAgirlik As Double,  _
                    ByVal Tarih As Date,  _
                    ByVal Barkod As String, _
                    ByVal ToplamOkutma As Integer, _
                    ByVal IskliTutar As Double, _
                    ByVal IskliFiyat As Double) As TBLSTOKHARRow
            Dim rowTBLSTOKHARRow As TBLSTOKHARRow = CType(Me.NewRow,TBLSTOKHARRow)
            Dim columnValuesArray() As Object = New Object() {FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTipi, StokNo, StokKodu, StokAdi, Miktar, FaturaMiktari, Birim, KdvsizBirimFiyat, KdvliBirimFiyat, Isk1, Isk2, Isk3, Isk4, EkIsk1, EkIsk2, EkIsk3, KdvOrani, IsksizTutar, SatirIskTutar, EkIskTutar, IskTutar, KdvTutar, GenelTutar, Depo, GC, KdvHD, IslemNo, PocketIslemNo, Nothing, Tevkifat, TevkifatTutar, IstasyonKodu, StokAgirlik, Tarih, Barkod, ToplamOkutma, IskliTutar, IskliFiyat}
            rowTBLSTOKHARRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLSTOKHARRow)
            Return rowTBLSTOKHARRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLSTOKHARRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLSTOKHARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLSTOKHARDataTable = CType(MyBase.Clone,TBLSTOKHARDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLSTOKHARDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFisNo = MyBase.Columns("FisNo")
            Me.columnHareketTuru = MyBase.Columns("HareketTuru")
            Me.columnCariNo = MyBase.Columns("CariNo")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
            Me.columnIslemTipi = MyBase.Columns("IslemTipi")
            Me.columnStokNo = MyBase.Columns("StokNo")
            Me.columnStokKodu = MyBase.Columns("StokKodu")
            Me.columnStokAdi = MyBase.Columns("StokAdi")
            Me.columnMiktar = MyBase.Columns("Miktar")
            Me.columnFaturaMiktari = MyBase.Columns("FaturaMiktari")
            Me.columnBirim = MyBase.Columns("Birim")
            Me.columnKdvsizBirimFiyat = MyBase.Columns("KdvsizBirimFiyat")
            Me.columnKdvliBirimFiyat = MyBase.Columns("KdvliBirimFiyat")
            Me.columnIsk1 = MyBase.Columns("Isk1")
            Me.columnIsk2 = MyBase.Columns("Isk2")
            Me.columnIsk3 = MyBase.Columns("Isk3")
            Me.columnIsk4 = MyBase.Columns("Isk4")
            Me.columnEkIsk1 = MyBase.Columns("EkIsk1")
            Me.columnEkIsk2 = MyBase.Columns("EkIsk2")
            Me.columnEkIsk3 = MyBase.Columns("EkIsk3")
            Me.columnKdvOrani = MyBase.Columns("KdvOrani")
            Me.columnIsksizTutar = MyBase.Columns("IsksizTutar")
            Me.columnSatirIskTutar = MyBase.Columns("SatirIskTutar")
            Me.columnEkIskTutar = MyBase.Columns("EkIskTutar")
            Me.columnIskTutar = MyBase.Columns("IskTutar")
            Me.columnKdvTutar = MyBase.Columns("KdvTutar")
            Me.columnGenelTutar = MyBase.Columns("GenelTutar")
            Me.columnDepo = MyBase.Columns("Depo")
            Me.columnGC = MyBase.Columns("GC")
            Me.columnKdvHD = MyBase.Columns("KdvHD")
            Me.columnIslemNo = MyBase.Columns("IslemNo")
            Me.columnPocketIslemNo = MyBase.Columns("PocketIslemNo")
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnTevkifat = MyBase.Columns("Tevkifat")
            Me.columnTevkifatTutar = MyBase.Columns("TevkifatTutar")
            Me.columnIstasyonKodu = MyBase.Columns("IstasyonKodu")
            Me.columnStokAgirlik = MyBase.Columns("StokAgirlik")
            Me.columnTarih = MyBase.Columns("Tarih")
            Me.columnBarkod = MyBase.Columns("Barkod")
            Me.columnToplamOkutma = MyBase.Columns("ToplamOkutma")
            Me.columnIskliTutar = MyBase.Columns("IskliTutar")
            Me.columnIskliFiyat = MyBase.Columns("IskliFiyat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFisNo = New Global.System.Data.DataColumn("FisNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFisNo)
            Me.columnHareketTuru = New Global.System.Data.DataColumn("HareketTuru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHareketTuru)
            Me.columnCariNo = New Global.System.Data.DataColumn("CariNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariNo)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnCariAdi = New Global.System.Data.DataColumn("CariAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAdi)
            Me.columnIslemTipi = New Global.System.Data.DataColumn("IslemTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTipi)
            Me.columnStokNo = New Global.System.Data.DataColumn("StokNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokNo)
            Me.columnStokKodu = New Global.System.Data.DataColumn("StokKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokKodu)
            Me.columnStokAdi = New Global.System.Data.DataColumn("StokAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokAdi)
            Me.columnMiktar = New Global.System.Data.DataColumn("Miktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiktar)
            Me.columnFaturaMiktari = New Global.System.Data.DataColumn("FaturaMiktari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaturaMiktari)
            Me.columnBirim = New Global.System.Data.DataColumn("Birim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirim)
            Me.columnKdvsizBirimFiyat = New Global.System.Data.DataColumn("KdvsizBirimFiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvsizBirimFiyat)
            Me.columnKdvliBirimFiyat = New Global.System.Data.DataColumn("KdvliBirimFiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvliBirimFiyat)
            Me.columnIsk1 = New Global.System.Data.DataColumn("Isk1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsk1)
            Me.columnIsk2 = New Global.System.Data.DataColumn("Isk2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsk2)
            Me.columnIsk3 = New Global.System.Data.DataColumn("Isk3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsk3)
            Me.columnIsk4 = New Global.System.Data.DataColumn("Isk4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsk4)
            Me.columnEkIsk1 = New Global.System.Data.DataColumn("EkIsk1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIsk1)
            Me.columnEkIsk2 = New Global.System.Data.DataColumn("EkIsk2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIsk2)
            Me.columnEkIsk3 = New Global.System.Data.DataColumn("EkIsk3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIsk3)
            Me.columnKdvOrani = New Global.System.Data.DataColumn("KdvOrani", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvOrani)
            Me.columnIsksizTutar = New Global.System.Data.DataColumn("IsksizTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsksizTutar)
            Me.columnSatirIskTutar = New Global.System.Data.DataColumn("SatirIskTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatirIskTutar)
            Me.columnEkIskTutar = New Global.System.Data.DataColumn("EkIskTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIskTutar)
            Me.columnIskTutar = New Global.System.Data.DataColumn("IskTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskTutar)
            Me.columnKdvTutar = New Global.System.Data.DataColumn("KdvTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvTutar)
            Me.columnGenelTutar = New Global.System.Data.DataColumn("GenelTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenelTutar)
            Me.columnDepo = New Global.System.Data.DataColumn("Depo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepo)
            Me.columnGC = New Global.System.Data.DataColumn("GC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGC)
            Me.columnKdvHD = New Global.System.Data.DataColumn("KdvHD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvHD)
            Me.columnIslemNo = New Global.System.Data.DataColumn("IslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemNo)
            Me.columnPocketIslemNo = New Global.System.Data.DataColumn("PocketIslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocketIslemNo)
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnTevkifat = New Global.System.Data.DataColumn("Tevkifat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTevkifat)
            Me.columnTevkifatTutar = New Global.System.Data.DataColumn("TevkifatTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTevkifatTutar)
            Me.columnIstasyonKodu = New Global.System.Data.DataColumn("IstasyonKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIstasyonKodu)
            Me.columnStokAgirlik = New Global.System.Data.DataColumn("StokAgirlik", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokAgirlik)
            Me.columnTarih = New Global.System.Data.DataColumn("Tarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarih)
            Me.columnBarkod = New Global.System.Data.DataColumn("Barkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarkod)
            Me.columnToplamOkutma = New Global.System.Data.DataColumn("ToplamOkutma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToplamOkutma)
            Me.columnIskliTutar = New Global.System.Data.DataColumn("IskliTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskliTutar)
            Me.columnIskliFiyat = New Global.System.Data.DataColumn("IskliFiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskliFiyat)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnHareketTuru.MaxLength = 1
            Me.columnCariKodu.MaxLength = 20
            Me.columnCariAdi.MaxLength = 50
            Me.columnIslemTipi.MaxLength = 20
            Me.columnStokKodu.MaxLength = 30
            Me.columnStokAdi.MaxLength = 50
            Me.columnBirim.MaxLength = 30
            Me.columnDepo.MaxLength = 30
            Me.columnGC.MaxLength = 1
            Me.columnKdvHD.MaxLength = 1
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnIstasyonKodu.MaxLength = 50
            Me.columnBarkod.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTBLSTOKHARRow() As TBLSTOKHARRow
            Return CType(Me.NewRow,TBLSTOKHARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLSTOKHARRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLSTOKHARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLSTOKHARRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLSTOKHARRowChanged(Me, New TBLSTOKHARRowChangeEvent(CType(e.Row,TBLSTOKHARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLSTOKHARRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLSTOKHARRowChanging(Me, New TBLSTOKHARRowChangeEvent(CType(e.Row,TBLSTOKHARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLSTOKHARRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLSTOKHARRowDeleted(Me, New TBLSTOKHARRowChangeEvent(CType(e.Row,TBLSTOKHARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLSTOKHARRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLSTOKHARRowDeleting(Me, New TBLSTOKHARRowChangeEvent(CType(e.Row,TBLSTOKHARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBLSTOKHARRow(ByVal row As TBLSTOKHARRow)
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
            attribute2.FixedValue = "TBLSTOKHARDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLBORDRORow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLBORDRO As TBLBORDRODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLBORDRO = CType(Me.Table,TBLBORDRODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLBORDRO.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLBORDRO.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BordroNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLBORDRO.BordroNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BordroNo' in table 'TBLBORDRO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLBORDRO.BordroNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
