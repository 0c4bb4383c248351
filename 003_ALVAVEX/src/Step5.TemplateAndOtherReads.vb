Imports System.IO
Imports System.Data.SqlClient

Partial Public Class Step5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies each STOKHAR line whose IslemNo equals the shared field anaislemno into TBLSTOKHAR as
    ''' a new row. CariIslemlerOku sets anaislemno just before each call, so the value must be
    ''' assigned before this runs. Rows are only added to the binding source here. They reach the
    ''' local database when btnileri_Click later calls TableAdapterManager.UpdateAll.
    ''' </summary>
    Private Sub FaturaDetayAktar()
        Dim cn As New SqlConnection
        ' The server and the company come from the Step1 text boxes, and the catalog name is the
        ' company text with "Ent_" in front. Every reader in this class builds its connection the
        ' same way.
        cn = New SqlClient.SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & Step1.txtsirket.Text & ";")
        Dim cmd As New SqlClient.SqlCommand("select * from STOKHAR Where IslemNo=@IslemNo", cn)
        ' The transaction number is sent as a typed Int parameter, so it is not spliced into the
        ' SQL text.
        cmd.Parameters.Add("@IslemNo", SqlDbType.Int).Value = anaislemno
        cn.Open()
        ' The Finally closes the connection even when a read or a column assignment throws. The
        ' reader is closed only on the normal path.
        Try
        Dim dr As SqlDataReader = cmd.ExecuteReader
        While dr.Read
            Dim drw As DataRowView = TBLSTOKHARBindingSource.AddNew
            drw("FisNo") = dr("FaturaNo")
            ' HareketTuru and GC are fixed to "Q" on every imported line. CariNo, StokNo and
            ' PocketIslemNo are fixed to 0, so these rows carry constant markers rather than
            ' server IDs.
            drw("HareketTuru") = "Q"
            drw("CariNo") = 0
            drw("CariKodu") = dr("CariKodu")
            drw("CariAdi") = dr("CariAdi")
            drw("IslemTipi") = dr("IslemTuru")
            drw("StokNo") = 0
            drw("StokKodu") = dr("StokKodu")
            drw("StokAdi") = dr("StokAdi")
            drw("Miktar") = dr("Miktar")
            drw("FaturaMiktari") = dr("FaturaMiktari")
            drw("Birim") = dr("Birim")
            ' The VAT-exclusive and VAT-inclusive unit price columns both receive the same server
            ' BirimFiyat value.
            drw("KdvsizBirimFiyat") = dr("BirimFiyat")
            drw("KdvliBirimFiyat") = dr("BirimFiyat")
            drw("Isk1") = dr("Iskonto1")
            drw("Isk2") = dr("Iskonto2")
            drw("Isk3") = dr("Iskonto3")
            drw("Isk4") = dr("Iskonto4")
            drw("EkIsk1") = dr("AltIskYuzde1")
            drw("EkIsk2") = dr("AltIskYuzde2")
            drw("EkIsk3") = dr("AltIskYuzde3")
            drw("KdvOrani") = dr("Kdv")
            drw("IsksizTutar") = dr("Tutar")
            drw("SatirIskTutar") = dr("SatirIskTut")
            drw("EkIskTutar") = dr("EkIskTutTop")
            ' The total discount is the line discount plus the additional discount. For example,
            ' 12.50 and 7.50 give 20.00.
            drw("IskTutar") = (dr("SatirIskTut") + dr("EkIskTutTop"))
            drw("KdvTutar") = dr("KdvTutari")
            drw("GenelTutar") = dr("TopTutar")
            drw("Depo") = dr("Depo")
            drw("GC") = "Q"
            drw("KdvHD") = dr("KDVHD")
            drw("IslemNo") = dr("IslemNo")
            drw("PocketIslemNo") = 0

            ' EndEdit commits the pending new row. Without it, the next AddNew on the same binding
            ' source would discard this row.
            drw.EndEdit()
        End While
        dr.Close()
        Finally
        cn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Calls Sil or SIL on each listed table adapter in a fixed order before a new transfer. durum
    ''' acts as a 0/1 step marker and reaches 1 only when every call returns without an exception.
    ''' The first exception skips the remaining calls, leaves durum at 0 and shows a message. The
    ''' exception itself is not kept.
    ''' </summary>
    Private Sub TablolariBosalt()
        Try
            durum.Maximum = 1
            durum.Value = 0
            TBLCARIISLEMLERTableAdapter.Sil()
            TBLCARIKARTLARTableAdapter.Sil()
            TBLCARICLUBKARTTableAdapter.SIL()
            TBLCEKSENETTableAdapter.Sil()
            TBLFIYATGRUPTableAdapter.Sil()
            TBLGELIRGIDERTANIMTableAdapter.Sil()
            TBLGRUPTableAdapter.Sil()
            TBLKASATableAdapter.Sil()
            TBLSABITLERTableAdapter.SIL()
            TBLSONSATISFIYATTableAdapter.Sil()
            TBLSTOKHARTableAdapter.Sil()
            TBLSTOKKARTLARITableAdapter.Sil()
            TBLYAZICIALTTASARIMTableAdapter.Sil()
            TBLYAZICIDETAYTASARIMTableAdapter.Sil()
            TBLYAZICIUSTTASARIMTableAdapter.Sil()
            TBLYETKILERTableAdapter.Sil()
            TBLKULLANICILARTableAdapter.Sil()
            TBLISTASYONLARTableAdapter.Sil()
            durum.Value = 1
        Catch ex As Exception
            MsgBox("Tabloların İçi Boşaltılamadı.")
        End Try

    End Sub

    ''' <summary>
    ''' Closing this form ends the whole application rather than returning to an earlier step form.
    ''' </summary>
    Private Sub Step5_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Toggles the info label between black and dark red. btnileri_Click reads this colour as a
    ''' switch: it skips the backup block while the label is black and runs it for any other colour.
    ''' </summary>
    Private Sub lblbilgi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblbilgi.Click
        If lblbilgi.ForeColor <> Color.Black Then
            lblbilgi.ForeColor = Color.Black
        Else
            lblbilgi.ForeColor = Color.DarkRed
        End If
    End Sub

    ''' <summary>
    ''' Only shows the save dialog. The settings are written in dosyakaydet_FileOk once the user
    ''' confirms a file name.
    ''' </summary>
    Private Sub btnkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkaydet.Click
        dosyakaydet.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes the filter choices from Step1 to Step4 into dosyaadi, one value per line. Check boxes
    ''' are written as CheckState names (Checked, Unchecked, Indeterminate) and combos and dates as
    ''' their displayed text. The line order is the file format, so any reader must use the same
    ''' order, and inserting a line shifts every later value. The StreamWriter(path) constructor
    ''' overwrites an existing file.
    ''' </summary>
    Private Sub AyarlariYaz()
        Dim stwr As StreamWriter
        stwr = New StreamWriter(dosyaadi)
        stwr.WriteLine(Step1.chkcariplasiyer.CheckState.ToString)
        stwr.WriteLine(Step1.chkcaritipi.CheckState.ToString)
        stwr.WriteLine(Step1.cmbcaritipi.Text)
        stwr.WriteLine(Step1.chkil.CheckState.ToString)
        stwr.WriteLine(Step1.cmbil.Text)
        stwr.WriteLine(Step1.chkilce.CheckState.ToString)
        stwr.WriteLine(Step1.cmbilce.Text)
        stwr.WriteLine(Step1.chkkilitli.CheckState.ToString)
        stwr.WriteLine(Step1.cmbkilitli.Text)
        stwr.WriteLine(Step1.chkok1.CheckState.ToString)
        stwr.WriteLine(Step1.cmbok1.Text)
        stwr.WriteLine(Step1.chkok2.CheckState.ToString)
        stwr.WriteLine(Step1.cmbok2.Text)
        stwr.WriteLine(Step1.chkok3.CheckState.ToString)
        stwr.WriteLine(Step1.cmbok3.Text)
        stwr.WriteLine(Step1.chkok4.CheckState.ToString)
        stwr.WriteLine(Step1.cmbok4.Text)
        ' The movement start date is saved as its displayed text, so its format follows the
        ' control's format and the current culture.
        stwr.WriteLine(Step1.dtcarihareket.Text)
        stwr.WriteLine(Step2.chkgrup.CheckState.ToString)
        stwr.WriteLine(Step2.cmbgrup.Text)
        stwr.WriteLine(Step2.chkuretici.CheckState.ToString)
        stwr.WriteLine(Step2.cmburetici.Text)
        stwr.WriteLine(Step2.chkok1.CheckState.ToString)
        stwr.WriteLine(Step2.cmbstok1.Text)
        stwr.WriteLine(Step2.chkok2.CheckState.ToString)
        stwr.WriteLine(Step2.cmbstok2.Text)
        stwr.WriteLine(Step2.chkmiktarkontrol.CheckState.ToString)
        stwr.WriteLine(Step2.chkdepovirmangonder.CheckState.ToString)
        stwr.WriteLine(Step3.cmbdepo.Text)
        stwr.WriteLine(Step3.dtvadebas.Text)
        stwr.WriteLine(Step3.dtvadeson.Text)
        stwr.WriteLine(Step4.cmbkullanici.Text)
        ' Close flushes the buffered lines to disk and releases the file.
        stwr.Close()
    End Sub

    ''' <summary>
    ''' FileOk fires only when the user accepts a name, so dosyaadi is set before AyarlariYaz opens
    ''' it.
    ''' </summary>
    Private Sub dosyakaydet_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dosyakaydet.FileOk
        dosyaadi = dosyakaydet.FileName
        AyarlariYaz()
    End Sub


    ''' <summary>
    ''' Loads the last sale and purchase prices for the accounts in RutCariKodlari into
    ''' TBLSONSATISFIYAT. RutCariKodlari is pasted directly into the IN clause, so it must already
    ''' be a comma-separated list of SQL literals.
    ''' </summary>
    Private Sub SonSatisOku()
        lbladim.Text = "Son Satış Bilgileri Aktarılıyor..."


        ' An empty list would produce "in ()", which is invalid SQL, so the whole query is
        ' skipped.
        If RutCariKodlari <> "" Then
            Dim cn As New SqlClient.SqlConnection
            cn = New SqlClient.SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & Step1.txtsirket.Text & ";")
            Dim cmd As New SqlClient.SqlCommand("select * from Vstk_CrSonStsFiyat where CariKodu in (" & RutCariKodlari & ")", cn)
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader

            While dr.Read
                Dim drw As DataRowView = TBLSONSATISFIYATBindingSource.AddNew
                drw("CariKodu") = dr("CariKodu")
                drw("CariAdi") = dr("CariAdi")
                drw("StokKodu") = dr("StokKodu")
                drw("StokAdi") = dr("StokAdi")
                ' Only the VAT-exclusive sale and purchase prices are kept.
                drw("SatisKdvHaric") = dr("NBirimFiyatSatisKdvHaric")
                drw("AlisKdvHaric") = dr("NBirimFiyatAlisKdvHaric")
                drw.EndEdit()

            End While
            dr.Close()
            cn.Close()
        End If
    End Sub

    ''' <summary>
    ''' Reads the period prices for the single account rutcarikodu. It keeps only campaigns whose
    ''' start-to-end range contains the current moment and copies them into TBLKAMPANYA.
    ''' </summary>
    Private Sub KampanyaOku()
        Dim _FirstDateValue As DateTime
        Dim _LastDateValue As DateTime

        ' Now is read once, so every campaign row is checked against the same instant.
        Dim ddt As DateTime = DateTime.Now
        lbladim.Text = "Kampanya Bilgileri Aktarılıyor..."

        Dim cn As New SqlClient.SqlConnection
        cn = New SqlClient.SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & Step1.txtsirket.Text & ";")
        Dim cmd As New SqlClient.SqlCommand("select * from Vstk_CariDonemselFiyatlar where CariKodu=@CariKodu", cn)
        cmd.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = rutcarikodu
        cn.Open()
        Dim dr As SqlDataReader = cmd.ExecuteReader
        While dr.Read
            ' Assigning the reader value to a DateTime throws if the column is DBNull.
            _FirstDateValue = dr("BaslangicTarihi")
            _LastDateValue = dr("BitisTarihi")
            ' Both ends of the range are inclusive, and the full time is compared. A campaign
            ' whose end is stored as midnight of today is therefore already excluded after 00:00
            ' today.
            If ddt >= _FirstDateValue And ddt <= _LastDateValue Then
                Dim drw As DataRowView = TBLKAMPANYABindingSource.AddNew
                drw("CariKodu") = dr("CariKodu")
                drw("CariAdi") = dr("CariAdi")
                drw("StokKodu") = dr("StokKodu")
                drw("StokAdi") = dr("StokAdi")
                drw("KampanyaKodu") = dr("KampanyaKodu")
                drw("KampanyaAdi") = dr("KampanyaAdi")
                drw("FiyatTipi") = dr("FiyatTipi")
                drw("KdvHaricFiyat") = dr("KdvHaricFiyat")
                drw("KdvDahilFiyat") = dr("KdvDahilFiyat")
                drw("BaslangicTarihi") = dr("BaslangicTarihi")
                drw("BitisTarihi") = dr("BitisTarihi")
                drw("Aciklama1") = dr("Aciklama1")
                drw("Aciklama2") = dr("Aciklama2")
                drw("SiraNo") = dr("SiraNo")
                drw("Iskonto1") = dr("Iskonto1")
                drw("Iskonto2") = dr("Iskonto2")
                drw("Iskonto3") = dr("Iskonto3")
                drw("Iskonto4") = dr("Iskonto4")
                drw.EndEdit()
            End If
        End While
        dr.Close()
        cn.Close()

    End Sub

    ''' <summary>
    ''' Adds one user row built from Step4's user number and name, with the password fetched by
    ''' KullaniciSifreGetir. TBLKULLANICILAR is saved right away instead of waiting for the final
    ''' UpdateAll. Any failure, including no matching user, ends in the message below.
    ''' </summary>
    Private Sub KullanicilarOku()
        Try

            Dim drw As DataRowView = TBLKULLANICILARBindingSource.AddNew
            drw("KullaniciNo") = Step4.txtkulno.Text
            drw("KullaniciAdi") = Step4.cmbkullanici.Text
            ' The text of txtkulno is converted implicitly to Integer for KullaniciSifreGetir.
            ' Non-numeric text throws and is caught below.
            drw("Sifre") = KullaniciSifreGetir(Step4.txtkulno.Text)

            drw.EndEdit()
            TBLKULLANICILARTableAdapter.Update(Me.PocketDataSet.TBLKULLANICILAR)

        Catch ex As Exception
            MsgBox("Kullanıcılar Okunamadı.Lütfen Kontrol Ediniz")
        End Try
    End Sub

    ''' <summary>
    ''' Sets Label1 to the exact text that btnileri_Click compares against to run its online branch.
    ''' The two strings must stay identical.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Label1.Text = "Online Gönderiliyor..."
    End Sub

    ''' <summary>
    ''' Returns the AdsSifre value of the Kullanicilar row whose No equals KulNo. It fills a DataSet
    ''' and reads the first row.
    ''' </summary>
    Private Function KullaniciSifreGetir(ByVal KulNo As Integer) As String
        Dim IstasyonKodu As String = ""
        Dim dataAdapter As SqlDataAdapter
        Dim kullaniciDataSet As DataSet
        Dim kullaniciTable As DataTable
        Dim kullaniciRow As DataRow
        Dim kullaniciBinding As BindingSource

        kullaniciTable = New DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", _
            Step1.txtsunucu.Text, "Ent_" + Step1.txtsirket.Text)

        ' ISNULL turns a NULL column into '', so ToString below returns an empty string instead of
        ' handling DBNull.
        dataAdapter = New SqlDataAdapter("SELECT ISNULL(AdsSifre,'')as AdsSifre FROM Kullanicilar Where No=@No", cn)
        dataAdapter.SelectCommand.Parameters.Add("@No", SqlDbType.Int).Value = KulNo

        kullaniciDataSet = New DataSet
        ' Fill opens and closes the connection by itself, so no explicit Open or Close is needed
        ' here.
        dataAdapter.Fill(kullaniciDataSet, "Kullanicilar")
        kullaniciBinding = New BindingSource(kullaniciDataSet, "Kullanicilar")
        kullaniciTable = kullaniciDataSet.Tables("Kullanicilar")
        ' If no user matches, Rows(0) throws IndexOutOfRangeException. KullanicilarOku catches it.
        kullaniciRow = kullaniciTable.Rows(0)
        IstasyonKodu = kullaniciRow("AdsSifre").ToString()
        Return IstasyonKodu
    End Function


    ''' <summary>
    ''' Copies every row of V_IstasyonTanimlari into TBLISTASYONLAR, mapping GrupKodu and GrupAdi to
    ''' Kodu and Adi. The table is then saved immediately. On any failure, rows already added stay
    ''' in the binding source and a message is shown.
    ''' </summary>
    Private Sub IstasyonOku()
        Try
            lbladim.Text = "İstasyon Bilgileri Aktarılıyor..."

            Dim cn As New SqlClient.SqlConnection
            cn = New SqlClient.SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & Step1.txtsirket.Text & ";")
            Dim cmd As New SqlClient.SqlCommand("select * from dbo.V_IstasyonTanimlari", cn)
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader
            While dr.Read

                Dim drw As DataRowView = TBLISTASYONLARBindingSource.AddNew
                drw("Kodu") = dr("GrupKodu")
                drw("Adi") = dr("GrupAdi")
                drw("Barkodu") = dr("Barkodu")
                drw("TeraziPortu") = dr("TeraziPortu")
                drw("YaziciPortu") = dr("YaziciPortu")
                drw("GostergePortu") = dr("GostergePortu")
                drw("Deposu") = dr("Deposu")
                drw.EndEdit()

            End While
            dr.Close()
            cn.Close()
            ' This save happens here as well as in the UpdateAll later in btnileri_Click.
            Me.TBLISTASYONLARTableAdapter.Update(Me.PocketDataSet.TBLISTASYONLAR)

        Catch ex As Exception
            MsgBox("İstasyonlar Okunamadı.Lütfen Kontrol Ediniz")
        End Try
    End Sub

End Class
