Partial Public Class EntDepoDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBLSTOKKARTLARIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnStokNo As Global.System.Data.DataColumn
        
        Private columnStokKodu As Global.System.Data.DataColumn
        
        Private columnStokAdi As Global.System.Data.DataColumn
        
        Private columnGrupAdi As Global.System.Data.DataColumn
        
        Private columnUreticiFirma As Global.System.Data.DataColumn
        
        Private columnOzelKod1 As Global.System.Data.DataColumn
        
        Private columnOzelKod2 As Global.System.Data.DataColumn
        
        Private columnAlisKdv As Global.System.Data.DataColumn
        
        Private columnSatisKdv As Global.System.Data.DataColumn
        
        Private columnAlisIndirim1 As Global.System.Data.DataColumn
        
        Private columnAlisIndirim2 As Global.System.Data.DataColumn
        
        Private columnAlisIndirim3 As Global.System.Data.DataColumn
        
        Private columnAlisIndirim4 As Global.System.Data.DataColumn
        
        Private columnSatisIndirim1 As Global.System.Data.DataColumn
        
        Private columnSatisIndirim2 As Global.System.Data.DataColumn
        
        Private columnSatisIndirim3 As Global.System.Data.DataColumn
        
        Private columnSatisIndirim4 As Global.System.Data.DataColumn
        
        Private columnAciklama As Global.System.Data.DataColumn
        
        Private columnAnaBirim As Global.System.Data.DataColumn
        
        Private columnAnaBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnIkinciBirim As Global.System.Data.DataColumn
        
        Private columnIkinciBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnIkinciBirimMiktari As Global.System.Data.DataColumn
        
        Private columnUcuncuBirim As Global.System.Data.DataColumn
        
        Private columnUcuncuBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnUcuncuBirimMiktari As Global.System.Data.DataColumn
        
        Private columnDorduncuBirim As Global.System.Data.DataColumn
        
        Private columnDorduncuBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnDorduncuBirimMiktari As Global.System.Data.DataColumn
        
        Private columnBesinciBirim As Global.System.Data.DataColumn
        
        Private columnBesinciBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnBesinciBirimMiktari As Global.System.Data.DataColumn
        
        Private columnAltinciBirim As Global.System.Data.DataColumn
        
        Private columnAltinciBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnAltinciBirimMiktari As Global.System.Data.DataColumn
        
        Private columnYuklenenMiktar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLSTOKKARTLARI"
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
        Public ReadOnly Property StokNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StokKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StokAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GrupAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UreticiFirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUreticiFirma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OzelKod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOzelKod1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OzelKod2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOzelKod2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlisKdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlisKdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatisKdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatisKdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlisIndirim1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlisIndirim1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlisIndirim2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlisIndirim2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlisIndirim3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlisIndirim3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlisIndirim4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlisIndirim4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatisIndirim1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatisIndirim1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatisIndirim2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatisIndirim2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatisIndirim3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatisIndirim3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatisIndirim4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatisIndirim4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AciklamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnaBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnaBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnaBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnaBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IkinciBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkinciBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IkinciBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkinciBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IkinciBirimMiktariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkinciBirimMiktari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UcuncuBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcuncuBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UcuncuBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcuncuBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UcuncuBirimMiktariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcuncuBirimMiktari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DorduncuBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorduncuBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DorduncuBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorduncuBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DorduncuBirimMiktariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorduncuBirimMiktari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BesinciBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBesinciBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BesinciBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBesinciBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BesinciBirimMiktariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBesinciBirimMiktari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltinciBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltinciBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltinciBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltinciBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltinciBirimMiktariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltinciBirimMiktari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YuklenenMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYuklenenMiktar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLSTOKKARTLARIRow
            Get
                Return CType(Me.Rows(index),TBLSTOKKARTLARIRow)
            End Get
        End Property
        
        Public Event TBLSTOKKARTLARIRowChanging As TBLSTOKKARTLARIRowChangeEventHandler
        
        Public Event TBLSTOKKARTLARIRowChanged As TBLSTOKKARTLARIRowChangeEventHandler
        
        Public Event TBLSTOKKARTLARIRowDeleting As TBLSTOKKARTLARIRowChangeEventHandler
        
        Public Event TBLSTOKKARTLARIRowDeleted As TBLSTOKKARTLARIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLSTOKKARTLARIRow(ByVal row As TBLSTOKKARTLARIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLSTOKKARTLARIRow(ByVal StokNo As Integer, ByVal StokKodu As String, ByVal StokAdi As String, ByVal GrupAdi As String, ByVal UreticiFirma As String, ByVal OzelKod1 As String, ByVal OzelKod2 As String, ByVal AlisKdv As Short, ByVal SatisKdv As Short, ByVal AlisIndirim1 As Double, ByVal AlisIndirim2 As Double, ByVal AlisIndirim3 As Double, ByVal AlisIndirim4 As Double, ByVal SatisIndirim1 As Double, ByVal SatisIndirim2 As Double, ByVal SatisIndirim3 As Double, ByVal SatisIndirim4 As Double, ByVal Aciklama As String, ByVal AnaBirim As String, ByVal AnaBirimBarkodu As String, ByVal IkinciBirim As String, ByVal IkinciBirimBarkodu As String, ByVal IkinciBirimMiktari As Double, ByVal UcuncuBirim As String, ByVal UcuncuBirimBarkodu As String, ByVal UcuncuBirimMiktari As Byte(), ByVal DorduncuBirim As String, ByVal DorduncuBirimBarkodu As String, ByVal DorduncuBirimMiktari As Double, ByVal BesinciBirim As String, ByVal BesinciBirimBarkodu As String, ByVal BesinciBirimMiktari As Double, ByVal AltinciBirim As String, ByVal AltinciBirimBarkodu As String, ByVal AltinciBirimMiktari As Double, ByVal YuklenenMiktar As Double) As TBLSTOKKARTLARIRow
            Dim rowTBLSTOKKARTLARIRow As TBLSTOKKARTLARIRow = CType(Me.NewRow,TBLSTOKKARTLARIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, StokNo, StokKodu, StokAdi, GrupAdi, UreticiFirma, OzelKod1, OzelKod2, AlisKdv, SatisKdv, AlisIndirim1, AlisIndirim2, AlisIndirim3, AlisIndirim4, SatisIndirim1, SatisIndirim2, SatisIndirim3, SatisIndirim4, Aciklama, AnaBirim, AnaBirimBarkodu, IkinciBirim, IkinciBirimBarkodu, IkinciBirimMiktari, UcuncuBirim, UcuncuBirimBarkodu, UcuncuBirimMiktari, DorduncuBirim, DorduncuBirimBarkodu, DorduncuBirimMiktari, BesinciBirim, BesinciBirimBarkodu, BesinciBirimMiktari, AltinciBirim, AltinciBirimBarkodu, AltinciBirimMiktari, YuklenenMiktar}
            rowTBLSTOKKARTLARIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLSTOKKARTLARIRow)
            Return rowTBLSTOKKARTLARIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLSTOKKARTLARIRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLSTOKKARTLARIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLSTOKKARTLARIDataTable = CType(MyBase.Clone,TBLSTOKKARTLARIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLSTOKKARTLARIDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnStokNo = MyBase.Columns("StokNo")
            Me.columnStokKodu = MyBase.Columns("StokKodu")
            Me.columnStokAdi = MyBase.Columns("StokAdi")
            Me.columnGrupAdi = MyBase.Columns("GrupAdi")
            Me.columnUreticiFirma = MyBase.Columns("UreticiFirma")
            Me.columnOzelKod1 = MyBase.Columns("OzelKod1")
            Me.columnOzelKod2 = MyBase.Columns("OzelKod2")
            Me.columnAlisKdv = MyBase.Columns("AlisKdv")
            Me.columnSatisKdv = MyBase.Columns("SatisKdv")
            Me.columnAlisIndirim1 = MyBase.Columns("AlisIndirim1")
            Me.columnAlisIndirim2 = MyBase.Columns("AlisIndirim2")
            Me.columnAlisIndirim3 = MyBase.Columns("AlisIndirim3")
            Me.columnAlisIndirim4 = MyBase.Columns("AlisIndirim4")
            Me.columnSatisIndirim1 = MyBase.Columns("SatisIndirim1")
            Me.columnSatisIndirim2 = MyBase.Columns("SatisIndirim2")
            Me.columnSatisIndirim3 = MyBase.Columns("SatisIndirim3")
            Me.columnSatisIndirim4 = MyBase.Columns("SatisIndirim4")
            Me.columnAciklama = MyBase.Columns("Aciklama")
            Me.columnAnaBirim = MyBase.Columns("AnaBirim")
            Me.columnAnaBirimBarkodu = MyBase.Columns("AnaBirimBarkodu")
            Me.columnIkinciBirim = MyBase.Columns("IkinciBirim")
            Me.columnIkinciBirimBarkodu = MyBase.Columns("IkinciBirimBarkodu")
            Me.columnIkinciBirimMiktari = MyBase.Columns("IkinciBirimMiktari")
            Me.columnUcuncuBirim = MyBase.Columns("UcuncuBirim")
            Me.columnUcuncuBirimBarkodu = MyBase.Columns("UcuncuBirimBarkodu")
            Me.columnUcuncuBirimMiktari = MyBase.Columns("UcuncuBirimMiktari")
            Me.columnDorduncuBirim = MyBase.Columns("DorduncuBirim")
            Me.columnDorduncuBirimBarkodu = MyBase.Columns("DorduncuBirimBarkodu")
            Me.columnDorduncuBirimMiktari = MyBase.Columns("DorduncuBirimMiktari")
            Me.columnBesinciBirim = MyBase.Columns("BesinciBirim")
            Me.columnBesinciBirimBarkodu = MyBase.Columns("BesinciBirimBarkodu")
            Me.columnBesinciBirimMiktari = MyBase.Columns("BesinciBirimMiktari")
            Me.columnAltinciBirim = MyBase.Columns("AltinciBirim")
            Me.columnAltinciBirimBarkodu = MyBase.Columns("AltinciBirimBarkodu")
            Me.columnAltinciBirimMiktari = MyBase.Columns("AltinciBirimMiktari")
            Me.columnYuklenenMiktar = MyBase.Columns("YuklenenMiktar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnStokNo = New Global.System.Data.DataColumn("StokNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokNo)
            Me.columnStokKodu = New Global.System.Data.DataColumn("StokKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokKodu)
            Me.columnStokAdi = New Global.System.Data.DataColumn("StokAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokAdi)
            Me.columnGrupAdi = New Global.System.Data.DataColumn("GrupAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupAdi)
            Me.columnUreticiFirma = New Global.System.Data.DataColumn("UreticiFirma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUreticiFirma)
            Me.columnOzelKod1 = New Global.System.Data.DataColumn("OzelKod1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOzelKod1)
            Me.columnOzelKod2 = New Global.System.Data.DataColumn("OzelKod2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOzelKod2)
            Me.columnAlisKdv = New Global.System.Data.DataColumn("AlisKdv", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisKdv)
            Me.columnSatisKdv = New Global.System.Data.DataColumn("SatisKdv", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisKdv)
            Me.columnAlisIndirim1 = New Global.System.Data.DataColumn("AlisIndirim1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisIndirim1)
            Me.columnAlisIndirim2 = New Global.System.Data.DataColumn("AlisIndirim2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisIndirim2)
            Me.columnAlisIndirim3 = New Global.System.Data.DataColumn("AlisIndirim3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisIndirim3)
            Me.columnAlisIndirim4 = New Global.System.Data.DataColumn("AlisIndirim4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisIndirim4)
            Me.columnSatisIndirim1 = New Global.System.Data.DataColumn("SatisIndirim1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisIndirim1)
            Me.columnSatisIndirim2 = New Global.System.Data.DataColumn("SatisIndirim2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisIndirim2)
            Me.columnSatisIndirim3 = New Global.System.Data.DataColumn("SatisIndirim3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisIndirim3)
            Me.columnSatisIndirim4 = New Global.System.Data.DataColumn("SatisIndirim4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisIndirim4)
            Me.columnAciklama = New Global.System.Data.DataColumn("Aciklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama)
            Me.columnAnaBirim = New Global.System.Data.DataColumn("AnaBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnaBirim)
            Me.columnAnaBirimBarkodu = New Global.System.Data.DataColumn("AnaBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnaBirimBarkodu)
            Me.columnIkinciBirim = New Global.System.Data.DataColumn("IkinciBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkinciBirim)
            Me.columnIkinciBirimBarkodu = New Global.System.Data.DataColumn("IkinciBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkinciBirimBarkodu)
            Me.columnIkinciBirimMiktari = New Global.System.Data.DataColumn("IkinciBirimMiktari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkinciBirimMiktari)
            Me.columnUcuncuBirim = New Global.System.Data.DataColumn("UcuncuBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUcuncuBirim)
            Me.columnUcuncuBirimBarkodu = New Global.System.Data.DataColumn("UcuncuBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUcuncuBirimBarkodu)
            Me.columnUcuncuBirimMiktari = New Global.System.Data.DataColumn("UcuncuBirimMiktari", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUcuncuBirimMiktari)
            Me.columnDorduncuBirim = New Global.System.Data.DataColumn("DorduncuBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorduncuBirim)
            Me.columnDorduncuBirimBarkodu = New Global.System.Data.DataColumn("DorduncuBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorduncuBirimBarkodu)
            Me.columnDorduncuBirimMiktari = New Global.System.Data.DataColumn("DorduncuBirimMiktari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorduncuBirimMiktari)
            Me.columnBesinciBirim = New Global.System.Data.DataColumn("BesinciBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBesinciBirim)
            Me.columnBesinciBirimBarkodu = New Global.System.Data.DataColumn("BesinciBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBesinciBirimBarkodu)
            Me.columnBesinciBirimMiktari = New Global.System.Data.DataColumn("BesinciBirimMiktari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBesinciBirimMiktari)
            Me.columnAltinciBirim = New Global.System.Data.DataColumn("AltinciBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltinciBirim)
            Me.columnAltinciBirimBarkodu = New Global.System.Data.DataColumn("AltinciBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltinciBirimBarkodu)
            Me.columnAltinciBirimMiktari = New Global.System.Data.DataColumn("AltinciBirimMiktari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltinciBirimMiktari)
            Me.columnYuklenenMiktar = New Global.System.Data.DataColumn("YuklenenMiktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYuklenenMiktar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnStokKodu.MaxLength = 50
            Me.columnStokAdi.MaxLength = 50
            Me.columnGrupAdi.MaxLength = 30
            Me.columnUreticiFirma.MaxLength = 30
            Me.columnOzelKod1.MaxLength = 4
            Me.columnOzelKod2.MaxLength = 4
            Me.columnAciklama.MaxLength = 50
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLSTOKKARTLARIRow() As TBLSTOKKARTLARIRow
            Return CType(Me.NewRow,TBLSTOKKARTLARIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLSTOKKARTLARIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLSTOKKARTLARIRow)
        End Function
        
    End Class
    
End Class
