' Sets up the first of a series of step forms. It reads a server name and a company code from a
' fixed ini file and uses them to build the SQL Server connection for every lookup query. Those
' queries fill the filter combo boxes from the GRUP and AMUSTERI tables. Each checkbox enables its
' own combo box, and a template file can restore all checkbox and combo settings line by line.
' iniOku must run first on load, because every query reads txtsunucu and txtsirket. The forward
' button prepares Step2, shows it and hides this form.
Imports System.IO
Imports System.Data.SqlClient
Public Class Step1
    ''' <summary>
    ''' Path of the template file chosen in the open dialog; AyarlariGetir opens it, so it must be
    ''' set before that call.
    ''' </summary>
    Public dosyaadi As String
    ''' <summary>
    ''' Starts as "HAYIR" and becomes "EVET" as soon as AyarlariGetir runs; no shown code sets it
    ''' back.
    ''' </summary>
    Public sablonkullan As String = "HAYIR"
    ''' <summary>
    ''' The first line of the ini file is skipped, and the next two lines each lose their first 7
    ''' characters, so a line of exactly 7 characters gives an empty value. A line shorter than 7
    ''' characters makes Substring throw. A missing line makes ReadLine return Nothing, and the
    ''' Substring call then fails.
    ''' </summary>
    Private Sub iniOku()
        Dim satir As String
        Using oku As New StreamReader("C:\EntegreSQL\Aktarim.ini")
        satir = oku.ReadLine
        txtsunucu.Text = oku.ReadLine.Substring(7)
        txtsirket.Text = oku.ReadLine.Substring(7)
        oku.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Closing this form ends the whole application; btnileri uses Hide instead, which does not
    ''' raise FormClosed.
    ''' </summary>
    Private Sub Step1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub
    Private Sub Step1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' iniOku must come before the lookup fills because each of them builds its connection from
        ' txtsunucu and txtsirket; a failing query throws out of Load and stops the remaining
        ' fills.
        iniOku()
        CariTipiGetir()
        OzelKodGetir1()
        OzelKodGetir2()
        OzelKodGetir3()
        OzelKodGetir4()
        IlGetir()
        IlceGetir()
        cmbkilitli.SelectedIndex = 0
        dtcarihareket.Value = Date.Now
        dtcarihareket.Focus()
    End Sub

    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        Dim cevap As MsgBoxResult = MsgBox("Aktarım İşlemini İptal Etmek İstediğinize Emin Misiniz?", MsgBoxStyle.YesNo, Nothing)
        If cevap = MsgBoxResult.Yes Then
            Application.Exit()
        End If
    End Sub

#Region "Cari Tipi Getir"
    Private Sub CariTipiGetir()
        Dim cn As New SqlConnection
        ' The catalog name is the company text with an "Ent_" prefix, for example company 001
        ' gives Ent_001. Fill opens a closed connection itself and closes it again, so no explicit
        ' Open is needed.
        cn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", txtsunucu.Text, "Ent_" + txtsirket.Text)
        ' Rows with Turu 'T' feed the cari tipi combo; the methods below use 'O1' to 'O4' in the
        ' same way for cmbok1 to cmbok4.
        Dim da As New SqlDataAdapter("SELECT * FROM GRUP WHERE Turu='T'", cn)
        Dim ds As New DataSet
        da.Fill(ds, "GRUP")
        ' Binding through a BindingSource lets the combo display GrupAdi while each item stays a
        ' whole GRUP row.
        Dim bs As New BindingSource(ds, "GRUP")
        cmbcaritipi.DataSource = bs
        cmbcaritipi.DisplayMember = "GrupAdi"
    End Sub
