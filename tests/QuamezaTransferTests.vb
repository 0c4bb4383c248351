' QUAMEZA (001): the transfer ("Veritabanı Yaz", Button2_Click) writes every kind of handheld record in
' C:\SBSNET\PocketData.sdf to the ERP, empties the handheld tables, compacts the file, backs it up when "Terminaldeki
' Kayıtları Sil" is ticked (Yedekle.bat, rename, Gonder.bat) and exits.
Imports System.IO
Imports Xunit

Friend Module QuamezaTransfer

    Public Const Sdf As String = "C:\SBSNET\PocketData.sdf"
    Public Const Question As String = "El Terminali Üzerinde Programın KAPALI Olduğundan Emin Olunuz. Program Açık ise HAYIR tıklayarak aktarımı iptal ediniz. El Terminalinden Programı Kapatarak Tekrar Bilgi Aktarımı Yapabilirsiniz.!!!! Devam Etmek İstiyor Musunuz"
    Public Const Done As String = "Aktarım İşlemleri Başarı ile Tamamlandı."

    ' A work folder with C:\SBSNET\Aktarim.ini, the ERP's counters, parameters and two customers, the handheld file
    ' with its constants row and two stock cards, and the terminal's backup and send scripts. Returns the company.
    Public Function Setup() As String
        NewWorkFolder()
        Dim company As String = NewCompany()
        WriteIni("C:\SBSNET\Aktarim.ini", company, "7", "AKTARAN")
        ErpExec(company, "INSERT INTO ADIGSABITLER (ISLEMNO, BORDRONO, PORTFOYNO) VALUES (500, 20, 7100)")
        ErpExec(company, "INSERT INTO Parametre (Param, Deger) VALUES ('Vardiya No', '3')")
        ErpExec(company, "INSERT INTO DOVIZT (NoId, GunFiyati) VALUES (1, 25)")
        ErpExec(company, "INSERT INTO AMUSTERI (MUSNO, MUSKOD, MUSADI) VALUES (10, 'C1', 'Cari Bir'), (11, 'C2', 'Cari Iki')")
        MakeSdf(Sdf, "005_ALVAVEX/src/PocketData.sql")
        ' 005's adapters, which QUAMEZA uses for six tables, read ALVAVEX's setting; QUAMEZA.exe.config points it at
        ' C:\SBSNET\PocketData.sdf, the test host takes its default: both names lead to the one file.
        symlink(Path.GetFullPath(Sdf), Path.GetFullPath("C:\EntegreSQL\Data\PocketData.sdf"))
        SdfExec(Sdf, "INSERT INTO TBLSABITLER (VDepoKodu, VDepoAdi, VSaticiKodu, VSaticiAdi, VDovizKodu, VKasaKodu, VKasaAdi, FSeri, PocketIslemNo, RutKodu, RutAdi, RutBaslangicKm, RutBitisKm, AracAdi, AracPlaka, DepartmanKodu, DepartmanAdi, DepartmanDuzeyi) VALUES ('D1', 'ARAC 1', 'S07', 'Satici Yedi', '$', 'K1', 'KASA 1', 'A', 120, 'R1', 'RUT 1', 1000, 1120.5, 'KAMYON', '34 AB 12', 'D01', 'MERKEZ', '01000000')")
        SdfExec(Sdf, "INSERT INTO TBLSTOKKARTLARI (StokNo, StokKodu, StokAdi, AnaBirim) VALUES (1, 'ST1', 'Elma', 'KG'), (2, 'ST2', 'Armut', 'AD')")
        Script("C:\SBSNET\EVAS\Yedekle.bat", "cp 'C:\SBSNET\PocketData.sdf' 'C:\SBSNET\EVAS\Yedek\PocketData.sdf'")
        Script("C:\SBSNET\EVAS\Gonder.bat", "echo gonderildi > gonderildi.txt")
        Return company
    End Function

    ' A stand-in for one of the terminal's batch files (a device). Mono's Process.Start, under Shell, looks for the
    ' file of the literal name and runs the one of the name with slashes, in real folders: both are written.
    Private Sub Script(path As String, command As String)
        For Each name As String In {path, path.Replace("\", "/")}
            If name.Contains("/") Then Directory.CreateDirectory(IO.Path.GetDirectoryName(name))
            File.WriteAllText(name, "#!/bin/sh" & vbLf & command & vbLf)
            chmod(IO.Path.GetFullPath(name), &O755)
        Next
    End Sub

    <Runtime.InteropServices.DllImport("libc")>
    Private Function symlink(target As String, linkPath As String) As Integer
    End Function

    <Runtime.InteropServices.DllImport("libc")>
    Private Function chmod(path As String, mode As UInteger) As Integer
    End Function

    ' A stock document header (HareketTuru 'S' order, 'D' invoice) and its lines, under one PocketIslemNo.
    Public Sub Document(pocket As Integer, fisNo As Integer, tur As String, cari As String, adi As String, tipi As String, ParamArray lines As Object())
        Dim total As Double = 0
        For i As Integer = 0 To lines.Length - 1 Step 3
            Dim amount As Double = CDbl(lines(i + 1)) * CDbl(lines(i + 2))
            total += amount * 1.25
            SdfExec(Sdf, "INSERT INTO TBLSTOKHAR (FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTipi, StokNo, StokKodu, StokAdi, Miktar, FaturaMiktari, Birim, KdvsizBirimFiyat, KdvliBirimFiyat, Isk1, Isk2, Isk3, Isk4, EkIsk1, EkIsk2, EkIsk3, KdvOrani, IsksizTutar, SatirIskTutar, EkIskTutar, IskTutar, KdvTutar, GenelTutar, Depo, GC, KdvHD, IslemNo, PocketIslemNo) VALUES (@p0, @p1, 0, @p2, @p3, @p4, 0, @p5, @p5, @p6, @p6, 'AD', @p7, @p8, 0, 0, 0, 0, 0, 0, 0, 25, @p9, 0, 0, 0, @p10, @p11, 'ARAC 1', 'C', 'H', 0, @p12)",
                    fisNo, tur, cari, adi, tipi, lines(i), lines(i + 1), lines(i + 2), CDbl(lines(i + 2)) * 1.25, amount, amount * 0.25, amount * 1.25, pocket)
        Next
        SdfExec(Sdf, "INSERT INTO TBLSTOKHARDETBAG (FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTarihi, IslemTipi, KdvHD, AcikKapali, VadeGun, IrsaliyeNo, IrsaliyeTarihi, Aciklama1, Aciklama2, Aciklama3, YazarKasaNo, EkIsk1, EkIsk2, EkIsk3, EkIsk1Tutar, EkIsk2Tutar, EkIsk3Tutar, Tutar, EkIskTutar, SatirIskTutar, KdvTutar, GenelTutar, IslemNo, PocketIslemNo, Tevkifat, TevkifatTutar, AdresNo) VALUES (@p0, @p1, 0, @p2, @p3, '2026-12-14 10:00:00', @p4, 'H', 'A', 30, 0, '2026-12-16 00:00:00', 'Not', '', '', 0, 0, 0, 0, 0, 0, 0, @p5, 0, 0, @p6, @p7, 0, @p8, 0, 0, 1)",
                fisNo, tur, cari, adi, tipi, total / 1.25, total / 5, total, pocket)
    End Sub

    ' QUAMEZA as it starts: Form1 shown; then "Veritabanı Yaz" clicked, the question answered Yes.
    Public Sub RunTransfer(gps As Boolean)
        RunUi(Sub()
                  Dim form As New QUAMEZA.Form1()
                  form.Show()
                  CType(form.Controls.Find("chkgps", True)(0), CheckBox).Checked = gps
                  CType(form.Controls.Find("Button2", True)(0), Button).PerformClick()
              End Sub)
    End Sub

    Public Function Rows(table As DataTable) As String()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))).ToArray()
    End Function

