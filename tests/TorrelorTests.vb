' TORRELOR (004): Step2 reads the ini and lists the ERP's filters and depots; its "İleri" shows Step1, whose Load sends
' customers, the filtered stock cards, the pending loading orders and the chosen depots to the local EntDepo.sdf (and
' the text files in text mode), makes one count slip per depot, marks the ERP's loading rows 'C' and runs DepoAktar.bat.
Imports System.IO
Imports System.Reflection
Imports Xunit

Public Class TorrelorTests

    ''' <summary>
    ''' MakeSdf and SdfQuery both resolve this same literal path with Path.GetFullPath against the
    ''' current work folder, so every test gets its own EntDepo.sdf.
    ''' </summary>
    Private Const Sdf As String = "C:\EntegreSQL\Data\EntDepo.sdf"
    ''' <summary>
    ''' The trailing backslash lets the text file names be joined by plain concatenation, as in
    ''' Belmevo &amp; "CariKartlar.txt".
    ''' </summary>
    Private Const Belmevo As String = "C:\EntegreSQL\Belmevo\"

    ' Cards K1-K4 are active and each filter picks a different pair of them; K5 is passive.
    Private Function Setup() As String
        ' NewWorkFolder must run first: it sets the current directory that the ini, sdf and script
        ' paths below resolve against, and it clears Messages.
        NewWorkFolder()
        Dim company As String = NewCompany()
        WriteIni("C:\EntegreSQL\Aktarim.ini", company)
        ' Step2's lists are filled by Turu: the G rows feed cmbgrup, the U rows feed cmburetici
        ' and the D rows become the depots in chkdepolar.
        ErpExec(company, "INSERT INTO GRUP (NoId, GrupAdi, Turu) VALUES (1, 'GIDA', 'G'), (2, 'TEMIZLIK', 'G'), (3, 'U1', 'U'), (4, 'U2', 'U'), (5, 'DEPO A', 'D'), (6, 'DEPO B', 'D'), (7, 'DEPO C', 'D')")
        ' GIDA picks K1 and K2, U1 picks K1 and K3, OzelKod1 X picks K1 and K4, and OzelKod2 Y
        ' picks K2 and K3; K5 matches several filters but is never sent because AktifPasif is 'P'.
        ErpExec(company, "INSERT INTO STOKKARTI (StokNo, Kodu, StokAdi, GrupAdi, UreticiFirmaKodu, OzelKod1, OzelKod2, Barkodu, AnaBirim, AktifPasif) VALUES " &
                "(1, 'K1', 'Kart Bir', 'GIDA', 'U1', 'X', 'N', '8690001', 'AD', 'A'), (2, 'K2', 'Kart Iki', 'GIDA', 'U2', 'W', 'Y', '', 'KG', 'A'), " &
                "(3, 'K3', 'Kart Uc', 'TEMIZLIK', 'U1', 'W', 'Y', '8690003', 'AD', 'A'), (4, 'K4', 'Kart Dort', 'TEMIZLIK', 'U2', 'X', 'N', '', 'AD', 'A'), " &
                "(5, 'K5', 'Kart Bes', 'GIDA', 'U1', 'X', 'Y', '8690005', 'AD', 'P')")
        ErpExec(company, "INSERT INTO AMUSTERI (MUSNO, MUSKOD, MUSADI) VALUES (42, 'C1', 'Cari Bir'), (43, 'C2', 'Cari Iki')")
        ' Orders 55 and 56 are pending (Durumu '1') with KalanMiktar 12, 4 and 7. Order 50 is
        ' already 'C' and is expected to stay out of the sdf.
        ErpExec(company, "INSERT INTO ElTerminaliYukleme (IslemNo, IslemTarihi, StokKodu, StokAdi, AnaBirim, AnaBirimMiktar, YuklenenMiktar, KalanMiktar, Depo, Durumu) VALUES " &
                "(55, '2024-01-02 00:00:00', 'K1', 'Kart Bir', 'AD', 1, 0, 12, 'DEPO A', '1'), (55, '2024-01-02 00:00:00', 'K3', 'Kart Uc', 'AD', 1, 0, 4, 'DEPO A', '1'), " &
                "(56, '2024-01-03 00:00:00', 'K2', 'Kart Iki', 'KG', 1, 0, 7, 'DEPO B', '1'), (50, '2023-12-01 00:00:00', 'K4', 'Kart Dort', 'AD', 1, 3, 0, 'DEPO A', 'C')")
        ' MakeSdf deletes any earlier file and applies the schema, so every table starts empty.
        MakeSdf(Sdf, "002_PRIRERO/src/EntDepo.sql")
        ' Mono's Shell wants the batch file under its literal name and runs it by the slash path: both are laid out.
        InstallScript("stubs/terminal/DepoAktar.bat", "C:\EntegreSQL\Belmevo\DepoAktar.bat")
        InstallScript("stubs/terminal/DepoAktar.bat", "C:/EntegreSQL/Belmevo/DepoAktar.bat")
        Return company
    End Function

    ' The program starts with the default instance of Step2 (My.Forms), the one that Step1 reads the filters from.
    Private Function DefaultStep2() As Form
        ' Forms is non-public, so the test reaches it through reflection on the program's
        ' assembly.
        Dim project As Type = GetType(TORRELOR.Step2).Assembly.GetType("TORRELOR.My.MyProject")
        Dim forms As Object = project.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty("Step2").GetValue(forms), Form)
    End Function

    Private Function Find(Of T As Control)(form As Form, name As String) As T
        ' Single throws when the name matches no control or more than one, so a renamed control
        ' fails the test at once.
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ' Shows Step2 as the program does, lets choose set the filters, ticks the depots and clicks "İleri".
    Private Sub Send(choose As Action(Of Form), ParamArray depots As String())
        ' RunUi keeps the message loop going after the click until no visible form is left. It
        ' rethrows exceptions raised in event handlers, which is how the failing-send test sees
        ' its ArgumentException.
        RunUi(Sub()
                  Dim step2 As Form = DefaultStep2()
                  step2.Show()
                  choose(step2)
                  Dim list As CheckedListBox = Find(Of CheckedListBox)(step2, "chkdepolar")
                  For Each depot As String In depots
                      ' A depot name not in the list gives IndexOf -1, and SetItemChecked then
                      ' throws.
                      list.SetItemChecked(list.Items.IndexOf(depot), True)
                  Next
                  Find(Of Button)(step2, "btnileri").PerformClick()
              End Sub)
    End Sub

    Private Sub Filter(form As Form, check As String, combo As String, value As String)
        Find(Of CheckBox)(form, check).Checked = True
        Dim box As ComboBox = Find(Of ComboBox)(form, combo)
        ' FindStringExact returns -1 for a value not in the list, which clears the selection
        ' instead of failing.
        box.SelectedIndex = box.FindStringExact(value)
    End Sub

    Private Function Column(table As DataTable, name As String) As String()
        ' ToString turns DBNull into an empty string, so null cells compare as "".
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) r(name).ToString()).ToArray()
    End Function

    <Fact>
    Public Sub SendFillsTheSdfAndTheTextFilesAndMarksTheLoadingRows()
        Dim company As String = Setup()
        ' The test expects AktarimText.txt to switch on text mode. KabulDetay.txt starts with a
        ' line so the empty-file check below shows the file was rewritten.
        File.WriteAllText(Belmevo & "AktarimText.txt", "")
        File.WriteAllText(Belmevo & "KabulDetay.txt", "old line" & vbLf)

        ' Only the GIDA group is filtered, and depots A and C are ticked while B is not.
        Send(Sub(f)
                 ' Step2's Load listed the ERP's stock groups and depots.
                 Assert.Equal({"GIDA", "TEMIZLIK"}, Find(Of ComboBox)(f, "cmbgrup").Items.Cast(Of Object)().Select(Function(i) Find(Of ComboBox)(f, "cmbgrup").GetItemText(i)).ToArray())
                 Assert.Equal({"DEPO A", "DEPO B", "DEPO C"}, Find(Of CheckedListBox)(f, "chkdepolar").Items.Cast(Of Object)().Select(Function(i) i.ToString()).ToArray())
                 Filter(f, "chkgrup", "cmbgrup", "GIDA")
             End Sub, "DEPO A", "DEPO C")

        Assert.Contains("Aktarım Başarıyla Tamamlandı", Messages)
        Assert.Equal({"K1", "K2"}, Column(SdfQuery(Sdf, "SELECT StokKodu FROM TBLSTOKKARTLARI ORDER BY StokKodu"), "StokKodu"))
        Assert.Equal({"42|C1|Cari Bir", "43|C2|Cari Iki"}, SdfQuery(Sdf, "SELECT CariNo, CariKodu, CariAdi FROM TBLCARIKARTLAR ORDER BY CariNo").Rows.Cast(Of DataRow)().Select(Function(r) r(0) & "|" & r(1) & "|" & r(2)).ToArray())
        ' Order 56 is for DEPO B, which was not ticked, yet it is still sent. Order 50, already
        ' 'C', is not sent.
        Assert.Equal({"55|DEPO A|Beklemede", "56|DEPO B|Beklemede"}, SdfQuery(Sdf, "SELECT IslemNo, YuklenecekDepo, Durumu FROM TBLDEPOHARDETBAG ORDER BY IslemNo").Rows.Cast(Of DataRow)().Select(Function(r) r(0) & "|" & r(1) & "|" & r(2)).ToArray())
        ' CDbl makes the number format the same whatever type SQLite returns, so 12 prints as
        ' "12".
        Assert.Equal({"K1|12|C", "K2|7|C", "K3|4|C"}, SdfQuery(Sdf, "SELECT StokKodu, KalanMiktar, Durumu FROM TBLDEPOHAR ORDER BY StokKodu").Rows.Cast(Of DataRow)().Select(Function(r) r(0) & "|" & CDbl(r(1)) & "|" & r(2)).ToArray())
        Assert.Equal({"5|DEPO A", "7|DEPO C"}, SdfQuery(Sdf, "SELECT GrupNoid, GrupAdi FROM TBLDEPOLAR ORDER BY GrupNoid").Rows.Cast(Of DataRow)().Select(Function(r) r(0) & "|" & r(1)).ToArray())
        ' One count slip is made per ticked depot, numbered from 0 in the order shown.
        Assert.Equal({"0|Sayim|DEPO A", "1|Sayim|DEPO C"}, SdfQuery(Sdf, "SELECT FisNo, Turu, DepoAdi FROM TBLFISLER ORDER BY FisNo").Rows.Cast(Of DataRow)().Select(Function(r) r(0) & "|" & r(1) & "|" & r(2)).ToArray())
        Assert.Empty(SdfQuery(Sdf, "SELECT * FROM TBLHAREKETLER").Rows)
        ' All four ERP loading rows are now 'C', including order 50, which already was.
        Assert.Equal({"C", "C", "C", "C"}, Column(ErpQuery(company, "SELECT Durumu FROM ElTerminaliYukleme"), "Durumu"))

        Assert.Equal({"C1,Cari Bir,", "C2,Cari Iki,"}, File.ReadAllLines(Belmevo & "CariKartlar.txt"))
        ' K2, whose Barkodu is empty, gets no line in StokKartlari.txt, although K2 is in the sdf.
        Assert.Equal({"8690001,Kart Bir,K1,AD,"}, File.ReadAllLines(Belmevo & "StokKartlari.txt"))
        Assert.Equal({"0,DEPO A,", "1,DEPO C,"}, File.ReadAllLines(Belmevo & "DepoFisleri.txt"))
        For Each name As String In {"FisDetay.txt", "KabulFisleri.txt", "KabulDetay.txt"}
            Assert.Equal("", File.ReadAllText(Belmevo & name))
        Next
    End Sub

    <Theory>
    <InlineData("", "", "", "K1 K2 K3 K4")>
    <InlineData("chkgrup", "cmbgrup", "GIDA", "K1 K2")>
    <InlineData("chkuretici", "cmburetici", "U1", "K1 K3")>
    <InlineData("chkok1", "cmbstok1", "X", "K1 K4")>
    <InlineData("chkok2", "cmbstok2", "Y", "K2 K3")>
    Public Sub EachCheckedFilterNarrowsTheActiveCards(check As String, combo As String, value As String, cards As String)
        Setup()

        ' An empty check means no filter is set, so all four active cards are expected.
        Send(Sub(f) If check <> "" Then Filter(f, check, combo, value))

        Assert.Equal(cards.Split(" "c), Column(SdfQuery(Sdf, "SELECT StokKodu FROM TBLSTOKKARTLARI ORDER BY StokKodu"), "StokKodu"))
        ' Without AktarimText.txt, no stock text file is written.
        Assert.False(File.Exists(Belmevo & "StokKartlari.txt"))
    End Sub

    <Fact>
    Public Sub TwoCheckedFiltersAreJoinedWithAnd()
        Setup()

        Send(Sub(f)
                 Filter(f, "chkuretici", "cmburetici", "U1")
                 Filter(f, "chkok2", "cmbstok2", "Y")
             End Sub)

        ' The U1 cards (K1, K3) and the Y cards (K2, K3) have only K3 in common.
        Assert.Equal({"K3"}, Column(SdfQuery(Sdf, "SELECT StokKodu FROM TBLSTOKKARTLARI"), "StokKodu"))
    End Sub

    <Fact>
    Public Sub ACardTooLongForTheSdfStopsTheSendBeforeTheLoadingRowsAreMarked()
        Dim company As String = Setup()
        ' K2 is picked by the GIDA filter below, so its longer OzelKod1 is reached during the
        ' send.
        ErpExec(company, "UPDATE STOKKARTI SET OzelKod1 = 'UZUN1' WHERE Kodu = 'K2'")

        Assert.Throws(Of ArgumentException)(Sub() Send(Sub(f) Filter(f, "chkgrup", "cmbgrup", "GIDA"), "DEPO A"))

        Assert.DoesNotContain("Aktarım Başarıyla Tamamlandı", Messages)
        ' Ordered by IslemNo DESC the rows are 56, 55, 55 and 50. The pending rows still read '1',
        ' so none were marked.
        Assert.Equal({"1", "1", "1", "C"}, Column(ErpQuery(company, "SELECT Durumu FROM ElTerminaliYukleme ORDER BY IslemNo DESC, StokKodu"), "Durumu"))
        ' The sdf keeps no card rows, not even K1, which sorts before K2.
        Assert.Empty(SdfQuery(Sdf, "SELECT * FROM TBLSTOKKARTLARI").Rows)
    End Sub

End Class
