' Clears the previous run's export files, reloads the local typed tables, and then copies customer
' cards, stock cards, pending depot operations and depots from the company's SQL Server database
' into those tables, writing comma-separated text lines along the way. Every reader builds a query
' in the shared sorgu field, fills a throwaway DataSet through a SqlDataAdapter, and adds one row
' per result through a BindingSource. The connection details come from Step2's text boxes and
' My.Settings. After the readers, the server rows that were copied are marked, every local table
' is saved through its adapter, a batch file runs, and the application exits. DepoHarDetBagOku and
' DepoHareketleriOku must both run before AktarilanlariIsaretle, since the marking step is what
' removes those rows from their Durumu='1' selection.
Imports System.IO
Imports System.IO.File
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class Step1
    ''' <summary>
    ''' Holds the SQL text for the reader currently running; each reader overwrites it before use,
    ''' so no value carries from one reader to the next.
    ''' </summary>
    Dim sorgu As String
    ''' <summary>
    ''' Public so other code can set it before the form loads; when False, Load only cleans up,
    ''' refills the tables and hands over to Step2, with no transfer.
    ''' </summary>
    Public Aktar As Boolean = True
    ''' <summary>
    ''' Used only by StokKartlariOku to count WHERE conditions: 0 means no WHERE yet, 1 means WHERE
    ''' written but no condition, 2 or more means the next condition needs AND.
    ''' </summary>
    Dim deger As Integer
    ''' <summary>
    ''' Runs the whole transfer in one pass from the form's Load event: cleanup, fill, read, mark,
    ''' save, run the batch file, exit.
    ''' </summary>
    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Old files are deleted because the readers open them with File.AppendText, which would
        ' otherwise add this run's lines after the last run's lines.
        If Exists("C:\EntegreSQL\Belmevo\CariKartlar.txt") Then Delete("C:\EntegreSQL\Belmevo\CariKartlar.txt")
        If Exists("C:\EntegreSQL\Belmevo\StokKartlari.txt") Then Delete("C:\EntegreSQL\Belmevo\StokKartlari.txt")
        If Exists("C:\EntegreSQL\Belmevo\DepoFisleri.txt") Then Delete("C:\EntegreSQL\Belmevo\DepoFisleri.txt")
        If Exists("C:\EntegreSQL\Belmevo\FisDetay.txt") Then Delete("C:\EntegreSQL\Belmevo\FisDetay.txt")

        ''Eski Sayfa Sayfa Txt ler Temizleniyor
        If Exists("C:\EntegreSQL\Belmevo\KabulFisleri.txt") Then Delete("C:\EntegreSQL\Belmevo\KabulFisleri.txt")
        If Exists("C:\EntegreSQL\Belmevo\KabulDetay.txt") Then Delete("C:\EntegreSQL\Belmevo\KabulDetay.txt")

        ' Only these three files are recreated empty; CariKartlar, StokKartlari and DepoFisleri
        ' come into being only when a reader first appends to them, so they are absent after a run
        ' with no rows or without the AktarimText.txt marker.
        CreateText("C:\EntegreSQL\Belmevo\FisDetay.txt").Close()
        CreateText("C:\EntegreSQL\Belmevo\KabulFisleri.txt").Close()
        CreateText("C:\EntegreSQL\Belmevo\KabulDetay.txt").Close()


        ' TabloBosalt is called on every local table adapter before any Fill.
        Me.TBLDEPOHARDETBAGTableAdapter.TabloBosalt()
        Me.TBLDEPOHARTableAdapter.TabloBosalt()
        Me.TBLSTOKKARTLARITableAdapter.TabloBosalt()
        Me.TBLCARIKARTLARTableAdapter.TabloBosalt()
        Me.TBLFISLERTableAdapter.TabloBosalt()
        Me.TBLDEPOLARTableAdapter.TabloBosalt()
        Me.TBLHAREKETLERTableAdapter.TabloBosalt()

        ' Fill loads each typed table, so the rows the readers add later sit beside whatever the
        ' tables hold at this point, and Update saves only the rows whose state has changed.
        Me.TBLCARIKARTLARTableAdapter.Fill(Me.EntDepoDataSet.TBLCARIKARTLAR)
        Me.TBLDEPOHARDETBAGTableAdapter.Fill(Me.EntDepoDataSet.TBLDEPOHARDETBAG)
        Me.TBLDEPOHARTableAdapter.Fill(Me.EntDepoDataSet.TBLDEPOHAR)
        Me.TBLSTOKKARTLARITableAdapter.Fill(Me.EntDepoDataSet.TBLSTOKKARTLARI)
        Me.TBLFISLERTableAdapter.Fill(Me.EntDepoDataSet.TBLFISLER)
        Me.TBLHAREKETLERTableAdapter.Fill(Me.EntDepoDataSet.TBLHAREKETLER)
        Me.TBLDEPOLARTableAdapter.Fill(Me.EntDepoDataSet.TBLDEPOLAR)

        ' Step2 is shown before the readers start, and every reader takes its server, company and
        ' filter values from Step2's controls.
        Step2.Show()
        Me.Hide()

        ' The step order sets the drgenel progress values 1, 3, 4, 5 and 5, and StokKartlariOku
        ' leaves drgenel where CariKartlarOku set it.
        If Aktar = True Then
            CariKartlarOku()
            StokKartlariOku()
            DepoHarDetBagOku()
            DepoHareketleriOku()
            DepolarOku()
            FisOlustur()
            ' Must run after DepoHarDetBagOku and DepoHareketleriOku. Those two select the rows
            ' with Durumu='1', and this call changes the rows of the operations read to 'C'.
            AktarilanlariIsaretle()

            ' The two depot-operation tables are saved first, then the card, depot, slip and
            ' movement tables; each Update writes the rows added by the readers back through its
            ' adapter.
            Me.TBLDEPOHARDETBAGTableAdapter.Update(Me.EntDepoDataSet.TBLDEPOHARDETBAG)
            Me.TBLDEPOHARTableAdapter.Update(Me.EntDepoDataSet.TBLDEPOHAR)

            Me.TBLCARIKARTLARTableAdapter.Update(Me.EntDepoDataSet.TBLCARIKARTLAR)
            Me.TBLSTOKKARTLARITableAdapter.Update(Me.EntDepoDataSet.TBLSTOKKARTLARI)
            Me.TBLDEPOLARTableAdapter.Update(Me.EntDepoDataSet.TBLDEPOLAR)
            Me.TBLFISLERTableAdapter.Update(Me.EntDepoDataSet.TBLFISLER)
            Me.TBLHAREKETLERTableAdapter.Update(Me.EntDepoDataSet.TBLHAREKETLER)
            ' AcceptChanges runs only after every Update, so all rows are marked unchanged and a
            ' later Update call would send nothing again.
            Me.EntDepoDataSet.AcceptChanges()

            ' With Wait set to True, Shell blocks until the batch file exits, so the success
            ' message and the exit come only after it has finished with the files and tables
            ' written above.
            Shell("C:\EntegreSQL\Belmevo\DepoAktar.bat", AppWinStyle.NormalNoFocus, True)

            MsgBox("Aktarım Başarıyla Tamamlandı")
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation first; only a Yes answer ends the application, and No leaves the form
    ''' as it was.
    ''' </summary>
    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        Dim cevap As MsgBoxResult
        cevap = MsgBox("Aktarım İşlemini İptal Etmek İstediğinize Emin Misiniz?", MsgBoxStyle.YesNo)
        If cevap = MsgBoxResult.Yes Then
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Adds one header row per distinct pair of depot and operation number among the server rows
    ''' still at Durumu='1', each with today's date and the status "Beklemede".
    ''' </summary>
    Private Sub DepoHarDetBagOku()
        lbladim.Text = "Depo Aktarılıyor..."
        drgenel.Value = 3
        ' Grouping by both columns gives one result per pair. For example, three rows for IslemNo
        ' 5 in depot A and one for IslemNo 5 in depot B give two header rows, and the same IslemNo
        ' appears twice.
        sorgu = "select IslemNo,Depo from ElTerminaliYukleme where Durumu='1' Group by Depo,IslemNo "


        Dim myConnection As New SqlConnection
        ' The connection is never opened here; SqlDataAdapter.Fill opens a closed connection
        ' itself and closes it again afterwards.
        myConnection.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step2.txtsunucu.Text, "Ent_" + Step2.txtsirket.Text)
        Dim da As New SqlDataAdapter(sorgu, myConnection)
        Dim ds As New DataSet
        Dim bs As BindingSource
        Dim dt As New DataTable
        Dim tr As DataRow


        Dim count As Integer
        da.Fill(ds, "ElTerminaliYukleme")

        bs = New BindingSource(ds, "ElTerminaliYukleme")
        dt = ds.Tables("ElTerminaliYukleme")
        ' The BindingSource count equals the filled table's row count, and the loop below uses it
        ' as its bound.
        count = bs.Count

        If count > 0 Then
            tr = dt.Rows(0)
            durum.Maximum = count
            durum.Value = 0
            Dim i As Integer
            For i = 0 To count - 1
                ' The progress bar runs from 0 to count-1, one step per source row.
                durum.Value = i
                tr = dt.Rows(i)
                'Create a new row from viewing data and add it to the table
                Dim drv As DataRowView
                drv = Me.TBLDEPOHARDETBAGBindingSource.AddNew()
                drv.Item("IslemNo") = tr.Item("IslemNo")
                ' DateTime.Now.Date drops the time of day, while FisOlustur stores DateTime.Now
                ' with the time.
                drv.Item("Tarih") = DateTime.Now.Date
                drv.Item("YuklenecekDepo") = tr.Item("Depo")
                drv.Item("Durumu") = "Beklemede"
                drv.EndEdit()
            Next i
        End If
    End Sub

    ''' <summary>
    ''' Copies every column of each server row still at Durumu='1' one to one into the local
    ''' depot-operation table, covering the six unit levels with name, quantity, barcode and
    ''' quantity per base unit.
    ''' </summary>
    Private Sub DepoHareketleriOku()

        lbladim.Text = "Depo Hareketleri Aktarılıyor..."
        drgenel.Value = 4
        ' This is the same Durumu='1' selection that DepoHarDetBagOku uses, so detail rows and
        ' header rows describe the same set of operations unless rows change on the server between
        ' the two selects.
        sorgu = "select * from ElTerminaliYukleme where Durumu='1'"

        Dim myConnection As New SqlConnection
        myConnection.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step2.txtsunucu.Text, "Ent_" + Step2.txtsirket.Text)
        Dim da As New SqlDataAdapter(sorgu, myConnection)
        Dim ds As New DataSet
        Dim bs As BindingSource
        Dim dt As New DataTable
        Dim tr As DataRow

        Dim count As Integer
        Dim i As Integer

        da.Fill(ds, "ElTerminaliYukleme")

        bs = New BindingSource(ds, "ElTerminaliYukleme")
        dt = ds.Tables("ElTerminaliYukleme")
        count = bs.Count


        If count > 0 Then
            tr = dt.Rows(0)
            durum.Maximum = count
            durum.Value = 0

            For i = 0 To count - 1
                durum.Value = i
                tr = dt.Rows(i)
                'Create a new row from viewing data and add it to the table
                Dim drv As DataRowView
                drv = Me.TBLDEPOHARBindingSource.AddNew()
                drv.Item("IslemNo") = tr.Item("IslemNo")
                drv.Item("IslemTarihi") = tr.Item("IslemTarihi")
                drv.Item("StokKodu") = tr.Item("StokKodu")
                drv.Item("StokAdi") = tr.Item("StokAdi")
                drv.Item("AnaBirim") = tr.Item("AnaBirim")
                drv.Item("AnaBirimMiktar") = tr.Item("AnaBirimMiktar")
                drv.Item("AnaBirimBarkodu") = tr.Item("AnaBirimBarkodu")
                drv.Item("AnaBirimeGoreMiktar") = tr.Item("AnaBirimeGoreMiktar")
                drv.Item("IkinciBirim") = tr.Item("IkinciBirim")
                drv.Item("IkinciBirimMiktar") = tr.Item("IkinciBirimMiktar")
                drv.Item("IkinciBirimBarkodu") = tr.Item("IkinciBirimBarkodu")
                drv.Item("IkinciBirimeGoreMiktar") = tr.Item("IkinciBirimeGoreMiktar")
                drv.Item("UcuncuBirim") = tr.Item("UcuncuBirim")
                drv.Item("UcuncuBirimMiktar") = tr.Item("UcuncuBirimMiktar")
                drv.Item("UcuncuBirimBarkodu") = tr.Item("UcuncuBirimBarkodu")
                drv.Item("UcuncuBirimeGoreMiktar") = tr.Item("UcuncuBirimeGoreMiktar")
                drv.Item("DorduncuBirim") = tr.Item("DorduncuBirim")
                drv.Item("DorduncuBirimMiktar") = tr.Item("DorduncuBirimMiktar")
                drv.Item("DorduncuBirimBarkodu") = tr.Item("DorduncuBirimBarkodu")
                drv.Item("DorduncuBirimeGoreMiktar") = tr.Item("DorduncuBirimeGoreMiktar")
                drv.Item("BesinciBirim") = tr.Item("BesinciBirim")
                drv.Item("BesinciBirimMiktar") = tr.Item("BesinciBirimMiktar")
                drv.Item("BesinciBirimBarkodu") = tr.Item("BesinciBirimBarkodu")
                drv.Item("BesinciBirimeGoreMiktar") = tr.Item("BesinciBirimeGoreMiktar")
                drv.Item("AltinciBirim") = tr.Item("AltinciBirim")
                drv.Item("AltinciBirimMiktar") = tr.Item("AltinciBirimMiktar")
                drv.Item("AltinciBirimBarkodu") = tr.Item("AltinciBirimBarkodu")
                drv.Item("AltinciBirimeGoreMiktar") = tr.Item("AltinciBirimeGoreMiktar")
                drv.Item("YuklenenMiktar") = tr.Item("YuklenenMiktar")
                drv.Item("KalanMiktar") = tr.Item("KalanMiktar")
                drv.Item("Depo") = tr.Item("Depo")
                ' The local copy is stored as 'C' straight away, whereas the server rows keep '1'
                ' until AktarilanlariIsaretle runs.
                drv.Item("Durumu") = "C"
                drv.EndEdit()
            Next i
        End If
    End Sub

    ''' <summary>
    ''' Sets Durumu to 'C' on the server for each operation number found in the local header table,
    ''' so that the next run no longer selects those rows.
    ''' </summary>
    Private Sub AktarilanlariIsaretle()
        Dim myAdapter As SqlDataAdapter
        Dim myConnection As New SqlConnection

        ' Builds the same server and database target as the readers, with the values joined into
        ' the string directly.
        myConnection.ConnectionString = String.Format("Data Source=" + Step2.txtsunucu.Text + ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" + Step2.txtsirket.Text + ";")
        myAdapter = New SqlDataAdapter("select * from ElTerminaliYukleme", myConnection)
        ' Only the operations that DepoHarDetBagOku copied are marked; rows that reach the server
        ' after its select stay at '1' for the next send.
        Dim myCommand As New SqlCommand("UPDATE ElTerminaliYukleme SET Durumu='C' where Durumu='1' and IslemNo=@IslemNo", myConnection)
        ' A single parameterized command is reused for every row, and only the parameter value
        ' changes per execution.
        myCommand.Parameters.Add("@IslemNo", SqlDbType.Int)

        ' ExecuteNonQuery needs an open connection, unlike Fill, so the connection is opened once
        ' around the whole loop.
        myConnection.Open()
        ' The loop goes over every row in the local header table, including any loaded by the Fill
        ' in Load. An IslemNo listed under two depots runs the UPDATE twice, and the second run
        ' matches no rows because Durumu is no longer '1'.
        For Each satir As DataRow In Me.EntDepoDataSet.TBLDEPOHARDETBAG.Rows
            myCommand.Parameters("@IslemNo").Value = satir("IslemNo")
            myCommand.ExecuteNonQuery()
        Next
        myConnection.Close()

    End Sub

    ''' <summary>
    ''' Copies the active stock cards, filtered by the group, manufacturer and special-code options
    ''' chosen on Step2, into the local stock table, and can also write one text line per card that
    ''' has a barcode.
    ''' </summary>
    Private Sub StokKartlariOku()

        lbladim.Text = "Stok Kartları Aktarılıyor..."
        ' deger is reset here because it is a form field and this method builds the WHERE clause
        ' from its count.
        deger = 0
        sorgu = "SELECT * FROM STOKKARTI"

        ' The clause is built step by step. With only chkuretici and chkok2 checked, the text
        ' becomes "SELECT * FROM STOKKARTI WHERE UreticiFirmaKodu=@UreticiFirmaKodu AND
        ' OzelKod2=@OzelKod2", and deger ends at 3.
        If Step2.chkgrup.Checked = True Or _
           Step2.chkuretici.Checked = True Or _
           Step2.chkok1.Checked = True Or _
           Step2.chkok2.Checked = True Then
            sorgu = sorgu + " WHERE"

            ' deger becomes 1 here, so the first condition written below is placed without AND.
            deger = deger + 1

            ' The group filter, when chosen, is always the first condition, so it never needs the
            ' deger check.
            If Step2.chkgrup.Checked = True Then
                sorgu = sorgu + " GrupAdi=@GrupAdi"
                deger = deger + 1
            End If

            If Step2.chkuretici.Checked = True Then
                If deger = 1 Then
                    deger = deger + 1
                    sorgu = sorgu + " UreticiFirmaKodu=@UreticiFirmaKodu"
                Else
                    deger = deger + 1
                    sorgu = sorgu + " AND UreticiFirmaKodu=@UreticiFirmaKodu"
                End If
            End If

            If Step2.chkok1.Checked = True Then
                If deger = 1 Then
                    deger = deger + 1
                    sorgu = sorgu + " OzelKod1=@OzelKod1"
                Else
                    deger = deger + 1
                    sorgu = sorgu + " AND OzelKod1=@OzelKod1"
                End If
            End If

            If Step2.chkok2.Checked = True Then
                If deger = 1 Then
                    deger = deger + 1
                    sorgu = sorgu + " OzelKod2=@OzelKod2"
                Else
                    deger = deger + 1
                    sorgu = sorgu + " AND OzelKod2=@OzelKod2"
                End If
            End If
        End If

        ' The active filter is always added. With no option checked the query becomes "SELECT *
        ' FROM STOKKARTI WHERE AktifPasif='A'"; otherwise " AND AktifPasif='A'" follows the last
        ' condition.
        If deger = 0 Then
            sorgu = sorgu + " WHERE AktifPasif='A'"
        Else
            sorgu = sorgu + " AND AktifPasif='A'"
        End If

        Dim myConnection As New SqlConnection
        myConnection.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step2.txtsunucu.Text, "Ent_" + Step2.txtsirket.Text)
        Dim da As New SqlDataAdapter(sorgu, myConnection)
        ' A parameter is added only for each box that is checked, matching exactly the
        ' placeholders written above, and its value is the text of the matching combo box on
        ' Step2.
        If Step2.chkgrup.Checked = True Then da.SelectCommand.Parameters.AddWithValue("@GrupAdi", Step2.cmbgrup.Text)
        If Step2.chkuretici.Checked = True Then da.SelectCommand.Parameters.AddWithValue("@UreticiFirmaKodu", Step2.cmburetici.Text)
        If Step2.chkok1.Checked = True Then da.SelectCommand.Parameters.AddWithValue("@OzelKod1", Step2.cmbstok1.Text)
        If Step2.chkok2.Checked = True Then da.SelectCommand.Parameters.AddWithValue("@OzelKod2", Step2.cmbstok2.Text)
        Dim ds As New DataSet
        Dim bs As BindingSource
        Dim dt As New DataTable
        Dim tr As DataRow

        Dim count As Integer
        Dim i As Integer

        ' The query can return zero rows; durum.Maximum is then 0 and the loop is skipped.
        da.Fill(ds, "STOKKARTI")

        bs = New BindingSource(ds, "STOKKARTI")
        dt = ds.Tables("STOKKARTI")
        count = bs.Count
        durum.Maximum = count
        If count > 0 Then
            tr = dt.Rows(0)
            durum.Value = 0

            For i = 0 To count - 1
                durum.Value = i
                tr = dt.Rows(i)
                'Create a new row from viewing data and add it to the table
                Dim stok_file As StreamWriter
                Dim drv As DataRowView
                ' Text columns go through ToString, so a database null becomes an empty string,
                ' while numeric columns such as the VAT and discount rates are passed through
                ' unchanged.
                drv = Me.TBLSTOKKARTLARIBindingSource.AddNew()
                drv.Item("StokNo") = tr.Item("StokNo")
                drv.Item("StokKodu") = tr.Item("Kodu").ToString
                drv.Item("StokAdi") = tr.Item("StokAdi").ToString
                drv.Item("GrupAdi") = tr.Item("GrupAdi").ToString
                drv.Item("UreticiFirma") = tr.Item("UreticiFirmaKodu").ToString
                drv.Item("AnaBirimBarkodu") = tr.Item("Barkodu").ToString
                drv.Item("OzelKod1") = tr.Item("OzelKod1").ToString
                drv.Item("OzelKod2") = tr.Item("OzelKod2").ToString
                drv.Item("AlisKdv") = tr.Item("AlisKdv")
                drv.Item("SatisKdv") = tr.Item("SatisKdv")
                drv.Item("AlisIndirim1") = tr.Item("AlisIndirimYuzde")
                drv.Item("AlisIndirim2") = tr.Item("AlisIndirimYuzde2")
                drv.Item("AlisIndirim3") = tr.Item("AlisIndirimYuzde3")
                drv.Item("AlisIndirim4") = tr.Item("AlisIndirimYuzde4")
                drv.Item("SatisIndirim1") = tr.Item("SatisIndirimYuzde")
                drv.Item("SatisIndirim2") = tr.Item("SatisIndirimYuzde2")
                drv.Item("SatisIndirim3") = tr.Item("SatisIndirimYuzde3")
                drv.Item("SatisIndirim4") = tr.Item("SatisIndirimYuzde4")
                drv.Item("Aciklama") = tr.Item("Aciklama").ToString
                drv.Item("AnaBirim") = tr.Item("AnaBirim").ToString
                drv.Item("AnaBirimBarkodu") = tr.Item("Barkodu").ToString
                drv.Item("IkinciBirim") = tr.Item("IkinciBirim").ToString
                drv.Item("IkinciBirimBarkodu") = tr.Item("IkinciBirimBarkodu").ToString
                drv.Item("IkinciBirimMiktari") = tr.Item("IkinciBirimMiktari")
                drv.Item("UcuncuBirim") = tr.Item("UcuncuBirim").ToString
                drv.Item("UcuncuBirimBarkodu") = tr.Item("UcuncuBirimBarkodu").ToString
                drv.Item("UcuncuBirimMiktari") = tr.Item("UcuncuBirimMiktari")
                drv.Item("DorduncuBirim") = tr.Item("DorduncuBirim").ToString
                drv.Item("DorduncuBirimBarkodu") = tr.Item("DorduncuBirimBarkodu").ToString
                drv.Item("DorduncuBirimMiktari") = tr.Item("DorduncuBirimMiktari")
                drv.Item("BesinciBirim") = tr.Item("BesinciBirim").ToString
                drv.Item("BesinciBirimBarkodu") = tr.Item("BesinciBirimBarkodu").ToString
                drv.Item("BesinciBirimMiktari") = tr.Item("BesinciBirimMiktari")
                drv.Item("AltinciBirim") = tr.Item("AltinciBirim").ToString
                drv.Item("AltinciBirimBarkodu") = tr.Item("AltinciBirimBarkodu").ToString
                drv.Item("AltinciBirimMiktari") = tr.Item("AltinciBirimMiktari")
                ' Newly exported cards start with a loaded quantity of zero.
                drv.Item("YuklenenMiktar") = 0
                drv.EndEdit()

                ' The condition reads as (Barkodu = "") = False, so a line is written only when
                ' the marker file exists and the barcode is not empty. Each line is
                ' "barcode,name,code,base unit," with a trailing comma.
                If Exists("C:\EntegreSQL\Belmevo\AktarimText.txt") = True And tr.Item("Barkodu").ToString = "" = False Then
                    stok_file = File.AppendText("C:\EntegreSQL\Belmevo\StokKartlari.txt")
                    stok_file.WriteLine(tr.Item("Barkodu").ToString & "," & tr.Item("StokAdi").ToString & "," & tr.Item("Kodu").ToString & "," & tr.Item("AnaBirim").ToString & ",")
                    stok_file.Close()
                End If
            Next i
        End If

    End Sub

    ''' <summary>
    ''' Copies every customer from AMUSTERI with no filter into the local customer table, and can
    ''' append a "code,name," line for each customer to CariKartlar.txt.
    ''' </summary>
    Private Sub CariKartlarOku()
        lbladim.Text = "Cari Kartlar Aktarılıyor..."
        drgenel.Value = 1

        ' Unlike the stock query, this one has no active or passive filter, so every customer row
        ' is copied.
        sorgu = "SELECT * FROM AMUSTERI"

        Dim myConnection As New SqlConnection
        myConnection.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step2.txtsunucu.Text, "Ent_" + Step2.txtsirket.Text)
        Dim da As New SqlDataAdapter(sorgu, myConnection)
        Dim ds As New DataSet
        Dim bs As BindingSource
        Dim dt As New DataTable
        Dim tr As DataRow

        Dim count As Integer
        Dim i As Integer
        ' Every Fill call here uses the same pattern as the other readers: the adapter opens and
        ' closes the connection, and results go into a throwaway DataSet.
        da.Fill(ds, "AMUSTERI")

        bs = New BindingSource(ds, "AMUSTERI")
        dt = ds.Tables("AMUSTERI")
        count = bs.Count
        durum.Maximum = count
        If count > 0 Then
            tr = dt.Rows(0)
            durum.Value = 0
            For i = 0 To count - 1
                durum.Value = i
                tr = dt.Rows(i)
                'Create a new row from viewing data and add it to the table
                Dim cari_file As StreamWriter
                Dim drv As DataRowView
                drv = Me.TBLCARIKARTLARBindingSource.AddNew()
                ' The customer number is kept in its original type, while code and name are
                ' converted to strings so that nulls become empty strings.
                drv.Item("CariNo") = tr.Item("MUSNO")
                drv.Item("CariKodu") = tr.Item("MUSKOD").ToString
                drv.Item("CariAdi") = tr.Item("MUSADI").ToString
                drv.EndEdit()

                ' The text file is written only when the AktarimText.txt marker file exists;
                ' otherwise only the local table receives the rows.
                If Exists("C:\EntegreSQL\Belmevo\AktarimText.txt") = True Then
                    cari_file = File.AppendText("C:\EntegreSQL\Belmevo\CariKartlar.txt")
                    cari_file.WriteLine(tr.Item("MUSKOD").ToString & "," & tr.Item("MUSADI").ToString & ",")
                    cari_file.Close()
                End If


            Next i
        End If

    End Sub

    ''' <summary>
    ''' Copies the depot groups (Turu='D') into the local depot table and can list them in
    ''' DepoFisleri.txt.
    ''' </summary>
    Private Sub DepolarOku()

        lbladim.Text = "Depolar Aktarılıyor..."
        drgenel.Value = 5
        ' The value of Step2.DepolariGetir is joined to the WHERE clause as plain text, so it must
        ' be SQL that can follow Turu='D'.
        sorgu = "select * from GRUP WHERE Turu='D' " + Step2.DepolariGetir
        Dim myConnection As New SqlConnection
        myConnection.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step2.txtsunucu.Text, "Ent_" + Step2.txtsirket.Text)
        Dim da As New SqlDataAdapter(sorgu, myConnection)
        Dim ds As New DataSet
        Dim bs As BindingSource
        Dim dt As New DataTable
        Dim tr As DataRow

        Dim count As Integer
        Dim i As Integer

        da.Fill(ds, "GRUP")

        bs = New BindingSource(ds, "GRUP")
        dt = ds.Tables("GRUP")
        count = bs.Count
        durum.Maximum = count

        If count > 0 Then
            tr = dt.Rows(0)
            durum.Value = 0
            For i = 0 To count - 1
                durum.Value = i
                tr = dt.Rows(i)
                'Create a new row from viewing data and add it to the table
                Dim depo_file As StreamWriter
                Dim drv As DataRowView
                drv = Me.TBLDEPOLARBindingSource.AddNew()
                ' The server's NoId is kept in GrupNoid, but the text line below numbers each
                ' depot by its position in the result instead.
                drv.Item("GrupNoid") = tr.Item("NoId")
                drv.Item("GrupAdi") = tr.Item("GrupAdi").ToString
                drv.EndEdit()
                If Exists("C:\EntegreSQL\Belmevo\AktarimText.txt") = True Then
                    depo_file = File.AppendText("C:\EntegreSQL\Belmevo\DepoFisleri.txt")
                    ' Numbering starts at 0, so the first depot returned is written as "0,<depot
                    ' name>,".
                    depo_file.WriteLine(i.ToString & "," & tr.Item("GrupAdi").ToString & ",")
                    depo_file.Close()
                End If
            Next i
        End If
    End Sub

    ''' <summary>
    ''' Creates one "Sayim" slip per depot, taken from the same depot query used by DepolarOku, with
    ''' empty customer fields.
    ''' </summary>
    Private Sub FisOlustur()

        lbladim.Text = "Fişler Aktarılıyor..."
        drgenel.Value = 5
        ' This repeats DepolarOku's query, so slip number i refers to the same depot as the index
        ' written to DepoFisleri.txt, provided both selects return the rows in the same order.
        sorgu = "select * from GRUP WHERE Turu='D' " + Step2.DepolariGetir
        Dim myConnection As New SqlConnection
        myConnection.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step2.txtsunucu.Text, "Ent_" + Step2.txtsirket.Text)
        Dim da As New SqlDataAdapter(sorgu, myConnection)
        Dim ds As New DataSet
        Dim bs As BindingSource
        Dim dt As New DataTable
        Dim tr As DataRow

        Dim count As Integer
        Dim i As Integer

        da.Fill(ds, "GRUP")

        bs = New BindingSource(ds, "GRUP")
        dt = ds.Tables("GRUP")
        count = bs.Count
        durum.Maximum = count

        If count > 0 Then
            tr = dt.Rows(0)
            durum.Value = 0
            For i = 0 To count - 1
                durum.Value = i
                tr = dt.Rows(i)
                'Create a new row from viewing data and add it to the table
                Dim drv As DataRowView
                drv = Me.TBLFISLERBindingSource.AddNew()


                ' The slip number is the loop index, so numbers run from 0 to count-1 and start
                ' again at 0 on every run.
                drv.Item("FisNo") = i
                drv.Item("Tarih") = DateTime.Now
                ' Every slip gets the same type, "Sayim", and the customer code and name are set
                ' to empty strings for all of them.
                drv.Item("Turu") = "Sayim"
                drv.Item("CariKodu") = ""
                drv.Item("CariAdi") = ""
                drv.Item("DepoAdi") = tr.Item("GrupAdi").ToString
                drv.EndEdit()
            Next i
        End If
    End Sub

End Class
