' PRIRERO (002): Form1 runs the receive job on load: the terminal's text files into the local EntDepo.sdf, the counts
' and zero rows to ElTerminaliDepoSayim, each goods receipt as one STOKHARDETBAG waybill with its STOKHAR lines.
Imports System.IO
Imports Xunit

Public Class PrireroTests

    Private Const Sdf As String = "C:\EntegreSQL\Data\EntDepo.sdf"
    Private Const Belmevo As String = "C:\EntegreSQL\BELMEVO\"

    ' A work folder with Aktarim.ini, the ERP's counter, shift, customer and address rows, and the .sdf holding the
    ' depots and stock cards that TORRELOR sent to the terminal. Returns the company.
    Private Function Setup() As String
        NewWorkFolder()
        Dim company As String = NewCompany()
        WriteIni("C:\EntegreSQL\Aktarim.ini", company, "7", "DEPOCU")
        ErpExec(company, "INSERT INTO ADIGSABITLER (ISLEMNO) VALUES (100)")
        ErpExec(company, "INSERT INTO Parametre (Param, Deger) VALUES ('Vardiya No', '3')")
        ErpExec(company, "INSERT INTO DOVIZT (NoId, GunFiyati) VALUES (1, 1.5)")
        ErpExec(company, "INSERT INTO AMUSTERI (MUSNO, MUSKOD, MUSADI) VALUES (42, 'C1', 'Cari Bir')")
        ErpExec(company, "INSERT INTO Adres (AdresNo, CariAdi) VALUES (9, 'Cari Bir')")
        MakeSdf(Sdf, "002_PRIRERO/src/EntDepo.sql")
        SdfExec(Sdf, "INSERT INTO TBLDEPOLAR (GrupNoid, GrupAdi) VALUES (5, 'DEPO A'), (6, 'DEPO B')")
        SdfExec(Sdf, "INSERT INTO TBLSTOKKARTLARI (StokNo, StokKodu, StokAdi) VALUES (1, 'S1', 'Elma'), (2, 'S2', 'Armut'), (3, 'S3', 'Kiraz')")
        Return company
    End Function

    ' The terminal's text files: count slips and lines, receipt headers and lines (the flag file switches text mode on).
    Private Sub WriteTerminalFiles(countLines As String)
        File.WriteAllText(Belmevo & "AktarimText.txt", "")
        File.WriteAllText(Belmevo & "DepoFisleri.txt", "0,DEPO A," & vbLf & "1,DEPO B," & vbLf)
        File.WriteAllText(Belmevo & "FisDetay.txt", countLines)
        File.WriteAllText(Belmevo & "KabulFisleri.txt", "7,Cari Bir,C1,DEPO A,2023-12-25," & vbLf)
        File.WriteAllText(Belmevo & "KabulDetay.txt", "7,x,Elma,10,DEPO A,S1,AD," & vbLf & "7,x,Kiraz,4,DEPO A,S3,KG," & vbLf)
    End Sub

    Private Sub RunForm1()
        RunUi(Sub()
                  Dim form As New PRIRERO.Form1()
                  form.Show()
              End Sub)
    End Sub

    <Fact>
    Public Sub TextFilesArePostedAsCountsZeroRowsAndAWaybill()
        Dim company As String = Setup()
        WriteTerminalFiles("0,x,Elma,5,DEPO A,S1,AD," & vbLf & "1,x,Armut,3,DEPO B,S2,KG," & vbLf)

        RunForm1()

        Assert.Contains("Bilgi Alımı Tamamlandı", Messages)
        Assert.Equal(3, SdfQuery(Sdf, "SELECT * FROM TBLFISLER").Rows.Count)
        Assert.Equal(4, SdfQuery(Sdf, "SELECT * FROM TBLHAREKETLER").Rows.Count)

        ' Counted pairs with their quantities; every card and depot pair that no count line names gets a zero row, the
        ' received-only S3 / DEPO A too. All under the first ISLEMNO, with the ini's user.
        Dim counts As DataTable = ErpQuery(company, "SELECT StokKodu, Depo, Miktar, IslemNo, KulNo, KulAdi FROM ElTerminaliDepoSayim ORDER BY StokKodu, Depo")
        Assert.Equal({"S1|DEPO A|5", "S1|DEPO B|0", "S2|DEPO A|0", "S2|DEPO B|3", "S3|DEPO A|0", "S3|DEPO B|0"},
                     counts.Rows.Cast(Of DataRow)().Select(Function(r) r("StokKodu") & "|" & r("Depo") & "|" & CDbl(r("Miktar"))).ToArray())
        For Each row As DataRow In counts.Rows
            Assert.Equal(100, CInt(row("IslemNo")))
            Assert.Equal(7, CInt(row("KulNo")))
            Assert.Equal("DEPOCU", row("KulAdi"))
        Next

        ' The receipt: one purchase waybill under the next ISLEMNO, for the ERP's customer and address, and its lines.
        Dim header As DataTable = ErpQuery(company, "SELECT IslemNo, IslemTuru, CariNo, CariKodu, IrsNo, FisNo, Depo, FaturaAdresNo, VardiyaNo FROM STOKHARDETBAG")
        Assert.Equal(1, header.Rows.Count)
        Assert.Equal(101, CInt(header.Rows(0)("IslemNo")))
        Assert.Equal("Alış", header.Rows(0)("IslemTuru"))
        Assert.Equal(42, CInt(header.Rows(0)("CariNo")))
        Assert.Equal("C1", header.Rows(0)("CariKodu"))
        Assert.Equal(7, CInt(header.Rows(0)("IrsNo")))
        Assert.Equal(7, CInt(header.Rows(0)("FisNo")))
        Assert.Equal("DEPO A", header.Rows(0)("Depo"))
        Assert.Equal(9, CInt(header.Rows(0)("FaturaAdresNo")))
        Assert.Equal("3", header.Rows(0)("VardiyaNo").ToString())
        Dim lines As DataTable = ErpQuery(company, "SELECT IslemNo, StokKodu, Miktar, Birim, Depo, CariNo FROM STOKHAR ORDER BY StokKodu")
        Assert.Equal({"101|S1|10|AD|DEPO A|42", "101|S3|4|KG|DEPO A|42"},
                     lines.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("IslemNo")) & "|" & r("StokKodu") & "|" & CDbl(r("Miktar")) & "|" & r("Birim") & "|" & r("Depo") & "|" & CInt(r("CariNo"))).ToArray())
        Assert.Equal(102, CInt(ErpQuery(company, "SELECT ISLEMNO FROM ADIGSABITLER").Rows(0)(0)))
    End Sub

    ' A receipt after the first whose customer code and name the ERP lacks: customer and address 0, not the first's.
    <Fact>
    Public Sub AReceiptOfAnUnknownCustomerTakesNotThePreviousCustomerOrAddress()
        Dim company As String = Setup()
        WriteTerminalFiles("")
        File.AppendAllText(Belmevo & "KabulFisleri.txt", "8,Cari Yok,C9,DEPO A,2023-12-26," & vbLf)
        File.AppendAllText(Belmevo & "KabulDetay.txt", "8,x,Elma,1,DEPO A,S1,AD," & vbLf)

        RunForm1()

        Assert.Equal({"7|42|9|9", "8|0|0|0"}, ErpQuery(company, "SELECT IrsNo, CariNo, FaturaAdresNo, SevkAdresNo FROM STOKHARDETBAG ORDER BY IrsNo").Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToArray())
        Assert.Equal({"42", "42", "0"}, ErpQuery(company, "SELECT CariNo FROM STOKHAR ORDER BY IslemNo, StokKodu").Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub WithoutTheFlagFileTheSdfSlipsArePostedAndNoTextIsRead()
        Dim company As String = Setup()
        SdfExec(Sdf, "INSERT INTO TBLFISLER (FisNo, Tarih, Turu, CariKodu, CariAdi, DepoAdi) VALUES (0, '2024-01-02 10:00:00', 'Sayim', '', '', 'DEPO A'), (8, '2024-01-03 00:00:00', 'MalKabul', 'C1', 'Cari Bir', 'DEPO B')")
        SdfExec(Sdf, "INSERT INTO TBLHAREKETLER (FisNo, StokKodu, StokAdi, Miktar, Birim, Turu, Depo) VALUES (0, 'S2', 'Armut', 6, 'AD', 'Sayim', 'DEPO A'), (8, 'S1', 'Elma', 2, 'KG', 'MalKabul', 'DEPO B')")

        RunForm1()

        Assert.Contains("Bilgi Alımı Tamamlandı", Messages)
        Assert.Equal(6, CDbl(ErpQuery(company, "SELECT Miktar FROM ElTerminaliDepoSayim WHERE StokKodu = 'S2' AND Depo = 'DEPO A'").Rows(0)(0)))
        Assert.Equal(8, CInt(ErpQuery(company, "SELECT IrsNo FROM STOKHARDETBAG").Rows(0)(0)))
        Assert.Equal("DEPO B", ErpQuery(company, "SELECT Depo FROM STOKHAR WHERE StokKodu = 'S1'").Rows(0)(0))
        Assert.Equal(2, SdfQuery(Sdf, "SELECT * FROM TBLFISLER").Rows.Count)
    End Sub

    <Fact>
    Public Sub ACountLineWhoseSlipIsMissingStopsTheJobBeforeTheWaybills()
        Dim company As String = Setup()
        WriteTerminalFiles("0,x,Elma,5,DEPO A,S1,AD," & vbLf & "4,x,Armut,3,DEPO B,S2,KG," & vbLf)

        Assert.Throws(Of NullReferenceException)(Sub() RunForm1())

        Assert.DoesNotContain("Bilgi Alımı Tamamlandı", Messages)
        Assert.Equal(0, ErpQuery(company, "SELECT * FROM STOKHARDETBAG").Rows.Count)
        Assert.Equal(0, ErpQuery(company, "SELECT * FROM ElTerminaliDepoSayim WHERE StokKodu = 'S2'").Rows.Count)
    End Sub

End Class
