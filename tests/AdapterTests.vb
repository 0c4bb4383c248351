' The rules that 005's table adapters and TableAdapterManager add and that ALVAVEX's transfer rests on, run through
' the real adapters on a PocketData.sdf made from the schema at the path their connection string names.
Imports Xunit
Imports ALVAVEX
Imports ALVAVEX.PocketDataSetTableAdapters

Public Class AdapterTests

    Private Const Sdf As String = "C:\EntegreSQL\Data\PocketData.sdf"

    Private Shared Sub NewSdf()
        NewWorkFolder()
        MakeSdf(Sdf, "005_ALVAVEX/src/PocketData.sql")
    End Sub

    ' "Depodaki stokları gönder": after the save, the cards left with no stock are deleted; cards with a positive or a
    ' negative level stay.
    <Fact>
    Public Sub SifirSil_DeletesOnlyTheZeroStockCards()
        NewSdf()
        For Each card As Object() In {New Object() {"S0", 0.0}, New Object() {"S5", 5.0}, New Object() {"SNEG", -2.0},
                                      New Object() {"SKESIR", 0.25}, New Object() {"S00", 0.0}}
            SdfExec(Sdf, "INSERT INTO TBLSTOKKARTLARI (StokKodu, StokAdedi) VALUES (@p0, @p1)", card)
        Next

        Dim deleted As Integer = New TBLSTOKKARTLARITableAdapter().SifirSil()

        Assert.Equal(2, deleted)
        Dim left As DataTable = SdfQuery(Sdf, "SELECT StokKodu FROM TBLSTOKKARTLARI ORDER BY StokKodu")
        Assert.Equal({"S5", "SKESIR", "SNEG"}, left.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    Private Shared Function Manager() As TableAdapterManager
        ' As Step5 sets it up: the adapters of the 19 tables it writes, the others Nothing.
        Return New TableAdapterManager With {
            .BackupDataSetBeforeUpdate = False,
            .TBLCARICLUBKARTTableAdapter = New TBLCARICLUBKARTTableAdapter(),
            .TBLCARIISLEMLERTableAdapter = New TBLCARIISLEMLERTableAdapter(),
            .TBLCARIKARTLARTableAdapter = New TBLCARIKARTLARTableAdapter(),
            .TBLCEKSENETTableAdapter = New TBLCEKSENETTableAdapter(),
            .TBLFIYATGRUPTableAdapter = New TBLFIYATGRUPTableAdapter(),
            .TBLGELIRGIDERTANIMTableAdapter = New TBLGELIRGIDERTANIMTableAdapter(),
            .TBLGRUPTableAdapter = New TBLGRUPTableAdapter(),
            .TBLISTASYONLARTableAdapter = New TBLISTASYONLARTableAdapter(),
            .TBLKAMPANYATableAdapter = New TBLKAMPANYATableAdapter(),
            .TBLKASATableAdapter = New TBLKASATableAdapter(),
            .TBLKULLANICILARTableAdapter = New TBLKULLANICILARTableAdapter(),
            .TBLSABITLERTableAdapter = New TBLSABITLERTableAdapter(),
            .TBLSONSATISFIYATTableAdapter = New TBLSONSATISFIYATTableAdapter(),
            .TBLSTOKHARTableAdapter = New TBLSTOKHARTableAdapter(),
            .TBLSTOKKARTLARITableAdapter = New TBLSTOKKARTLARITableAdapter(),
            .TBLYAZICIALTTASARIMTableAdapter = New TBLYAZICIALTTASARIMTableAdapter(),
            .TBLYAZICIDETAYTASARIMTableAdapter = New TBLYAZICIDETAYTASARIMTableAdapter(),
            .TBLYAZICIUSTTASARIMTableAdapter = New TBLYAZICIUSTTASARIMTableAdapter(),
            .TBLYETKILERTableAdapter = New TBLYETKILERTableAdapter(),
            .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
    End Function

    Private Shared Function FilledDataSet() As PocketDataSet
        Dim ds As New PocketDataSet()
        Dim cari As DataRow = ds.TBLCARIKARTLAR.NewRow()
        cari("CariNo") = 7 : cari("CariKodu") = "C7" : cari("CariAdi") = "YEDİ" : cari("Bakiye") = 12.5 : cari("RutIci") = "E"
        ds.TBLCARIKARTLAR.Rows.Add(cari)
        For Each kod As String In {"G1", "G2"}
            Dim grup As DataRow = ds.TBLGRUP.NewRow()
            grup("GrupKodu") = kod : grup("GrupAdi") = "Grup " & kod : grup("Turu") = "T"
            ds.TBLGRUP.Rows.Add(grup)
        Next
        Dim stok As DataRow = ds.TBLSTOKKARTLARI.NewRow()
        stok("StokKodu") = "S1" : stok("F1Fiyat") = 3.75 : stok("AlisKdv") = CShort(18) : stok("StokAdedi") = 4.0
        ds.TBLSTOKKARTLARI.Rows.Add(stok)
        Dim yetki As DataRow = ds.TBLYETKILER.NewRow()
        yetki("FiyatDegistir") = "E" : yetki("ServerTarih") = New Date(2026, 12, 14)
        ds.TBLYETKILER.Rows.Add(yetki)
        Return ds
    End Function

    Private Shared Function Count(table As String) As Long
        Return CLng(SdfQuery(Sdf, "SELECT COUNT(*) FROM " & table).Rows(0)(0))
    End Function

    ' Step5's save: the added rows of the 19 tables it writes reach the file (values checked in four; one empty row in
    ' each other table, so every adapter's insert meets the schema); the dataset is then unchanged and a second
    ' UpdateAll does nothing.
    <Fact>
    Public Sub UpdateAll_WritesTheAddedRowsOfAllTables()
        NewSdf()
        Dim ds As PocketDataSet = FilledDataSet()
        Dim others As String() = {"TBLCARICLUBKART", "TBLCARIISLEMLER", "TBLCEKSENET", "TBLFIYATGRUP", "TBLGELIRGIDERTANIM",
            "TBLISTASYONLAR", "TBLKAMPANYA", "TBLKASA", "TBLKULLANICILAR", "TBLSABITLER", "TBLSONSATISFIYAT", "TBLSTOKHAR",
            "TBLYAZICIALTTASARIM", "TBLYAZICIDETAYTASARIM", "TBLYAZICIUSTTASARIM"}
        For Each name As String In others
            ds.Tables(name).Rows.Add(ds.Tables(name).NewRow())
        Next
        Dim mgr As TableAdapterManager = Manager()

        Assert.Equal(5 + others.Length, mgr.UpdateAll(ds))

        Assert.False(ds.HasChanges())
        Dim cari As DataRow = SdfQuery(Sdf, "SELECT CariNo, CariKodu, CariAdi, Bakiye, RutIci FROM TBLCARIKARTLAR").Rows(0)
        Assert.Equal({"7", "C7", "YEDİ", "12.5", "E"}, cari.ItemArray.Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)).ToArray())
        Assert.Equal(2L, Count("TBLGRUP"))
        Dim stok As DataRow = SdfQuery(Sdf, "SELECT StokKodu, F1Fiyat, AlisKdv FROM TBLSTOKKARTLARI").Rows(0)
        Assert.Equal("S1", stok(0)) : Assert.Equal(3.75, CDbl(stok(1))) : Assert.Equal(18L, CLng(stok(2)))
        Assert.Equal(1L, Count("TBLYETKILER"))
        Assert.All(others, Sub(name) Assert.Equal(1L, Count(name)))
        Assert.Equal(0, mgr.UpdateAll(ds))
    End Sub

    ' One insert failing (here the last table the manager writes) undoes the tables written before it; the rows stay
    ' added in the dataset, so a later UpdateAll saves them all.
    <Fact>
    Public Sub UpdateAll_RollsBackEveryTableWhenOneInsertFails()
        NewSdf()
        SdfExec(Sdf, "ALTER TABLE TBLYETKILER RENAME TO TBLYETKILER_YOK")
        Dim ds As PocketDataSet = FilledDataSet()
        Dim mgr As TableAdapterManager = Manager()

        Assert.ThrowsAny(Of Exception)(Sub() mgr.UpdateAll(ds))

        Assert.Equal(0L, Count("TBLCARIKARTLAR"))
        Assert.Equal(0L, Count("TBLGRUP"))
        Assert.Equal(0L, Count("TBLSTOKKARTLARI"))
        Assert.Equal(5, ds.GetChanges(DataRowState.Added).Tables.Cast(Of DataTable)().Sum(Function(t) t.Rows.Count))

        SdfExec(Sdf, "ALTER TABLE TBLYETKILER_YOK RENAME TO TBLYETKILER")
        Assert.Equal(5, mgr.UpdateAll(ds))
        Assert.Equal(1L, Count("TBLCARIKARTLAR"))
        Assert.Equal(2L, Count("TBLGRUP"))
    End Sub
End Class