End Module

' One transfer with two records of each kind in every tab, with the order module of the ERP's parameter 'Sipariş
' Modülü' = 'Yeni' and "Ziyaret Noktaları GPS Bilgisi Güncellensin" ticked. ISLEMNO runs from 500: collections
' 500-501, orders 502-503, invoices 504 and 506 (each keeps the next for its collection), bordros 508-509,
' income/expense 510-511, depot transfers 512-515.
Public Class QuamezaTransferFixture

    Public ReadOnly Company As String
    Public ReadOnly Folder As String
    Public ReadOnly Shown As String()
    Public ReadOnly FreePagesBefore As Long

    Public Sub New()
        Company = Setup()
        Folder = Environment.CurrentDirectory
        ErpExec(Company, "INSERT INTO Parametre (Param, Deger) VALUES ('Sipariş Modülü', 'Yeni')")
        ErpExec(Company, "INSERT INTO PPlaka (CariKodu, KartNo, Enlem, Boylam) VALUES ('C1', 'KART1', '', ''), ('C2', 'KART2', '1', '1'), ('C3', 'KART3', '9', '9')")
        ErpExec(Company, "INSERT INTO CEK (BORDRONO, CEKNO, PORTFOYNO, EVRAKTUR, MUSKODU, TUTAR, DURUM, ISLEMNO, Parcali, ParcaliBakiye) VALUES (50, 4001, 7001, 'Senet', 'C1', 100, 'SG', 900, 'E', 100), (51, 4002, 7002, 'Senet', 'C2', 50, 'SG', 901, 'E', 50)")

        ' New customer cards (PckCari 'E'; Y1 opened on the route) and one card that came from the ERP.
        SdfExec(Sdf, "INSERT INTO TBLCARIKARTLAR (CariNo, CariKodu, CariAdi, Yetkili, Adres1, Il, Ilce, Tel1, RiskLimiti, CariTipi, VadeGun, Kilitli, RutIci, RutSira, PckCari, AdresNo) VALUES (0, 'Y1', 'Yeni Bir', 'Ali', 'Cad. 1', 'Izmir', 'Konak', '111', 500, 'Bakkal', 30, 'Açık', 'E', 5, 'E', 1), (0, 'Y2', 'Yeni Iki', 'Veli', 'Sok. 2', 'Izmir', 'Bornova', '222', 0, 'Market', 15, 'Açık', 'H', 0, 'E', 1), (10, 'C1', 'Cari Bir', '', '', '', '', '', 0, '', 0, '', 'E', 1, 'H', 1)")
        SdfExec(Sdf, "INSERT INTO TBLCARICLUBKART (CariKodu, CariKartNo, Enlem, Boylam) VALUES ('C1', 'KART1', '38.41', '27.13'), ('C2', 'KART2', '38.42', '27.14')")
        ' Customer transactions: a cash collection, a debit note without a cash box, and a row of the ERP's history.
        SdfExec(Sdf, "INSERT INTO TBLCARIISLEMLER (CariNo, CariKodu, CariAdi, Tarih, IslemTipi, Aciklama, BA, Borc, Alacak, MakbuzNo, FaturaNo, KasaTipi, KasaKodu, KasaAdi, IslemNo, PocketIslemNo, Bakiye) VALUES (10, 'C1', 'Cari Bir', '2026-12-14 11:00:00', 'Tahsilat', 'Nakit', 'A', 0, 150, 77, 0, 'N', 'K1', 'KASA 1', 0, 107, 0), (11, 'C2', 'Cari Iki', '2026-12-14 12:00:00', 'Borc Dekontu', 'Fark', 'B', 40, 0, 0, 0, '', '', '', 0, 108, 0), (10, 'C1', 'Cari Bir', '2026-12-01 00:00:00', 'Fatura', 'Eski', 'B', 99, 0, 0, 0, '', '', '', 450, 0, 0)")
        Document(101, 501, "S", "C1", "Cari Bir", "Verilen", "ST1", 2, 10, "ST2", 3, 5)
        ' The new customer's order is for a card whose code holds an apostrophe.
        SdfExec(Sdf, "INSERT INTO TBLSTOKKARTLARI (StokNo, StokKodu, StokAdi, AnaBirim) VALUES (3, 'ST''3', 'Ayva', 'KG')")
        Document(102, 502, "S", "Y1", "Yeni Bir", "Verilen", "ST'3", 1, 10)
        Document(103, 601, "D", "C1", "Cari Bir", "Satış", "ST1", 4, 10, "ST2", 1, 5)
        Document(104, 602, "D", "C2", "Cari Iki", "Satış", "ST2", 2, 5)
        ' A line outside stock (kept by TablolariBosalt) of the new customer Y1.
        SdfExec(Sdf, "INSERT INTO TBLSTOKHAR (CariNo, CariKodu, CariAdi, StokKodu, Miktar, Depo, PocketIslemNo) VALUES (0, 'Y1', 'Yeni Bir', 'ST9', 1, 'STDISI', 0)")
        SdfExec(Sdf, "INSERT INTO TBLBORDRO (BordroNo, Tarih, CariKodu, CariAdi, EvrakTuru, Tutar, IslemNo, PocketIslemNo) VALUES (1, '2026-12-14 00:00:00', 'C1', 'Cari Bir', 'Çek', 300, 0, 109), (2, '2026-12-14 00:00:00', 'C2', 'Cari Iki', 'Senet', 200, 0, 110)")
        ' The bordros' cheque and note, and two notes of the ERP partly collected on the handheld.
        SdfExec(Sdf, "INSERT INTO TBLCEKSENET (BordroNo, EvrakNo, PortfoyNo, EvrakTuru, EvrakDurum, Tarih, CariKodu, CariAdi, VadeTarihi, Tutar, Borclu, Banka, Sube, Durum, Parcali, ParcaliBakiye, IslemNo, PocketIslemNo) VALUES (1, 3001, 1, 'Çek', 'Portföy', '2026-12-14 00:00:00', 'C1', 'Cari Bir', '2027-01-14 00:00:00', 300, 'Cari Bir', 'Banka A', 'Sube A', 'CG', 'H', 0, 0, 109), (2, 3002, 2, 'Senet', 'Portföy', '2026-12-14 00:00:00', 'C2', 'Cari Iki', '2027-02-14 00:00:00', 200, 'Cari Iki', '', '', 'SG', 'H', 0, 0, 110), (50, 4001, 7001, 'Senet', 'Portföy', '2026-11-01 00:00:00', 'C1', 'Cari Bir', '2026-12-30 00:00:00', 100, 'Cari Bir', '', '', 'SG', 'E', 40, 900, 111), (51, 4002, 7002, 'Senet', 'Portföy', '2026-11-02 00:00:00', 'C2', 'Cari Iki', '2026-12-31 00:00:00', 50, 'Cari Iki', '', '', 'SG', 'E', 0, 901, 112)")
        SdfExec(Sdf, "INSERT INTO TBLGELIRGIDER (GGKodu, GGAdi, Tarih, IslemTuru, BA, Borc, Alacak, KarsiHesap, CariKodu, CariAdi, KasaKodu, KasaAdi, IslemNo, PocketIslemNo, Aciklama) VALUES ('G1', 'Yakit', '2026-12-14 00:00:00', 'Gider', 'B', 250, 0, 'Kasa', '', '', 'K1', 'KASA 1', 0, 113, 'Mazot'), ('G2', 'Yemek', '2026-12-14 00:00:00', 'Gider', 'B', 60, 0, 'Kasa', '', '', 'K1', 'KASA 1', 0, 114, 'Ogle')")
        SdfExec(Sdf, "INSERT INTO TBLZIYARET (CariKodu, CariAdi, Tarih, Aciklama, ZiyaretSaati, PocketIslemNo, AdresNo) VALUES ('C1', 'Cari Bir', '2026-12-14 00:00:00', 'Siparis yok', '10:30', 115, 1), ('C2', 'Cari Iki', '2026-12-14 00:00:00', 'Kapali', '11:15', 116, 2)")
        SdfExec(Sdf, "INSERT INTO TBLCARIBARKODLARI (CariKodu, Barkodu, Aciklama, KontrolTarihi) VALUES ('C1', '869000001', 'Raf', '2026-12-14 10:31:00'), ('C2', '869000002', 'Kasa onu', '2026-12-14 11:16:00')")
        SdfExec(Sdf, "INSERT INTO TBLDEPOHARDETBAG (Tarih, CikisDepo, GirisDepo, IslemTipi, FisNo, IslemNo, PocketIslemNo) VALUES ('2026-12-14 00:00:00', 'ARAC 1', 'MERKEZ', 'Virman', 701, 0, 105), ('2026-12-14 00:00:00', 'MERKEZ', 'ARAC 1', 'Virman', 702, 0, 106)")
        SdfExec(Sdf, "INSERT INTO TBLSTOKHAR (FisNo, HareketTuru, CariKodu, CariAdi, StokKodu, StokAdi, Miktar, FaturaMiktari, Birim, KdvsizBirimFiyat, KdvliBirimFiyat, IsksizTutar, GenelTutar, Depo, KdvHD, PocketIslemNo) VALUES (701, 'V', '', '', 'ST1', 'Elma', 6, 6, 'KG', 0, 0, 0, 0, 'ARAC 1', 'H', 105), (702, 'V', '', '', 'ST2', 'Armut', 8, 8, 'AD', 0, 0, 0, 0, 'MERKEZ', 'H', 106)")
        ' Free pages in the file, for BakimYap to take back.
        SdfExec(Sdf, "CREATE TABLE Dolgu (x blob)")
        SdfExec(Sdf, "INSERT INTO Dolgu SELECT randomblob(2000) FROM (WITH RECURSIVE c(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM c WHERE i < 100) SELECT i FROM c)")
        SdfExec(Sdf, "DROP TABLE Dolgu")
        FreePagesBefore = CLng(SdfQuery(Sdf, "PRAGMA freelist_count").Rows(0)(0))

        RunTransfer(gps:=True)
        Shown = Messages.ToArray()
    End Sub

    Public Function Erp(sql As String) As String()
        Return Rows(ErpQuery(Company, sql))
    End Function

    Public Function Handheld(sql As String) As String()
        Return Rows(SdfQuery(Path.Combine(Folder, Sdf), sql))
    End Function

