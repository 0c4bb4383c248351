' QUAMEZA (001): the handheld's records in the tabs, the master/detail grids, Kapat, and the transfer without its ini.
Imports System.Configuration
Imports Xunit

Public Class QuamezaTests

    Private Const Handheld As String = "C:\SBSNET\PocketData.sdf"

    ' A handheld file as the terminal leaves it: records of every tab, some that the filters leave out.
    Private Shared Sub MakeHandheld()
        MakeSdf(Handheld, "005_ALVAVEX/src/PocketData.sql")
        SdfExec(Handheld, "INSERT INTO TBLSABITLER (VSaticiKodu, VSaticiAdi, VDepoKodu, VDepoAdi) VALUES ('01', 'SATICI', 'D1', 'MERKEZ')")
        SdfExec(Handheld, "INSERT INTO TBLCARIKARTLAR (CariKodu, CariAdi, PckCari) VALUES ('Y1', 'YENI CARI', 'E'), ('E1', 'ESKI CARI', 'H')")
        SdfExec(Handheld, "INSERT INTO TBLCARIISLEMLER (CariKodu, CariAdi, IslemTipi, Alacak, PocketIslemNo) VALUES ('E1', 'ESKI CARI', 'Tahsilat', 100, 5), ('E1', 'ESKI CARI', 'Tahsilat', 50, 6)")
        ' Headers: orders (S), invoices (D), one F, one with PocketIslemNo 0; each with its lines. Depot transfer 41.
        For Each h As Object() In {New Object() {11, "S"}, New Object() {12, "S"}, New Object() {21, "D"}, New Object() {22, "D"}, New Object() {31, "F"}, New Object() {0, "S"}}
            SdfExec(Handheld, "INSERT INTO TBLSTOKHARDETBAG (FisNo, HareketTuru, CariKodu, CariAdi, PocketIslemNo) VALUES (@p0, @p1, 'E1', 'ESKI CARI', @p0)", h(0), h(1))
        Next
        For Each l As Object() In {New Object() {11, "A"}, New Object() {11, "B"}, New Object() {12, "A"}, New Object() {21, "A"}, New Object() {22, "A"}, New Object() {22, "B"}, New Object() {31, "A"}, New Object() {41, "A"}}
            SdfExec(Handheld, "INSERT INTO TBLSTOKHAR (PocketIslemNo, StokKodu, Miktar, FaturaMiktari) VALUES (@p0, @p1, 1, 1)", l(0), "S" & l(0) & l(1))
        Next
        SdfExec(Handheld, "INSERT INTO TBLDEPOHARDETBAG (FisNo, CikisDepo, GirisDepo, PocketIslemNo) VALUES (41, 'D1', 'D2', 41), (40, 'D1', 'D2', 0)")
        SdfExec(Handheld, "INSERT INTO TBLBORDRO (BordroNo, CariKodu, EvrakTuru, PocketIslemNo) VALUES (1, 'E1', 'Çek', 51), (2, 'E1', 'Senet', 52)")
        SdfExec(Handheld, "INSERT INTO TBLCEKSENET (EvrakNo, CariKodu, PocketIslemNo) VALUES (1, 'E1', 51), (2, 'E1', 51), (3, 'E1', 52), (4, 'E1', 0)")
        SdfExec(Handheld, "INSERT INTO TBLGELIRGIDER (GGKodu, GGAdi, Borc, PocketIslemNo) VALUES ('G1', 'YAKIT', 20, 61), ('G1', 'YAKIT', 30, 0)")
        SdfExec(Handheld, "INSERT INTO TBLZIYARET (CariKodu, CariAdi, Aciklama, PocketIslemNo) VALUES ('E1', 'ESKI CARI', 'ZIYARET', 71), ('E1', 'ESKI CARI', 'ESKI', 0)")
        SdfExec(Handheld, "INSERT INTO TBLCARIBARKODLARI (CariKodu, Barkodu) VALUES ('E1', '869000')")
    End Sub

    ' Runs the program's window as its Main does (a new Form1, shown), then action on it. ALVAVEX's handheld setting,
    ' which the program reads from QUAMEZA.exe.config, is taken from that file: the test host does not read it.
    Private Shared Sub RunQuameza(action As Action(Of Form))
        Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(GetType(QUAMEZA.Form1).Assembly.Location)
        Dim section = CType(config.GetSectionGroup("applicationSettings").Sections("ALVAVEX.My.MySettings"), ClientSettingsSection)
        Dim settings = CType(GetType(ALVAVEX.PocketDataSet).Assembly.GetType("ALVAVEX.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        settings("PocketDataConnectionString1") = section.Settings.Get("PocketDataConnectionString1").Value.ValueXml.InnerText
        Try
            RunUi(Sub()
                      Dim form As New QUAMEZA.Form1()
                      form.Show()
                      action(form)
                  End Sub)
        Finally
            settings.Reload()
        End Try
    End Sub

    Private Shared Function Grid(form As Form, name As String) As DataGridView
        Return CType(form.Controls.Find(name, True)(0), DataGridView)
    End Function

    ' The values of one column in the rows a grid shows.
    Private Shared Function Shown(form As Form, gridName As String, column As String) As String()
        Dim source As BindingSource = CType(Grid(form, gridName).DataSource, BindingSource)
        Return source.Cast(Of DataRowView)().Select(Function(r) Convert.ToString(r(column))).ToArray()
    End Function

    ' Moves a header grid's selection to its second row, as a click on that row does.
    Private Shared Sub SelectSecondRow(form As Form, gridName As String)
        Dim headers As DataGridView = Grid(form, gridName)
        Dim page As Control = headers
        While Not TypeOf page Is TabPage
            page = page.Parent
        End While
        CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        Application.DoEvents()
        headers.CurrentCell = headers.Rows(1).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Load_ShowsEachTabAsItsFilterSays_HeadersMoveTheirLines_KapatAsksAndExits()
        NewWorkFolder()
        MakeHandheld()
        Dim open As Boolean
        RunQuameza(
            Sub(form)
                Application.DoEvents()
                Assert.Equal({"Y1"}, Shown(form, "DataGridView3", "CariKodu"))                 ' new customers: PckCari 'E'
                Assert.Equal(2, Shown(form, "DataGridView4", "CariKodu").Length)              ' customer transactions
                Assert.Equal({"11", "12"}, Shown(form, "DataGridView5", "PocketIslemNo"))       ' orders: 'S', PocketIslemNo <> 0
                Assert.Equal({"S11A", "S11B"}, Shown(form, "DataGridView6", "StokKodu"))        ' the first order's lines
                Assert.Equal({"21", "22"}, Shown(form, "DataGridView1", "PocketIslemNo"))       ' invoices: 'D' (stock lines exist)
                Assert.Equal({"51", "52"}, Shown(form, "DataGridView7", "PocketIslemNo"))       ' bordros
                Assert.Equal({"1", "2"}, Shown(form, "DataGridView8", "EvrakNo"))               ' the first bordro's notes
                Assert.Equal({"61"}, Shown(form, "DataGridView9", "PocketIslemNo"))             ' income/expense
                Assert.Equal({"71"}, Shown(form, "DataGridView10", "PocketIslemNo"))            ' visits
                Assert.Equal({"41"}, Shown(form, "DataGridView11", "PocketIslemNo"))            ' depot transfers
                Assert.Equal({"S41A"}, Shown(form, "DataGridView12", "StokKodu"))               ' the depot transfer's lines

                SelectSecondRow(form, "DataGridView5")
                Assert.Equal({"S12A"}, Shown(form, "DataGridView6", "StokKodu"))
                ' The invoice lines go to TBLSTOKHARBindingSource, the source of the depot lines grid.
                SelectSecondRow(form, "DataGridView1")
                Assert.Equal({"S22A", "S22B"}, Shown(form, "DataGridView12", "StokKodu"))

                Dim kapat As Button = CType(form.Controls.Find("Button3", True)(0), Button)
                DialogAnswer = DialogResult.No
                kapat.PerformClick()
                open = form.Visible
                DialogAnswer = DialogResult.Yes
                kapat.PerformClick()
            End Sub)
        Assert.True(open)
        Assert.Equal({"Çıkmak İstediğinize Emin Misiniz?", "Çıkmak İstediğinize Emin Misiniz?"}, Messages.ToArray())
    End Sub

    <Fact>
    Public Sub Transfer_WithoutSbsnetIni_SaysSoAndWritesNothingToTheErp()
        NewWorkFolder()
        MakeHandheld()
        Dim company As String = NewCompany()
        ' The other programs' ini, pointing at a live company: QUAMEZA reads only C:\SBSNET\Aktarim.ini.
        WriteIni("C:\EntegreSQL\Aktarim.ini", company)
        Dim before As String = ErpRowCounts(company)
        Assert.IsType(Of IO.FileNotFoundException)(Record.Exception(Sub() RunQuameza(
            Sub(form)
                CType(form.Controls.Find("chksil", True)(0), CheckBox).Checked = False
                CType(form.Controls.Find("Button2", True)(0), Button).PerformClick()
            End Sub)))
        Assert.Contains("Aktarim.ini dosyası okunamıyor. Dosyanın C:\SBSNET\Aktarim.ini yolunda olduğundan emin olunuz.", Messages)
        Assert.Equal(before, ErpRowCounts(company))
    End Sub

    ' The row count of every table of Ent_<company>, as one text.
    Private Shared Function ErpRowCounts(company As String) As String
        Dim tables As DataTable = ErpQuery(company, "SELECT name FROM sqlite_master WHERE type = 'table' ORDER BY name")
        Return String.Join(" ", tables.Rows.Cast(Of DataRow)().Select(
            Function(t) t(0) & "=" & ErpQuery(company, "SELECT COUNT(*) FROM """ & CStr(t(0)) & """").Rows(0)(0)))
    End Function

End Class
