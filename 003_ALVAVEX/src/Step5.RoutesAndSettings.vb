' Copies data from the company's SQL Server database into the form's local binding sources. Each
' method opens its own connection, built from the server and company text boxes on Step1 and the
' password in My.Settings. RutOku drives a nested chain: for each route row it fills shared route
' fields and calls RutAdresBilgileri. That method fills the address fields for each matching
' address and calls RutCarisiAc, which adds one customer card per matching master row. SabitlerOku
' adds the single constants row and the permissions row, using the department fields that
' DepartmanAl sets. ParametreOku and FaturaKalemSayisiOku then write into that constants row
' through the binding source's current position.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Partial Public Class Step5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every GRUP row into TBLGRUPBindingSource, then appends five rows with empty code and
    ''' name, one for each Turu value T, F, G, O and U. Those five rows are added whatever the
    ''' server returns, so they exist even when GRUP is empty.
    ''' </summary>
    Private Sub GrupOku()

        lbladim.Text = "Gruplar Aktarılıyor..."
        Dim sorgu As String

        Dim baglan5 As New SqlClient.SqlConnection()
        ' The catalog name is "Ent_" followed by the company text on Step1, so a company text of
        ' ABC connects to catalog Ent_ABC; every method in this class builds the same string.
        baglan5 = New SqlClient.SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";")
        sorgu = "select * from GRUP"
        Dim komut1 As New SqlCommand(sorgu, baglan5)
        baglan5.Open()

        Dim oku As SqlDataReader
        oku = komut1.ExecuteReader()

        Dim drv As DataRowView
        While oku.Read

            ' The condition is constant, so every row read is copied.
            If (True) Then
                drv = TBLGRUPBindingSource.AddNew()

                drv("GrupKodu") = oku("GrupKodu")
                drv("GrupAdi") = oku("GrupAdi")
                drv("Turu") = oku("Turu")
                ' EndEdit commits the new row to the underlying table so it stays there and does
                ' not remain a pending addition.
                drv.EndEdit()

            End If
        End While
        ' The reader is closed before its connection, and only after all rows are copied.
        oku.Close()
        baglan5.Close()

        Dim drv2 As DataRowView
        ' Each fixed row needs its own AddNew and EndEdit pair; the Turu value is the only thing
        ' that differs between them.
        drv2 = TBLGRUPBindingSource.AddNew()
        drv2("GrupKodu") = ""
        drv2("GrupAdi") = ""
        drv2("Turu") = "T"
        drv2.EndEdit()

        Dim drv3 As DataRowView
        drv3 = TBLGRUPBindingSource.AddNew()
        drv3("GrupKodu") = ""
        drv3("GrupAdi") = ""
        drv3("Turu") = "F"
        drv3.EndEdit()


        Dim drv4 As DataRowView
        drv4 = TBLGRUPBindingSource.AddNew()
        drv4("GrupKodu") = ""
        drv4("GrupAdi") = ""
        drv4("Turu") = "G"
        drv4.EndEdit()

        Dim drv6 As DataRowView
        drv6 = TBLGRUPBindingSource.AddNew()
        drv6("GrupKodu") = ""
        drv6("GrupAdi") = ""
        drv6("Turu") = "O"
        drv6.EndEdit()

        Dim drv5 As DataRowView
        drv5 = TBLGRUPBindingSource.AddNew()
        drv5("GrupKodu") = ""
        drv5("GrupAdi") = ""
        drv5("Turu") = "U"
        drv5.EndEdit()

    End Sub

    ''' <summary>
    ''' Loads the route named by aktarilacakrutadi, ordered by RutSirasi, so customer cards are
    ''' added in route order. The progress bar moves from 0 to 1 before the query and to 2 when
    ''' every route row has been handled.
    ''' </summary>
    Private Sub RutOku()


        ' Value is reset before Maximum changes, so the bar starts at zero whatever an earlier
        ' step left in it.
        durum.Value = 0
        durum.Maximum = 2

        lbladim.Text = "Rutlar Aktarılıyor..."

        Dim baglan4 As New SqlClient.SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";")


        Dim rut As New SqlClient.SqlCommand("SELECT * FROM Rut WHERE RutAdi=@RutAdi order by RutSirasi", baglan4)
        rut.Parameters.Add("@RutAdi", SqlDbType.NVarChar).Value = aktarilacakrutadi

        durum.Value = 1
        baglan4.Open()
        Try

        Dim rutoku As SqlDataReader
        rutoku = rut.ExecuteReader()

        ' This reader stays open while the nested methods run. Each of them opens its own
        ' connection because one SqlConnection without MARS allows only one open reader.
        While rutoku.Read

            'Carilerin rut bilgilerini al
            rutcarikodu = rutoku.Item("CariKodu")
            rutcariadi = rutoku.Item("CariUnvani")
            rutsirasi = rutoku.Item("RutSirasi")
            ' The address number is later sent as an Int parameter, so this column must hold a
            ' value convertible to Integer.
            rutadresno = rutoku.Item("AdresNo")

            'rut sıralarına göre cari adresleri oku
            RutAdresBilgileri()


        End While
        ' The Finally block closes the connection even when a nested call throws; the exception
        ' still propagates to the caller.
        rutoku.Close()
        Finally
        baglan4.Close()
        End Try
        durum.Value = 2


    End Sub

    ''' <summary>
    ''' Finds the address of the current route customer by rutcarikodu and rutadresno. It stores the
    ''' address columns in form fields and opens the customer card once for each match. If no
    ''' address matches, RutCarisiAc is not called, so that route customer gets no card.
    ''' </summary>
    Private Sub RutAdresBilgileri()

        Dim baglan4 As New SqlClient.SqlConnection()

        baglan4 = New SqlClient.SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";")

        Dim rut As New SqlClient.SqlCommand("SELECT * FROM Adres WHERE CariKodu=@CariKodu and AdresNo=@AdresNo", baglan4)


        rut.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = rutcarikodu
        rut.Parameters.Add("@AdresNo", SqlDbType.Int).Value = rutadresno

        baglan4.Open()
        Try

        Dim rutoku As SqlDataReader
        rutoku = rut.ExecuteReader()

        While rutoku.Read

            ' ToString turns a DBNull column into an empty string, so missing address parts are
            ' stored as "" and not as null.
            rutadres1 = rutoku.Item("Adres1").ToString()
            rutadres2 = rutoku.Item("Adres2").ToString()
            rutil = rutoku.Item("Il").ToString()
            rutilce = rutoku.Item("Ilce").ToString()
            ruttel1 = rutoku.Item("Tel1").ToString()
            ruttel2 = rutoku.Item("Tel2").ToString()
            rutaciklama = rutoku.Item("Aciklama").ToString()

            'Cari kartı aç
            RutCarisiAc()

        End While
        rutoku.Close()
        Finally
        baglan4.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Looks up rutcarikodu in AMUSTERI and adds one TBLCARIKARTLAR row per match. Each row merges
    ''' master columns with the route's title, order and the address fields set by
    ''' RutAdresBilgileri. The first time a code is added, it also reads that customer's
    ''' transactions, opening balances and campaigns.
    ''' </summary>
    Private Sub RutCarisiAc()

        Dim drv As DataRowView

        'Cari kart bilgilerini al
        Dim baglan3 As New SqlClient.SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";")

        Dim carikart As New SqlClient.SqlCommand("SELECT * FROM AMUSTERI WHERE MUSKOD=@CariKodu", baglan3)
        carikart.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = rutcarikodu
        Dim carioku As SqlDataReader
        baglan3.Open()
        Try
        carioku = carikart.ExecuteReader()

        Dim bakiye As Double

        While carioku.Read

            'tbl_carikartlar tablosuna aktar.
            drv = TBLCARIKARTLARBindingSource.AddNew()

            carino = carioku.Item("MUSNO")
            carikodu = carioku.Item("MUSKOD")

            drv("CariNo") = carioku.Item("MUSNO")
            drv("CariKodu") = carioku.Item("MUSKOD")
            ' The card's name comes from the route row's CariUnvani, not from the AMUSTERI row.
            drv("CariAdi") = rutcariadi
            drv("Yetkili") = carioku.Item("YETKILI")
            drv("Adres1") = rutadres1
            drv("Adres2") = rutadres2
            drv("Tel1") = ruttel1
            drv("Tel2") = ruttel2
            drv("Cep") = carioku.Item("MUSCEP")
            drv("Il") = rutil
            drv("Ilce") = rutilce
            drv("RiskLimiti") = carioku.Item("RISK")
            drv("FiyatGrup") = carioku.Item("FiyatGrupAdi")
            drv("CariTipi") = carioku.Item("Tipi")
            drv("VergiDairesi") = carioku.Item("MUSVERGI")
            drv("VergiNo") = carioku.Item("MUSVERNO")
            drv("Aciklama1") = rutaciklama
            drv("Aciklama2") = carioku.Item("MUSACIKLA2")
            drv("Aciklama3") = carioku.Item("MUSACIKLA3")
            drv("Iskonto1") = carioku.Item("Iskonto1")
            drv("Iskonto2") = carioku.Item("Iskonto2")
            drv("Iskonto3") = carioku.Item("Iskonto3")
            drv("VadeGun") = carioku.Item("FaturaOPlanGunu")
            drv("GunAy") = carioku.Item("GunAy")
            drv("FaturaKes") = carioku.Item("FatKes")
            drv("Kilitli") = carioku.Item("Kilitli")
            ' Every card added here is marked RutIci "E" and PckCari "H".
            drv("RutIci") = "E"
            drv("RutSira") = rutsirasi
            drv("Borc") = carioku.Item("MUSBORC")
            drv("Alacak") = carioku.Item("MUSALACAK")
            ' Rounds the balance to two decimals through text: 1234.5678 formats as "1234.57" and
            ' converts back to 1234.57 on assignment to the Double.
            bakiye = carioku.Item("MUSBAKIYE")
            bakiye = Format(bakiye, "#0.00")
            drv("Bakiye") = bakiye
            drv("TaksitBakiye") = carioku.Item("TaksitTutari")
            drv("PckCari") = "H"

            drv.EndEdit()
            ' Builds a comma-separated list of quoted codes across the whole route, e.g. 'A1' and
            ' then 'A1','B2'. A code read twice appears twice in the list.
            If RutCariKodlari = "" Then
                RutCariKodlari = "'" + rutcarikodu + "'"
            Else
                RutCariKodlari = RutCariKodlari + ",'" + rutcarikodu + "'"
            End If

            'Cari hesap hareketlerini oku
            TBLCARIKARTLARBindingSource.Filter = "CariKodu='" + rutcarikodu + "'"
            If TBLCARIKARTLARBindingSource.Count - 1 = 0 Then
                CariIslemlerOku()
                CariDevirOku()
                KampanyaOku()

            End If
            ' Clearing the filter restores the full view, so later additions and reads see every
            ' card.
            TBLCARIKARTLARBindingSource.RemoveFilter()
        End While
        carioku.Close()
        Finally
        baglan3.Close()
        End Try


    End Sub
    ''' <summary>
    ''' Fills the constants row and the permissions row from the user's terminal settings, read for
    ''' the user number on Step4 and ordered by Ayar. Store, seller, cash, POS, series and number
    ''' fields are copied as typed on Step4. Setting values are picked by row position, 0 through
    ''' 22.
    ''' </summary>
    Private Sub SabitlerOku()
        Dim KdvDegistir As String
        Dim PesinIskonto As Double = 0
        Dim TahsilatSil As String
        Dim Iskontolar As String
        Dim recordcount As Integer
        Dim SiparisKdv As String
        '*******************************************************************
        '**************************SABİTLERE AKTAR**************************
        '*******************************************************************

        TBLSABITLERTableAdapter.SIL()
        ' SIL runs before Fill, so the local TBLSABITLER table is reloaded before the new row is
        ' added.
        TBLSABITLERTableAdapter.Fill(PocketDataSet.TBLSABITLER)
        lbladim.Text = "Sabit Bilgiler Aktarılıyor..."

        'TERMİNALİN ENTEGRE İÇİN AYARLANAN DEĞİŞKENLER

        sorgu = "select * from dbo.Vuser_KullaniciAyarlariElTerm where KullaniciNo=@KullaniciNo order by Ayar"
        Dim AracAdi As String
        Dim FaturaKdv As String
        Dim AracPlaka As String
        Dim FiyatDegistir As String
        Dim nakliyeadi As String
        Dim PetrolSistemi As String
        Dim RiskKontrol As String
        Dim YazarKasaNo As String
        Dim KmTakibi As String
        Dim CariSec As String
        Dim yazicibaglanti As String
        Dim RutDisi As String
        Dim CariFiyatGoster As String
        Dim StokKontrol As String
        Dim StokKontrolGec As String
        Dim FiyatGrup As String
        Dim YaziciPortu As String
        Dim YeniCariKart As String

        Dim baglanti As New SqlConnection

        Dim VTablosu As New DataTable
        Dim tablo As DataRow

        baglanti.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        Dim adtr As New SqlDataAdapter(sorgu, baglanti)
        ' AddWithValue sends the user number as text, taken straight from the Step4 box.
        adtr.SelectCommand.Parameters.AddWithValue("@KullaniciNo", Step4.txtkulno.Text)
        Dim dshVeri As New DataSet
        ' Fill opens the closed connection itself and closes it again afterwards, so this method
        ' never calls Open or Close.
        adtr.Fill(dshVeri, "Vuser_KullaniciAyarlariElTerm")
        Dim bDataVeri As New BindingSource(dshVeri, "Vuser_KullaniciAyarlariElTerm")
        VTablosu = dshVeri.Tables("Vuser_KullaniciAyarlariElTerm")
        recordcount = bDataVeri.Count
        durum.Maximum = recordcount

        ' With fewer settings than the positions read below, neither the constants row nor the
        ' permissions row is added.
        If recordcount > 22 Then

            durum.Value = 0
            Dim drv As DataRowView
            drv = TBLSABITLERBindingSource.AddNew()
            drv("VDepoKodu") = Step4.txtdepokodu.Text
            drv("VDepoAdi") = Step4.txtdepoadi.Text
            drv("VSaticiKodu") = Step4.txtsaticikodu.Text
            drv("VSaticiAdi") = Step4.txtsaticiadi.Text
            ' The currency code and name are fixed values, not read from the server.
            drv("VDovizKodu") = "$"
            drv("VDovizAdi") = "USD"
            drv("VKasaKodu") = Step4.txtkasakodu.Text
            drv("VKasaAdi") = Step4.txtkasaadi.Text
            drv("VVisaKodu") = Step4.txtposkodu.Text
            drv("VVisaAdi") = Step4.txtposadi.Text
            drv("SSeri") = Step4.txtsiparisseri.Text
            drv("SNo") = Step4.txtsiparisno.Text
            drv("ISeri") = Step4.txtirsaliyeseri.Text
            drv("INo") = Step4.txtirsaliyeno.Text
            drv("FSeri") = Step4.txtfaturaseri.Text
            drv("FNo") = Step4.txtfaturano.Text
            drv("BordroNo") = Step4.txtbordrono.Text
            drv("PortfoyNo") = Step4.txtportfoyno.Text
            drv("BelgeNo") = Step4.txtbelgeno.Text


            ' Her bir kolon değeri bir satır
            tablo = VTablosu.Rows(0)
            ' Positions are fixed. If a setting is added or removed that sorts earlier by Ayar,
            ' every later value shifts into the wrong variable.
            AracAdi = tablo("Deger").ToString()

            tablo = VTablosu.Rows(1)
            KmTakibi = tablo("Deger").ToString()
            ' Only the exact text "0" maps to "H"; any other value, including an empty one,
            ' becomes "E". The same rule applies to each flag below.
            If KmTakibi = "0" Then
                KmTakibi = "H"
            Else
                KmTakibi = "E"
            End If

            tablo = VTablosu.Rows(2)
            AracPlaka = tablo("Deger").ToString()

            tablo = VTablosu.Rows(3)
            CariSec = tablo("Deger").ToString()
            If CariSec = "0" Then
                CariSec = "H"
            Else
                CariSec = "E"
            End If

            tablo = VTablosu.Rows(4)
            ' Deger is converted straight to Double here, so non-numeric text or a null value
            ' throws instead of leaving the default 0.
            PesinIskonto = tablo("Deger")

            tablo = VTablosu.Rows(5)
            FaturaKdv = tablo("Deger").ToString()

            tablo = VTablosu.Rows(6)
            FiyatDegistir = tablo("Deger").ToString()
            If FiyatDegistir = "0" Then
                FiyatDegistir = "H"
            Else
                FiyatDegistir = "E"
            End If

            tablo = VTablosu.Rows(7)
            CariFiyatGoster = tablo("Deger").ToString()
            If CariFiyatGoster = "0" Then
                CariFiyatGoster = "H"
            Else
                CariFiyatGoster = "E"
            End If

            tablo = VTablosu.Rows(8)
            yazicibaglanti = tablo("Deger").ToString()
            If yazicibaglanti = "0" Then
                yazicibaglanti = "H"
            Else
                yazicibaglanti = "E"
            End If

            tablo = VTablosu.Rows(9)
            KdvDegistir = tablo("Deger").ToString()
            If KdvDegistir = "0" Then
                KdvDegistir = "H"
            Else
                KdvDegistir = "E"
            End If

            tablo = VTablosu.Rows(10)
            nakliyeadi = tablo("Deger").ToString()

            tablo = VTablosu.Rows(11)
            PetrolSistemi = tablo("Deger").ToString()
            If PetrolSistemi = "0" Then
                PetrolSistemi = "H"
            Else
                PetrolSistemi = "E"
            End If

            tablo = VTablosu.Rows(12)
            YazarKasaNo = tablo("Deger").ToString()
            ' Only an empty value is replaced with "1"; any other text is kept unchanged.
            If YazarKasaNo = "" Then
                YazarKasaNo = "1"
            End If

            tablo = VTablosu.Rows(13)
            RiskKontrol = tablo("Deger").ToString()
            If RiskKontrol = "0" Then
                RiskKontrol = "H"
            Else
                RiskKontrol = "E"
            End If

            tablo = VTablosu.Rows(14)
            RutDisi = tablo("Deger").ToString()
            If RutDisi = "0" Then
                RutDisi = "H"
            Else
                RutDisi = "E"
            End If

            tablo = VTablosu.Rows(15)
            Iskontolar = tablo("Deger").ToString()
            ' This flag uses its own pair: "0" gives "P" and anything else "A".
            If Iskontolar = "0" Then
                Iskontolar = "P"
            Else
                Iskontolar = "A"
            End If

            tablo = VTablosu.Rows(16)
            SiparisKdv = tablo("Deger").ToString()

            tablo = VTablosu.Rows(17)
            StokKontrol = tablo("Deger").ToString()
            If StokKontrol = "0" Then
                StokKontrol = "H"
            Else
                StokKontrol = "E"
            End If

            tablo = VTablosu.Rows(18)
            StokKontrolGec = tablo("Deger").ToString()
            If StokKontrolGec = "0" Then
                StokKontrolGec = "H"
            Else
                StokKontrolGec = "E"
            End If

            tablo = VTablosu.Rows(19)
            TahsilatSil = tablo("Deger").ToString()
            If TahsilatSil = "0" Then
                TahsilatSil = "H"
            Else
                TahsilatSil = "E"
            End If

            tablo = VTablosu.Rows(20)
            FiyatGrup = tablo("Deger").ToString()

            tablo = VTablosu.Rows(21)
            YaziciPortu = tablo("Deger").ToString()

            tablo = VTablosu.Rows(22)
            YeniCariKart = tablo("Deger").ToString()
            If YeniCariKart = "0" Then
                YeniCariKart = "H"
            Else
                YeniCariKart = "E"
            End If

            ' Each value fills the column of its name; the row positions above follow the settings'
            ' order by Ayar.
            drv("YaziciPortu") = YaziciPortu
            drv("FaturaKdv") = FaturaKdv
            drv("SiparisKdv") = SiparisKdv
            drv("PetrolSistemi") = PetrolSistemi
            ' The admin password comes from local settings, not from the server settings.
            drv("AdminSifre") = My.Settings.TerminalAdminSifre
            ' PocketIslemNo starts at 100 and both route kilometre values at 0 on each load.
            drv("PocketIslemNo") = 100
            drv("RutKodu") = aktarilacakrutadi
            drv("RutAdi") = aktarilacakrutadi
            drv("RutBaslangicKm") = 0
            drv("RutBitisKm") = 0
            drv("AracAdi") = AracAdi
            drv("AracPlaka") = AracPlaka
            drv("PesinIskonto") = PesinIskonto
            drv("Online") = False
            drv("Sunucu") = ""
            drv("Firma") = ""
            ' Both update stamps take the local clock time of this load.
            drv("CariSonUpdate") = Date.Now
            drv("StokSonUpdate") = Date.Now
            drv("GrupSonNoid") = "0"
            drv("DepartmanKodu") = DepartmanKodu
            drv("DepartmanAdi") = DepartmanAdi
            drv("DepartmanDuzeyi") = DepartmanDuzeyi
            drv.EndEdit()

            ' The permissions table is cleared and refilled only inside this branch, so with 22 or
            ' fewer settings it is left as it was.
            TBLYETKILERTableAdapter.Sil()
            TBLYETKILERTableAdapter.Fill(PocketDataSet.TBLYETKILER)

            Dim drv5 As DataRowView
            drv5 = TBLYETKILERBindingSource.AddNew()
            drv5("YeniCariKart") = YeniCariKart
            drv5("FiyatDegistir") = FiyatDegistir
            drv5("Iskontolar") = Iskontolar
            drv5("RutDisi") = RutDisi
            drv5("RiskKontrol") = RiskKontrol
            drv5("FiyatGrup") = FiyatGrup
            drv5("YazarKasaNo") = YazarKasaNo
            drv5("StokKontrol") = StokKontrol
            drv5("StokKontrolGec") = StokKontrolGec
            drv5("KmTakibi") = KmTakibi
            drv5("CariSec") = CariSec
            drv5("KdvDegistir") = KdvDegistir
            drv5("TahsilatSil") = TahsilatSil

            drv5.EndEdit()

        End If

    End Sub

    ''' <summary>
    ''' Must run before SabitlerOku, which copies DepartmanKodu, DepartmanAdi and DepartmanDuzeyi
    ''' into the constants row. If the user lacks any of these settings, the fields keep their
    ''' earlier value.
    ''' </summary>
    Private Sub DepartmanAl()

        lbladim.Text = "Sabit Bilgiler Aktarılıyor..."

        'TERMİNALİN ENTEGRE İÇİN AYARLANAN DEĞİŞKENLER

        sorgu = "select Deger from dbo.KullaniciAyarlari where Ayar in ('VarsayilanDepartmanAdi','VarsayilanDepartmanDuzeyi','VarsayilanDepartmanKodu') and KullaniciNo=@KullaniciNo order by Ayar"

        Dim baglanti As New SqlConnection

        Dim VTablosu As New DataTable
        Dim tablo As DataRow
        Dim recordcount As Integer

        baglanti.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        Dim adtr As New SqlDataAdapter(sorgu, baglanti)
        adtr.SelectCommand.Parameters.AddWithValue("@KullaniciNo", Step4.txtkulno.Text)
        Dim dshVeri As New DataSet
        adtr.Fill(dshVeri, "KullaniciAyarlari")
        Dim bDataVeri As New BindingSource(dshVeri, "KullaniciAyarlari")
        VTablosu = dshVeri.Tables("KullaniciAyarlari")
        recordcount = bDataVeri.Count
        durum.Maximum = recordcount

        ' The names sort as ...Adi, ...Duzeyi, ...Kodu, so positions 0, 1 and 2 match the fields
        ' below. Fewer than three rows skips all three assignments.
        If recordcount > 2 Then

            ' Her bir kolon değeri bir satır
            tablo = VTablosu.Rows(0)
            DepartmanAdi = tablo("Deger").ToString()

            tablo = VTablosu.Rows(1)
            DepartmanDuzeyi = tablo("Deger").ToString()

            tablo = VTablosu.Rows(2)
            DepartmanKodu = tablo("Deger").ToString()


        End If


    End Sub


    ''' <summary>
    ''' Reads the 'Tevkifat Oranı' row from Parametre and writes its value into the current
    ''' constants row. The query takes no parameters.
    ''' </summary>
    Private Sub ParametreOku()

        Dim TevkifatOrani As Double = 0

        '*******************************************************************
        '**************************SABİTLERE AKTAR**************************
        '*******************************************************************

        lbladim.Text = "Parametre Bilgiler Aktarılıyor..."

        'TERMİNALİN ENTEGRE İÇİN AYARLANAN DEĞİŞKENLER

        sorgu = "SELECT * FROM Parametre where Param='Tevkifat Oranı'"


        Dim baglanti As New SqlConnection

        Dim VTablosu As New DataTable
        Dim tablo As DataRow
        Dim recordcount As Integer

        baglanti.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        Dim adtr As New SqlDataAdapter(sorgu, baglanti)
        Dim dshVeri As New DataSet
        adtr.Fill(dshVeri, "Parametre")
        Dim bDataVeri As New BindingSource(dshVeri, "Parametre")
        VTablosu = dshVeri.Tables("Parametre")
        recordcount = bDataVeri.Count

        If recordcount > 0 Then
            tablo = VTablosu.Rows(0)
            ' The text is converted to Double on assignment; an empty value or non-numeric text
            ' throws.
            TevkifatOrani = tablo("Deger").ToString()
        Else
            ' Nothing converts to 0 for a Double, so a missing parameter stores 0.
            TevkifatOrani = Nothing

        End If


        Dim drv As DataRowView
        ' Current is the row SabitlerOku added when it ran and its branch was taken. When the
        ' binding source is empty, Current is Nothing and nothing is written.
        drv = TBLSABITLERBindingSource.Current
        If drv IsNot Nothing Then
        drv("TevkifatOrani") = TevkifatOrani
        TBLSABITLERBindingSource.EndEdit()
        End If


    End Sub

    ''' <summary>
    ''' Same pattern as ParametreOku for 'Fatura Satır Sayısı', except that a missing row gives a
    ''' default of 100 instead of 0.
    ''' </summary>
    Private Sub FaturaKalemSayisiOku()

        Dim FaturaKalemSayisi As Double = 0

        '*******************************************************************
        '**************************SABİTLERE AKTAR**************************
        '*******************************************************************

        lbladim.Text = "Parametre Bilgiler Aktarılıyor..."

        'TERMİNALİN ENTEGRE İÇİN AYARLANAN DEĞİŞKENLER

        sorgu = "SELECT * FROM Parametre where Param='Fatura Satır Sayısı'"


        Dim baglanti As New SqlConnection

        Dim VTablosu As New DataTable
        Dim tablo As DataRow
        Dim recordcount As Integer

        baglanti.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        Dim adtr As New SqlDataAdapter(sorgu, baglanti)
        Dim dshVeri As New DataSet
        adtr.Fill(dshVeri, "Parametre")
        Dim bDataVeri As New BindingSource(dshVeri, "Parametre")
        VTablosu = dshVeri.Tables("Parametre")
        recordcount = bDataVeri.Count

        If recordcount > 0 Then
            tablo = VTablosu.Rows(0)
            ' As in ParametreOku, the text converts to Double on assignment and throws on an empty
            ' value.
            FaturaKalemSayisi = tablo("Deger").ToString()
        Else
            FaturaKalemSayisi = 100
        End If

        Dim drv As DataRowView
        drv = TBLSABITLERBindingSource.Current
        If drv IsNot Nothing Then
        drv("FaturaKalemSayisi") = FaturaKalemSayisi
        TBLSABITLERBindingSource.EndEdit()
        End If

    End Sub

    ''' <summary>
    ''' Copies every KASAT row into TBLKASABindingSource, taking KasaTuru from the KasaPos column.
    ''' Giren, Cikan and Bakiye start at zero for each row, whatever the server holds.
    ''' </summary>
    Private Sub KasaOku()

        lbladim.Text = "Kasalar Aktarılıyor..."
        Dim sorgu As String

        Dim baglan5 As New SqlClient.SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";")
        sorgu = "select * from KASAT"
        Dim komut1 As New SqlCommand(sorgu, baglan5)
        baglan5.Open()

        Dim oku As SqlDataReader
        oku = komut1.ExecuteReader()

        Dim drv As DataRowView
        While oku.Read

            If (True) Then
                drv = TBLKASABindingSource.AddNew()

                drv("KasaKodu") = oku("KASAKODU")
                drv("KasaAdi") = oku("KASAADI")
                drv("KasaTuru") = oku("KasaPos")
                drv("Giren") = 0
                drv("Cikan") = 0
                drv("Bakiye") = 0

                drv.EndEdit()

            End If
        End While
        ' The reader is closed before the connection; no Finally block guards this pair.
        oku.Close()
        baglan5.Close()

    End Sub

End Class