#End Region
#Region "Ozel Kod Getir"
    Private Sub OzelKodGetir1()
        Dim cn As New SqlConnection
        cn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", txtsunucu.Text, "Ent_" + txtsirket.Text)
        Dim da As New SqlDataAdapter("SELECT * FROM GRUP WHERE Turu='O1'", cn)
        Dim ds As New DataSet
        da.Fill(ds, "GRUP")
        Dim bs As New BindingSource(ds, "GRUP")
        cmbok1.DataSource = bs
        cmbok1.DisplayMember = "GrupAdi"
    End Sub
    Private Sub OzelKodGetir2()
        Dim cn As New SqlConnection
        cn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", txtsunucu.Text, "Ent_" + txtsirket.Text)
        Dim da As New SqlDataAdapter("SELECT * FROM GRUP WHERE Turu='O2'", cn)
        Dim ds As New DataSet
        da.Fill(ds, "GRUP")
        Dim bs As New BindingSource(ds, "GRUP")
        cmbok2.DataSource = bs
        cmbok2.DisplayMember = "GrupAdi"
    End Sub
    Private Sub OzelKodGetir3()
        Dim cn As New SqlConnection
        cn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", txtsunucu.Text, "Ent_" + txtsirket.Text)
        Dim da As New SqlDataAdapter("SELECT * FROM GRUP WHERE Turu='O3'", cn)
        Dim ds As New DataSet
        da.Fill(ds, "GRUP")
        Dim bs As New BindingSource(ds, "GRUP")
        cmbok3.DataSource = bs
        cmbok3.DisplayMember = "GrupAdi"
    End Sub
    Private Sub OzelKodGetir4()
        Dim cn As New SqlConnection
        cn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", txtsunucu.Text, "Ent_" + txtsirket.Text)
        Dim da As New SqlDataAdapter("SELECT * FROM GRUP WHERE Turu='O4'", cn)
        Dim ds As New DataSet
        da.Fill(ds, "GRUP")
        Dim bs As New BindingSource(ds, "GRUP")
        cmbok4.DataSource = bs
        cmbok4.DisplayMember = "GrupAdi"
    End Sub
#End Region
#Region "Il Getir"
    Private Sub IlGetir()
        Dim cn As New SqlConnection
        cn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", txtsunucu.Text, "Ent_" + txtsirket.Text)
        ' GROUP BY on MUSIL yields one row per distinct value, so each value appears once in
        ' cmbil; IlceGetir does the same for MUSILCE.
        Dim da As New SqlDataAdapter("SELECT MUSIL FROM AMUSTERI GROUP BY MUSIL", cn)
        Dim ds As New DataSet
        da.Fill(ds, "AMUSTERI")
        Dim bs As New BindingSource(ds, "AMUSTERI")
        cmbil.DataSource = bs
        cmbil.DisplayMember = "MUSIL"
    End Sub
#End Region
#Region "Ilce Getir"
    Private Sub IlceGetir()
        Dim cn As New SqlConnection
        cn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", txtsunucu.Text, "Ent_" + txtsirket.Text)
        Dim da As New SqlDataAdapter("SELECT MUSILCE FROM AMUSTERI GROUP BY MUSILCE", cn)
        Dim ds As New DataSet
        da.Fill(ds, "AMUSTERI")
        Dim bs As New BindingSource(ds, "AMUSTERI")
        cmbilce.DataSource = bs
        cmbilce.DisplayMember = "MUSILCE"
    End Sub
#End Region