End Class

Public Class QuamezaTransferTests
    Implements IClassFixture(Of QuamezaTransferFixture)

    Private ReadOnly run As QuamezaTransferFixture

    Public Sub New(fixture As QuamezaTransferFixture)
        run = fixture
    End Sub

    <Fact>
    Public Sub TheTransferAsksRunsEveryStepWithoutAnErrorAndReportsSuccess()
        Assert.Equal({Question, Done}, run.Shown)
        Assert.Equal({"516|22|7102"}, run.Erp("SELECT ISLEMNO, BORDRONO, PORTFOYNO FROM ADIGSABITLER"))
    End Sub

    ' SabitlerAl: the shift number, the rate (25) and the handheld's department reach the documents.
    <Fact>
    Public Sub SabitlerAlGivesTheShiftTheRateAndTheDepartment()
        Assert.Equal({"502|3|01000000|1.75", "503|3|01000000|0.5"},
                     run.Erp("SELECT IslemNo, VardiyaNo, Departman, DovizTut FROM SIPARISHARDETBAG ORDER BY IslemNo"))
        Assert.Equal({"504|3|01000000|2.25", "506|3|01000000|0.5"},
                     run.Erp("SELECT IslemNo, VardiyaNo, Departman, DovizTut FROM STOKHARDETBAG WHERE FisTuru = 'F' ORDER BY IslemNo"))
    End Sub

    ' YeniCarilerAktar/YeniCariAc: each new card gets the next MUSNO, its address, the route stop when opened on the
    ' route, and the handheld's lines of the customer take the number.
    <Fact>
    Public Sub NewCustomerCardsAreOpenedWithAddressAndRouteStop()
        Assert.Equal({"10|C1|Cari Bir||", "11|C2|Cari Iki||", "12|Y1|Yeni Bir|S07|01000000", "13|Y2|Yeni Iki|S07|01000000"},
                     run.Erp("SELECT MUSNO, MUSKOD, MUSADI, SaticiKodu, Departman FROM AMUSTERI ORDER BY MUSNO"))
        Assert.Equal({"Ali|Cad. 1|Izmir|Konak|111|500|Bakkal|30|0|0"},
                     run.Erp("SELECT YETKILI, MUSADRES1, MUSIL, MUSILCE, MUSTEL, RISK, Tipi, FaturaOPlanGunu, MUSBAKIYE, Gorunum FROM AMUSTERI WHERE MUSKOD = 'Y1'"))
        Assert.Equal({"Y1|Yeni Bir|1|Cad. 1|Konak", "Y2|Yeni Iki|1|Sok. 2|Bornova"},
                     run.Erp("SELECT CariKodu, CariAdi, AdresNo, Adres1, Ilce FROM Adres ORDER BY CariKodu"))
        Assert.Equal({"RUT 1|5|Y1|Yeni Bir|1"}, run.Erp("SELECT RutAdi, RutSirasi, CariKodu, CariUnvani, AdresNo FROM Rut"))
        Assert.Equal({"12"}, run.Handheld("SELECT CariNo FROM TBLSTOKHAR WHERE Depo = 'STDISI'"))
    End Sub

    <Fact>
    Public Sub GpsPointsOfTheCardsAreUpdated()
        Assert.Equal({"C1|KART1|38.41|27.13", "C2|KART2|38.42|27.14", "C3|KART3|9|9"},
                     run.Erp("SELECT CariKodu, KartNo, Enlem, Boylam FROM PPlaka ORDER BY CariKodu"))
    End Sub

    ' CariHareketlerAktar: only the handheld's transactions go to ACARI; a cash collection also enters its box.
    <Fact>
    Public Sub CustomerTransactionsGoToAcariAndCashToItsBox()
        Assert.Equal({"500|10|C1|Tahsilat|Nakit|A|0|150|", "501|11|C2|Borc Dekontu|Fark|B|40|0|"},
                     run.Erp("SELECT ISLEMNO, MUSNO, MUSKOD, BAACIKLA, ACIKLAMA, BA, BORC, ALACAK, TESSIRNO FROM ACARI WHERE ISLEMNO < 502 ORDER BY ISLEMNO"))
        Assert.Equal({"500|K1|KASA 1|N|10|B|150|0|77|7|AKTARAN"},
                     run.Erp("SELECT ISLEMNO, KASAKODU, KASAADI, KasaPos, MUSNO, BA, BORC, ALACAK, MAKBUZNO, KULNO, KULADI FROM KASAHAR"))
    End Sub

    ' SiparisAktar through the new module: headers, lines, and the route operation of each order; the new customer's
    ' order carries its new number.
    <Fact>
    Public Sub OrdersGoToTheNewOrderModuleWithTheirLinesAndRouteOperations()
        Assert.Equal({"502|501|10|C1|V|C|43.75|5|5", "503|502|12|Y1|V|C|12.5|1|1"},
                     run.Erp("SELECT IslemNo, SiparisNo, CariNo, CariKodu, FisTuru, GC, Tutar, Kalan, ToplamMiktar FROM SIPARISHARDETBAG ORDER BY IslemNo"))
        Assert.Equal({"502|10|ST1|2|KG|1", "502|10|ST2|3|AD|2", "503|12|ST'3|1|KG|1"},
                     run.Erp("SELECT IslemNo, CariNo, StokKodu, Miktar, AnaBirim, SiraNo FROM SIPARISHAR ORDER BY IslemNo, SiraNo"))
        Assert.Equal({"R1|RUT 1|C1|502|Verilen|43.75|S07", "R1|RUT 1|Y1|503|Verilen|12.5|S07"},
                     run.Erp("SELECT RutKodu, RutAdi, CariKodu, IslemNo, IslemTuru, Tutar, SaticiKodu FROM RutIslem ORDER BY IslemNo"))
        Assert.Empty(run.Erp("SELECT * FROM SipHarDetBag"))
    End Sub

    ' FaturaAktar/FaturaYaz: each invoice as a STOKHARDETBAG header with its STOKHAR lines under its ISLEMNO, and
    ' the customer's debit in ACARI whose TESSIRNO names the invoice.
    <Fact>
    Public Sub InvoicesGoToStokhardetbagStokharAndTheCustomerAccount()
        Assert.Equal({"504|Satış|10|C1|C|601|A|ARAC 1|56.25", "506|Satış|11|C2|C|602|A|ARAC 1|12.5"},
                     run.Erp("SELECT IslemNo, IslemTuru, CariNo, CariKodu, GC, FaturaNo, FatSerNo, Depo, Tutar FROM STOKHARDETBAG WHERE FisTuru = 'F' ORDER BY IslemNo"))
        Assert.Equal({"504|ST1|4|10|40|50|C", "504|ST2|1|5|5|6.25|C", "506|ST2|2|5|10|12.5|C"},
                     run.Erp("SELECT IslemNo, StokKodu, Miktar, BirimFiyat, Tutar, TopTutar, GC FROM STOKHAR WHERE FisTuru = 'F' ORDER BY IslemNo, StokKodu"))
        Assert.Equal({"504|10|B|56.25|0|601", "506|11|B|12.5|0|602"},
                     run.Erp("SELECT ISLEMNO, MUSNO, BA, BORC, ALACAK, TESSIRNO FROM ACARI WHERE TESSIRNO <> '' ORDER BY ISLEMNO"))
    End Sub

    ' BordroAktar: each bordro under the next BORDRONO, each cheque or note under the next PORTFOYNO, and the total
    ' credited to the customer; the handheld's bordros are emptied, so a second transfer sends none again.
    <Fact>
    Public Sub BordrosGoToCekAndTheCustomerAccountAndLeaveTheHandheld()
        Assert.Equal({"20|3001|7100|Çek|C1|300|CG|508", "21|3002|7101|Senet|C2|200|SG|509"},
                     run.Erp("SELECT BORDRONO, CEKNO, PORTFOYNO, EVRAKTUR, MUSKODU, TUTAR, DURUM, ISLEMNO FROM CEK WHERE ISLEMNO BETWEEN 508 AND 509 ORDER BY BORDRONO"))
        Assert.Equal({"508|10|Çek|A|0|300", "509|11|Senet|A|0|200"},
                     run.Erp("SELECT ISLEMNO, MUSNO, BAACIKLA, BA, BORC, ALACAK FROM ACARI WHERE ISLEMNO IN (508, 509) ORDER BY ISLEMNO"))
        Assert.Empty(run.Handheld("SELECT * FROM TBLBORDRO"))
    End Sub

    <Fact>
    Public Sub PartialNoteCollectionsLeaveTheNotesRemainingBalance()
        Assert.Equal({"7001|40", "7002|0"}, run.Erp("SELECT PORTFOYNO, ParcaliBakiye FROM CEK WHERE ISLEMNO >= 900 ORDER BY PORTFOYNO"))
    End Sub

    <Fact>
    Public Sub IncomeAndExpenseGoToGelgidharAndLeaveTheHandheld()
        Assert.Equal({"510|G1|Yakit|Gider|B|250|K1|Mazot", "511|G2|Yemek|Gider|B|60|K1|Ogle"},
                     run.Erp("SELECT ISLEMNO, GELGIDKODU, GELGIDADI, ISLEMTURU, BA, BORC, KASAKODU, ACIKLAMA FROM GELGIDHAR ORDER BY ISLEMNO"))
        Assert.Empty(run.Handheld("SELECT * FROM TBLGELIRGIDER"))
    End Sub

    <Fact>
    Public Sub VisitsGoToZiyaretAndLeaveTheHandheld()
        Assert.Equal({"C1|1|10:30|Siparis yok|S07|7", "C2|2|11:15|Kapali|S07|7"},
                     run.Erp("SELECT CariKodu, AdresNo, ZiyaretSaati, Aciklama, SaticiKodu, KULNO FROM Ziyaret ORDER BY CariKodu"))
        Assert.Empty(run.Handheld("SELECT * FROM TBLZIYARET"))
    End Sub

    <Fact>
    Public Sub CustomerBarcodesGoToCariBarkodlariAndLeaveTheHandheld()
        Assert.Equal({"C1|869000001|Raf", "C2|869000002|Kasa onu"},
                     run.Erp("SELECT CariKodu, Barkodu, Aciklama FROM CariBarkodlari ORDER BY CariKodu"))
        Assert.Empty(run.Handheld("SELECT * FROM TBLCARIBARKODLARI"))
    End Sub

    <Fact>
    Public Sub TheRoutesKilometresGoToAracKm()
        Assert.Equal({"KAMYON|34 AB 12|R1|S07|1000|1120.5"},
                     run.Erp("SELECT AracAdi, AracPlaka, RutKodu, SaticiKodu, BaslangicKm, BitisKm FROM AracKm"))
    End Sub

    ' DepoVirmanAktar: each transfer leaves its out-depot (GC 'C') and enters its in-depot (GC 'G') as 'Depo Vir.'
    ' movements, as ALVAVEX reads the incoming ones from Vstk_StokHareketleri.
    <Fact>
    Public Sub DepotTransfersBecomeDepoVirMovementsOutAndIn()
        Assert.Equal({"512|C|ARAC 1|701", "513|G|MERKEZ|701", "514|C|MERKEZ|702", "515|G|ARAC 1|702"},
                     run.Erp("SELECT IslemNo, GC, Depo, FaturaNo FROM STOKHARDETBAG WHERE IslemTuru = 'Depo Vir.' ORDER BY IslemNo"))
        Assert.Equal({"MERKEZ|ST1|6|1", "ARAC 1|ST2|8|1"},
                     run.Erp("SELECT Depo, StokKodu, Miktar, BirimMiktar FROM Vstk_StokHareketleri WHERE IslemTuru = 'Depo Vir.' AND GC = 'G' ORDER BY IslemNo"))
        Assert.Equal(2, run.Erp("SELECT * FROM STOKHAR WHERE IslemTuru = 'Depo Vir.' AND GC = 'C'").Length)
        Assert.Empty(run.Handheld("SELECT * FROM TBLDEPOHARDETBAG"))
    End Sub

    ' TablolariBosalt as it stands: six tables emptied, stock lines outside stock kept.
    <Fact>
    Public Sub TheHandheldTablesAreEmptied()
        For Each table As String In {"TBLCARIISLEMLER", "TBLCARIKARTLAR", "TBLCARICLUBKART", "TBLCEKSENET", "TBLSTOKHARDETBAG"}
            Assert.Empty(run.Handheld("SELECT * FROM " & table))
        Next
        Assert.Equal({"ST9"}, run.Handheld("SELECT StokKodu FROM TBLSTOKHAR"))
    End Sub

    <Fact>
    Public Sub BakimYapCompactsTheHandheldFile()
        Assert.True(run.FreePagesBefore > 0)
        Assert.Equal({"0"}, run.Handheld("PRAGMA freelist_count"))
    End Sub

    ' The backup: Yedekle.bat copies the file to Yedek\, which is renamed after the seller and the day; Gonder.bat runs.
    <Fact>
    Public Sub TheTickedBackupRenamesTheCopyAndSendsIt()
        Dim now As DateTime = DateTime.Now
        Assert.True(File.Exists(Path.Combine(run.Folder, "C:\SBSNET\EVAS\Yedek\SS07T" & now.Day.ToString("00") & now.Month.ToString("00") & now.Year & ".sdf")))
        Assert.False(File.Exists(Path.Combine(run.Folder, "C:\SBSNET\EVAS\Yedek\PocketData.sdf")))
        Assert.True(File.Exists(Path.Combine(run.Folder, "gonderildi.txt")))
    End Sub

