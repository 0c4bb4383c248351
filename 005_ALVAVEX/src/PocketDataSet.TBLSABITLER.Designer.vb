Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSABITLERDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLSABITLERRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnVDepoKodu As Global.System.Data.DataColumn
        
        Private columnVDepoAdi As Global.System.Data.DataColumn
        
        Private columnVSaticiKodu As Global.System.Data.DataColumn
        
        Private columnVSaticiAdi As Global.System.Data.DataColumn
        
        Private columnVDovizKodu As Global.System.Data.DataColumn
        
        Private columnVDovizAdi As Global.System.Data.DataColumn
        
        Private columnVKasaKodu As Global.System.Data.DataColumn
        
        Private columnVKasaAdi As Global.System.Data.DataColumn
        
        Private columnVVisaKodu As Global.System.Data.DataColumn
        
        Private columnVVisaAdi As Global.System.Data.DataColumn
        
        Private columnSSeri As Global.System.Data.DataColumn
        
        Private columnSNo As Global.System.Data.DataColumn
        
        Private columnISeri As Global.System.Data.DataColumn
        
        Private columnINo As Global.System.Data.DataColumn
        
        Private columnFSeri As Global.System.Data.DataColumn
        
        Private columnFNo As Global.System.Data.DataColumn
        
        Private columnBordroNo As Global.System.Data.DataColumn
        
        Private columnPortfoyNo As Global.System.Data.DataColumn
        
        Private columnBelgeNo As Global.System.Data.DataColumn
        
        Private columnYaziciPortu As Global.System.Data.DataColumn
        
        Private columnFaturaKdv As Global.System.Data.DataColumn
        
        Private columnPetrolSistemi As Global.System.Data.DataColumn
        
        Private columnAdminSifre As Global.System.Data.DataColumn
        
        Private columnPocketIslemNo As Global.System.Data.DataColumn
        
        Private columnRutKodu As Global.System.Data.DataColumn
        
        Private columnRutAdi As Global.System.Data.DataColumn
        
        Private columnTevkifatOrani As Global.System.Data.DataColumn
        
        Private columnRutBaslangicKm As Global.System.Data.DataColumn
        
        Private columnRutBitisKm As Global.System.Data.DataColumn
        
        Private columnAracAdi As Global.System.Data.DataColumn
        
        Private columnAracPlaka As Global.System.Data.DataColumn
        
        Private columnFaturaKalemSayisi As Global.System.Data.DataColumn
        
        Private columnPesinIskonto As Global.System.Data.DataColumn
        
        Private columnOnline As Global.System.Data.DataColumn
        
        Private columnSunucu As Global.System.Data.DataColumn
        
        Private columnFirma As Global.System.Data.DataColumn
        
        Private columnCariSonUpdate As Global.System.Data.DataColumn
        
        Private columnStokSonUpdate As Global.System.Data.DataColumn
        
        Private columnGrupSonNoid As Global.System.Data.DataColumn
        
        Private columnDepartmanKodu As Global.System.Data.DataColumn
        
        Private columnDepartmanAdi As Global.System.Data.DataColumn
        
        Private columnDepartmanDuzeyi As Global.System.Data.DataColumn
        
        Private columnYaziciPortu2 As Global.System.Data.DataColumn
        
        Private columnTicaretSicilNo As Global.System.Data.DataColumn
        
        Private columnDusukBellek As Global.System.Data.DataColumn
        
        Private columnKampanyaCariAlani As Global.System.Data.DataColumn
        
        Private columnKampanyaStkGoster As Global.System.Data.DataColumn
        
        Private columnSiparisKdv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLSABITLER"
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
        Public ReadOnly Property VDepoKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDepoKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VDepoAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDepoAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VSaticiKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVSaticiKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VSaticiAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVSaticiAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VDovizKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDovizKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VDovizAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDovizAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VKasaKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVKasaKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VKasaAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVKasaAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VVisaKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVVisaKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VVisaAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVVisaAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSeri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISeri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FSeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFSeri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BordroNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBordroNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PortfoyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortfoyNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BelgeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBelgeNo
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
        Public ReadOnly Property FaturaKdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaKdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PetrolSistemiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPetrolSistemi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdminSifreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdminSifre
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
        Public ReadOnly Property RutKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RutAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TevkifatOraniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTevkifatOrani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RutBaslangicKmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutBaslangicKm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RutBitisKmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutBitisKm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AracAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAracAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AracPlakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAracPlaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaturaKalemSayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaKalemSayisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PesinIskontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesinIskonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OnlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SunucuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSunucu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CariSonUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariSonUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StokSonUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokSonUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GrupSonNoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupSonNoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartmanKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartmanKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartmanAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartmanAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartmanDuzeyiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartmanDuzeyi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YaziciPortu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYaziciPortu2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TicaretSicilNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicaretSicilNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DusukBellekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDusukBellek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiparisKdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiparisKdv
            End Get
        End Property
    End Class
    
    Partial Public Class TBLSABITLERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLSABITLER = CType(Me.Table,TBLSABITLERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLSABITLER.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLSABITLER.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VDepoKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VDepoKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VDepoKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VDepoKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VDepoAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VDepoAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VDepoAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VDepoAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VSaticiKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VSaticiKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VSaticiKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VSaticiKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VSaticiAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VSaticiAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VSaticiAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VSaticiAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepartmanAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.DepartmanAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmanAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.DepartmanAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepartmanDuzeyi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.DepartmanDuzeyiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmanDuzeyi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.DepartmanDuzeyiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YaziciPortu2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.YaziciPortu2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YaziciPortu2' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.YaziciPortu2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicaretSicilNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.TicaretSicilNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicaretSicilNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.TicaretSicilNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DusukBellek() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.DusukBellekColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DusukBellek' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.DusukBellekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KampanyaCariAlani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.KampanyaCariAlaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KampanyaCariAlani' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.KampanyaCariAlaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KampanyaStkGoster() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.KampanyaStkGosterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KampanyaStkGoster' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.KampanyaStkGosterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiparisKdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.SiparisKdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiparisKdv' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.SiparisKdvColumn) = value
            End Set
        End Property
    End Class
    
End Class