#Region "Cari Tipi CheckBox"
    ''' <summary>
    ''' Each checkbox handler keeps its combo enabled only while the box is checked. AyarlariGetir
    ''' relies on this, since setting CheckState raises CheckedChanged and so updates the combos
    ''' too.
    ''' </summary>
    Private Sub chkcaritipi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkcaritipi.CheckedChanged
        If chkcaritipi.Checked = True Then
            cmbcaritipi.Enabled = True
        Else
            cmbcaritipi.Enabled = False
        End If
    End Sub
#End Region
#Region "Il CheckBox"
    Private Sub chkil_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkil.CheckedChanged
        If chkil.Checked = True Then
            cmbil.Enabled = True
        Else
            cmbil.Enabled = False
        End If
    End Sub
#End Region
#Region "Ilce CheckBox"
    Private Sub chkilce_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkilce.CheckedChanged
        If chkilce.Checked = True Then
            cmbilce.Enabled = True
        Else
            cmbilce.Enabled = False
        End If
    End Sub
#End Region
#Region "Kilitli CheckBox"
    Private Sub chkkilitli_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkkilitli.CheckedChanged
        If chkkilitli.Checked = True Then
            cmbkilitli.Enabled = True
        Else
            cmbkilitli.Enabled = False
        End If
    End Sub
#End Region
#Region "OzelKod1"
    Private Sub chkok1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkok1.CheckedChanged
        If chkok1.Checked = True Then
            cmbok1.Enabled = True
        Else
            cmbok1.Enabled = False
        End If
    End Sub
#End Region
#Region "OzelKod2"
    Private Sub chkok2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkok2.CheckedChanged
        If chkok2.Checked = True Then
            cmbok2.Enabled = True
        Else
            cmbok2.Enabled = False
        End If
    End Sub
#End Region
#Region "OzelKod3"
    Private Sub chkok3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkok3.CheckedChanged
        If chkok3.Checked = True Then
            cmbok3.Enabled = True
        Else
            cmbok3.Enabled = False
        End If
    End Sub
#End Region
#Region "OzelKod4"
    Private Sub chkok4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkok4.CheckedChanged
        If chkok4.Checked = True Then
            cmbok4.Enabled = True
        Else
            cmbok4.Enabled = False
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Step2's lists are filled before Show and its settings are applied after Show. Me.Hide keeps
    ''' this form and its public fields alive instead of ending the application.
    ''' </summary>
    Private Sub btnileri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnileri.Click
        Step2.StokGrupGetir()
        Step2.UreticiGetir()
        Step2.OzelKod1Getir()
        Step2.OzelKod2Getir()
        Step2.Show()
        Step2.AyarlariGetir()
        Me.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        dosyaac.ShowDialog()
    End Sub

    ''' <summary>
    ''' FileOk fires only when the user confirms a file, so a cancelled dialog leaves dosyaadi and
    ''' all settings unchanged.
    ''' </summary>
    Private Sub dosyaac_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dosyaac.FileOk
        dosyaadi = dosyaac.FileName
        AyarlariGetir()
    End Sub

    Private Sub AyarlariGetir()
        ' The flag is set before any line is read, so it stays on even if reading the file throws.
        sablonkullan = "EVET"
        Dim okunan As String
        Dim oku As New StreamReader(dosyaadi)
        Try
        okunan = oku.ReadLine
        ' Only the exact text "Checked", the name of CheckState.Checked, checks the box. Any other
        ' text, or Nothing past the end of the file, unchecks it.
        If okunan = "Checked" Then
            chkcariplasiyer.CheckState = CheckState.Checked
        Else
            chkcariplasiyer.CheckState = CheckState.Unchecked
        End If
        okunan = oku.ReadLine
        If okunan = "Checked" Then
            chkcaritipi.CheckState = CheckState.Checked
        Else
            chkcaritipi.CheckState = CheckState.Unchecked
        End If
        ' The combo text is set whether or not the checkbox enabled the combo, and it need not
        ' match any loaded item.
        cmbcaritipi.Text = oku.ReadLine
        okunan = oku.ReadLine
        If okunan = "Checked" Then
            chkil.CheckState = CheckState.Checked
        Else
            chkil.CheckState = CheckState.Unchecked
        End If
        cmbil.Text = oku.ReadLine
        okunan = oku.ReadLine
        If okunan = "Checked" Then
            chkilce.CheckState = CheckState.Checked
        Else
            chkilce.CheckState = CheckState.Unchecked
        End If
        cmbilce.Text = oku.ReadLine
        okunan = oku.ReadLine
        If okunan = "Checked" Then
            chkkilitli.CheckState = CheckState.Checked
        Else
            chkkilitli.CheckState = CheckState.Unchecked
        End If
        cmbkilitli.Text = oku.ReadLine
        okunan = oku.ReadLine
        If okunan = "Checked" Then
            chkok1.CheckState = CheckState.Checked
        Else
            chkok1.CheckState = CheckState.Unchecked
        End If
        cmbok1.Text = oku.ReadLine
        okunan = oku.ReadLine
        If okunan = "Checked" Then
            chkok2.CheckState = CheckState.Checked
        Else
            chkok2.CheckState = CheckState.Unchecked
        End If
        cmbok2.Text = oku.ReadLine
        okunan = oku.ReadLine
        If okunan = "Checked" Then
            chkok3.CheckState = CheckState.Checked
        Else
            chkok3.CheckState = CheckState.Unchecked
        End If
        cmbok3.Text = oku.ReadLine
        okunan = oku.ReadLine
        If okunan = "Checked" Then
            chkok4.CheckState = CheckState.Checked
        Else
            chkok4.CheckState = CheckState.Unchecked
        End If
        cmbok4.Text = oku.ReadLine
        ' The last line goes straight into the date picker's Text, so its format must be one the
        ' picker accepts.
        dtcarihareket.Text = oku.ReadLine

        Finally
            ' Finally closes the reader even when a line fails to apply.
            oku.Close()
        End Try
    End Sub


End Class
