Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLCARIKARTLARDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLCARIKARTLARRow)
        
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
        Public ReadOnly Property YetkiliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYetkili
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adres1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdres1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adres2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdres2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IlceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIlce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiskLimitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskLimiti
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
        Public ReadOnly Property CariTipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariTipi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VergiDairesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVergiDairesi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VergiNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVergiNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Aciklama1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Aciklama2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Aciklama3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Iskonto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Iskonto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Iskonto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VadeGunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVadeGun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GunAyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGunAy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaturaKesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaKes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KilitliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKilitli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RutIciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutIci
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RutSiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutSira
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BorcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBorc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlacakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlacak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BakiyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBakiye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaksitBakiyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaksitBakiye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PckCariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPckCari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdresNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OZELKOD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOZELKOD4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OZELKOD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOZELKOD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OZELKOD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOZELKOD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OZELKOD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOZELKOD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SektorGrubuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSektorGrubu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DemirbasVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDemirbasVar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLCARIKARTLARRow
            Get
                Return CType(Me.Rows(index),TBLCARIKARTLARRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLCARIKARTLARRowChanging As TBLCARIKARTLARRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLCARIKARTLARRowChanged As TBLCARIKARTLARRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLCARIKARTLARRowDeleting As TBLCARIKARTLARRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLCARIKARTLARRowDeleted As TBLCARIKARTLARRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBLCARIKARTLARRow(ByVal row As TBLCARIKARTLARRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBLCARIKARTLARRow( _
                    ByVal CariNo As Integer,  _
                    ByVal CariKodu As String,  _
                    ByVal CariAdi As String,  _
                    ByVal Yetkili As String,  _
                    ByVal Adres1 As String,  _
                    ByVal Adres2 As String,  _
                    ByVal Tel1 As String,  _
                    ByVal Tel2 As String,  _
                    ByVal Cep As String,  _
                    ByVal Il As String,  _
                    ByVal Ilce As String,  _
                    ByVal RiskLimiti As Double,  _
                    ByVal FiyatGrup As String,  _
                    ByVal CariTipi As String,  _
                    ByVal VergiDairesi As String,  _
                    ByVal VergiNo As String,  _
                    ByVal Aciklama1 As String,  _
                    ByVal Aciklama2 As String,  _
                    ByVal Aciklama3 As String,  _
                    ByVal Iskonto1 As Double,  _
                    ByVal Iskonto2 As Double,  _
                    ByVal Iskonto3 As Double,  _
                    ByVal VadeGun As Integer,  _
                    ByVal GunAy As String,  _
                    ByVal FaturaKes As String,  _
                    ByVal Kilitli As String,  _
                    ByVal RutIci As String,  _
                    ByVal RutSira As Integer,  _
                    ByVal Borc As Double,  _
                    ByVal Alacak As Double,  _
                    ByVal Bakiye As Double,  _
                    ByVal TaksitBakiye As Double,  _
                    ByVal PckCari As String,  _
                    ByVal AdresNo As Integer,  _
                    ByVal OZELKOD4 As String,  _
                    ByVal OZELKOD3 As String,  _
                    ByVal OZELKOD2 As String,  _
                    ByVal OZELKOD1 As String,  _
                    ByVal SektorGrubu As String,  _
                    ByVal DemirbasVar As String) As TBLCARIKARTLARRow
            Dim rowTBLCARIKARTLARRow As TBLCARIKARTLARRow = CType(Me.NewRow,TBLCARIKARTLARRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CariNo, CariKodu, CariAdi, Yetkili, Adres1, Adres2, Tel1, Tel2, Cep, Il, Ilce, RiskLimiti, FiyatGrup, CariTipi, VergiDairesi, VergiNo, Aciklama1, Aciklama2, Aciklama3, Iskonto1, Iskonto2, Iskonto3, VadeGun, GunAy, FaturaKes, Kilitli, RutIci, RutSira, Borc, Alacak, Bakiye, TaksitBakiye, PckCari, AdresNo, OZELKOD4, OZELKOD3, OZELKOD2, OZELKOD1, SektorGrubu, DemirbasVar}
            rowTBLCARIKARTLARRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLCARIKARTLARRow)
            Return rowTBLCARIKARTLARRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLCARIKARTLARRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLCARIKARTLARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLCARIKARTLARDataTable = CType(MyBase.Clone,TBLCARIKARTLARDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLCARIKARTLARDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnCariNo = MyBase.Columns("CariNo")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
            Me.columnYetkili = MyBase.Columns("Yetkili")
            Me.columnAdres1 = MyBase.Columns("Adres1")
            Me.columnAdres2 = MyBase.Columns("Adres2")
            Me.columnTel1 = MyBase.Columns("Tel1")
            Me.columnTel2 = MyBase.Columns("Tel2")
            Me.columnCep = MyBase.Columns("Cep")
            Me.columnIl = MyBase.Columns("Il")
            Me.columnIlce = MyBase.Columns("Ilce")
            Me.columnRiskLimiti = MyBase.Columns("RiskLimiti")
            Me.columnFiyatGrup = MyBase.Columns("FiyatGrup")
            Me.columnCariTipi = MyBase.Columns("CariTipi")
            Me.columnVergiDairesi = MyBase.Columns("VergiDairesi")
            Me.columnVergiNo = MyBase.Columns("VergiNo")
            Me.columnAciklama1 = MyBase.Columns("Aciklama1")
            Me.columnAciklama2 = MyBase.Columns("Aciklama2")
            Me.columnAciklama3 = MyBase.Columns("Aciklama3")
            Me.columnIskonto1 = MyBase.Columns("Iskonto1")
            Me.columnIskonto2 = MyBase.Columns("Iskonto2")
            Me.columnIskonto3 = MyBase.Columns("Iskonto3")
            Me.columnVadeGun = MyBase.Columns("VadeGun")
            Me.columnGunAy = MyBase.Columns("GunAy")
            Me.columnFaturaKes = MyBase.Columns("FaturaKes")
            Me.columnKilitli = MyBase.Columns("Kilitli")
            Me.columnRutIci = MyBase.Columns("RutIci")
            Me.columnRutSira = MyBase.Columns("RutSira")
            Me.columnBorc = MyBase.Columns("Borc")
            Me.columnAlacak = MyBase.Columns("Alacak")
            Me.columnBakiye = MyBase.Columns("Bakiye")
            Me.columnTaksitBakiye = MyBase.Columns("TaksitBakiye")
            Me.columnPckCari = MyBase.Columns("PckCari")
            Me.columnAdresNo = MyBase.Columns("AdresNo")
            Me.columnOZELKOD4 = MyBase.Columns("OZELKOD4")
            Me.columnOZELKOD3 = MyBase.Columns("OZELKOD3")
            Me.columnOZELKOD2 = MyBase.Columns("OZELKOD2")
            Me.columnOZELKOD1 = MyBase.Columns("OZELKOD1")
            Me.columnSektorGrubu = MyBase.Columns("SektorGrubu")
            Me.columnDemirbasVar = MyBase.Columns("DemirbasVar")
        End Sub
        
    End Class
    
End Class
