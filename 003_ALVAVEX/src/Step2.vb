' Second wizard page. It fills four combo boxes from the company database chosen on Step1 and lets
' a checkbox enable or disable each one. It can also restore the checkbox states and combo texts
' from a template file. The loader methods and AyarlariGetir are public and are called by other
' forms. Navigation hides this form and shows Step1 or Step3. Closing it exits the whole
' application.
Imports System.Data.SqlClient
Imports System.IO

Public Class Step2

    Sub StokGrupGetir()

        Dim conn As SqlConnection = New SqlConnection()
        ' The server comes from Step1's server box, and the catalog is the company box prefixed
        ' with "Ent_". For example, company "ABC" gives catalog Ent_ABC. Each loader builds its
        ' own connection and never opens it, because SqlDataAdapter.Fill opens and closes a closed
        ' connection by itself.
        conn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=YOUR_DB_USER;password=" & My.Settings.SqlSifre & ";initial catalog={1};", _
                                                        Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        ' Only GRUP rows whose Turu is 'G' feed the group combo. UreticiGetir reads the same table
        ' filtered on 'U' instead.
        Dim da As SqlDataAdapter = New SqlDataAdapter("SELECT * FROM GRUP WHERE Turu='G'", conn)
        Dim ds As DataSet = New DataSet
        da.Fill(ds, "GRUP")
        ' Binding through a BindingSource shows one item per row, with GrupAdi as the visible
        ' text.
        Dim bs As BindingSource = New BindingSource(ds, "GRUP")
        cmbgrup.DataSource = bs
        cmbgrup.DisplayMember = "GrupAdi"
    End Sub

    Sub UreticiGetir()

        Dim conn As SqlConnection = New SqlConnection()
        conn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=YOUR_DB_USER;password=" & My.Settings.SqlSifre & ";initial catalog={1};", _
                                                        Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        Dim da As SqlDataAdapter = New SqlDataAdapter("SELECT * FROM GRUP WHERE Turu='U'", conn)
        Dim ds As DataSet = New DataSet
        da.Fill(ds, "GRUP")
        Dim bs As BindingSource = New BindingSource(ds, "GRUP")
        cmburetici.DataSource = bs
        cmburetici.DisplayMember = "GrupAdi"
    End Sub

    Sub OzelKod1Getir()

        Dim conn As SqlConnection = New SqlConnection()
        conn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=YOUR_DB_USER;password=" & My.Settings.SqlSifre & ";initial catalog={1};", _
                                                        Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        ' GROUP BY on a single column returns one row per distinct OzelKod1 value, so each code
        ' appears once in the combo.
        Dim da As SqlDataAdapter = New SqlDataAdapter("select OzelKod1 from STOKKARTI Group by OzelKod1", conn)
        Dim ds As DataSet = New DataSet
        da.Fill(ds, "STOKKARTI")
        Dim bs As BindingSource = New BindingSource(ds, "STOKKARTI")
        cmbstok1.DataSource = bs
        cmbstok1.DisplayMember = "OzelKod1"
    End Sub

    Sub OzelKod2Getir()

        Dim conn As SqlConnection = New SqlConnection()
        conn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=YOUR_DB_USER;password=" & My.Settings.SqlSifre & ";initial catalog={1};", _
                                                        Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        Dim da As SqlDataAdapter = New SqlDataAdapter("select OzelKod2 from STOKKARTI Group by OzelKod2", conn)
        Dim ds As DataSet = New DataSet
        da.Fill(ds, "STOKKARTI")
        Dim bs As BindingSource = New BindingSource(ds, "STOKKARTI")
        cmbstok2.DataSource = bs
        cmbstok2.DisplayMember = "OzelKod2"
    End Sub

    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        Step1.Show()
        Me.Hide()
    End Sub

    Private Sub btnileri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnileri.Click
        ' Step3's depot and route lists are filled before the form is shown, and its saved
        ' settings are applied after it is shown.
        Step3.DepoGetir()
        Step3.RutGetir()
        Step3.Show()
        Step3.AyarlariGetir()
        Me.Hide()
    End Sub

    Private Sub chkgrup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkgrup.CheckedChanged
        ' Each checkbox only toggles whether its combo can be used. The combo keeps its items and
        ' text while disabled.
        If chkgrup.Checked = True Then
            cmbgrup.Enabled = True
        Else
            cmbgrup.Enabled = False
        End If
    End Sub

    Private Sub chkuretici_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkuretici.CheckedChanged
        If chkuretici.Checked = True Then
            cmburetici.Enabled = True
        Else
            cmburetici.Enabled = False
        End If
    End Sub

    Private Sub chkok1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkok1.CheckedChanged
        If chkok1.Checked = True Then
            cmbstok1.Enabled = True
        Else
            cmbstok1.Enabled = False
        End If
    End Sub

    Private Sub chkok2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkok2.CheckedChanged
        If chkok2.Checked = True Then
            cmbstok2.Enabled = True
        Else
            cmbstok2.Enabled = False
        End If
    End Sub

    Private Sub Step2_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The wizard hides pages rather than closing them, so closing this page ends the
        ' application instead of leaving hidden forms running.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Restores this page from the template file only when Step1.sablonkullan is exactly "EVET".
    ''' Otherwise the controls are left unchanged.
    ''' </summary>
    Sub AyarlariGetir()
        'Seçenekleri okuyup geri getirmek

        If Step1.sablonkullan = "EVET" Then

            Dim satir As String

            Dim dosya As StreamReader = New StreamReader(Step1.dosyaadi)

            For sayac As Integer = 1 To 18
                satir = dosya.ReadLine
            Next

            'Burdan aşağısı formlara yerleştirme aşamasıdır.

            satir = dosya.ReadLine
            ' Only the exact text "Checked" ticks the box. Any other text, or Nothing once the
            ' file has ended, unticks it.
            If satir = "Checked" Then
                chkgrup.CheckState = CheckState.Checked
            Else
                chkgrup.CheckState = CheckState.Unchecked
            End If
            cmbgrup.Text = dosya.ReadLine

            satir = dosya.ReadLine
            If satir = "Checked" Then
                chkuretici.CheckState = CheckState.Checked
            Else
                chkuretici.CheckState = CheckState.Unchecked
            End If
            cmburetici.Text = dosya.ReadLine

            satir = dosya.ReadLine
            If satir = "Checked" Then
                chkok1.CheckState = CheckState.Checked
            Else
                chkok1.CheckState = CheckState.Unchecked
            End If
            cmbstok1.Text = dosya.ReadLine

            satir = dosya.ReadLine
            If satir = "Checked" Then
                chkok2.CheckState = CheckState.Checked
            Else
                chkok2.CheckState = CheckState.Unchecked
            End If
            cmbstok2.Text = dosya.ReadLine

            ' These last two checkboxes have no combo, so each takes a single line.
            satir = dosya.ReadLine
            If satir = "Checked" Then
                chkmiktarkontrol.CheckState = CheckState.Checked
            Else
                chkmiktarkontrol.CheckState = CheckState.Unchecked
            End If

            satir = dosya.ReadLine
            If satir = "Checked" Then
                chkdepovirmangonder.CheckState = CheckState.Checked
            Else
                chkdepovirmangonder.CheckState = CheckState.Unchecked
            End If

            dosya.Close()

        End If

    End Sub

End Class