End Class

' The rules and error paths the steps rest on, each on its own small handheld file.
Public Class QuamezaTransferPathTests

    ' Without 'Sipariş Modülü' = 'Yeni' the orders go to SipHarDetBag and SipHar (SiparisYaz, SiparisDetayYaz).
    <Fact>
    Public Sub OrdersGoToTheOldModuleWhenTheParameterDoesNotNameTheNewOne()
        Dim company As String = Setup()
        Document(101, 501, "S", "C1", "Cari Bir", "Verilen", "ST1", 2, 10, "ST2", 3, 5)

        RunTransfer(gps:=False)

        Assert.Equal({Question, Done}, Messages.ToArray())
        Assert.Equal({"500|10|C1|V|G|43.75|501|01000000"}, Rows(ErpQuery(company, "SELECT IslemNo, CariNo, CariKodu, FisTuru, GC, Tutar, SiparisNumarasi, Departman FROM SipHarDetBag")))
        Assert.Equal({"500|ST1|2|20|1", "500|ST2|3|15|2"}, Rows(ErpQuery(company, "SELECT IslemNo, StokKodu, Miktar, Tutar, SiparisDetayNumarasi FROM SipHar ORDER BY StokKodu")))
        Assert.Empty(Rows(ErpQuery(company, "SELECT * FROM SIPARISHARDETBAG")))
        Assert.Empty(Rows(ErpQuery(company, "SELECT * FROM RutIslem")))
    End Sub

    ' An order or invoice whose second line cannot be written (its invoiced quantity and total are missing) is taken
    ' back whole, an order in either module: no header, no first line, no route operation and no account row stay.
    <Theory>
    <InlineData("Yeni", "S")>
    <InlineData("Eski", "S")>
    <InlineData("Yeni", "D")>
    Public Sub ADocumentWhoseLineFailsIsTakenBackWhole(modul As String, tur As String)
        Dim company As String = Setup()
        ErpExec(company, "INSERT INTO Parametre (Param, Deger) VALUES ('Sipariş Modülü', '" & modul & "')")
        Document(101, 501, tur, "C1", "Cari Bir", If(tur = "S", "Verilen", "Satış"), "ST1", 2, 10, "ST2", 3, 5)
        SdfExec(Sdf, "UPDATE TBLSTOKHAR SET FaturaMiktari = NULL, GenelTutar = NULL WHERE StokKodu = 'ST2'")

        RunTransfer(gps:=False)

        Assert.Contains("Başarısız", Messages(1))
        Assert.Equal(Done, Messages.Last())
        For Each table As String In {"SIPARISHARDETBAG", "SIPARISHAR", "SipHarDetBag", "SipHar", "RutIslem", "STOKHARDETBAG", "STOKHAR", "ACARI"}
            Assert.Empty(Rows(ErpQuery(company, "SELECT * FROM " & table)))
        Next
    End Sub

    ' An invoice of a customer that the ERP lacks is written under CariNo 0, not under the previous invoice's
    ' customer, and the code is shown.
    <Fact>
    Public Sub ARecordWhoseCustomerIsMissingIsWrittenUnderNoCustomerAndShown()
        Dim company As String = Setup()
        Document(103, 601, "D", "C1", "Cari Bir", "Satış", "ST1", 1, 10)
        Document(104, 602, "D", "C9", "Cari Dokuz", "Satış", "ST2", 1, 5)

        RunTransfer(gps:=False)

        Assert.Equal({Question, "Cari Kart bulunamadı, kayıt Cari No 0 ile yazılacak. Cari Kodu = C9", Done}, Messages.ToArray())
        Assert.Equal({"601|10", "602|0"}, Rows(ErpQuery(company, "SELECT FaturaNo, CariNo FROM STOKHARDETBAG ORDER BY FaturaNo")))
        Assert.Equal({"C1|10", "C9|0"}, Rows(ErpQuery(company, "SELECT MUSKOD, MUSNO FROM ACARI ORDER BY MUSKOD")))
    End Sub

    ' A handheld with nothing but its constants: every step passes over its empty table, nothing but the route's
    ' kilometres reaches the ERP and no number is taken.
    <Fact>
    Public Sub EmptyHandheldTablesWriteNothingAndTakeNoNumber()
        Dim company As String = Setup()

        RunTransfer(gps:=True)

        Assert.Equal({Question, Done}, Messages.ToArray())
        Assert.Equal({"500|20|7100"}, Rows(ErpQuery(company, "SELECT ISLEMNO, BORDRONO, PORTFOYNO FROM ADIGSABITLER")))
        For Each table As String In {"ACARI", "KASAHAR", "STOKHARDETBAG", "STOKHAR", "SipHarDetBag", "SIPARISHARDETBAG", "RutIslem", "CEK", "GELGIDHAR", "Ziyaret", "CariBarkodlari", "Adres", "Rut", "PPlaka"}
            Assert.Empty(Rows(ErpQuery(company, "SELECT * FROM " & table)))
        Next
        Assert.Equal(2, ErpQuery(company, "SELECT * FROM AMUSTERI").Rows.Count)
        Assert.Equal(1, ErpQuery(company, "SELECT * FROM AracKm").Rows.Count)
    End Sub

End Class
