' Reads a server name and a company code from an ini file, then fills this wizard step's filter
' controls from that company's database. The load handler must call iniOku before the other
' loaders, because each loader builds its connection string from the two text boxes that iniOku
' sets. Four loaders bind combo boxes to query results. DepoGetir lists the group rows of type 'D'
' in a checked list, and DepolariGetir turns the checked entries into an SQL "in" clause. Each
' checkbox handler enables or disables its matching combo box.
Imports System.Data.SqlClient.SqlConnection
Imports System.Data.SqlClient
Public Class Step2
    Private Sub iniOku()
        Dim sira, index As String
        Dim satir As String
        ' The file needs at least three lines, and the second and third need at least seven
        ' characters. Otherwise ReadLine returns Nothing or Substring throws.
        Using oku As New System.IO.StreamReader("C:\EntegreSQL\Aktarim.ini")
        ' The first line is read only to skip it.
        sira = oku.ReadLine()
        satir = oku.ReadLine()
        ' Substring(7) keeps only the text after a seven-character prefix. A line of seven prefix
        ' characters followed by "01" gives "01".
        txtsunucu.Text = satir.Substring(7)
        satir = oku.ReadLine()
        txtsirket.Text = satir.Substring(7)
        oku.Close()
        End Using
    End Sub
    Sub StokGrupGetir()
        Dim BaglantiAdresi As New SqlClient.SqlConnection
        ' The catalog is the company code with "Ent_" in front, so code "01" opens database
        ' "Ent_01".
        BaglantiAdresi.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", txtsunucu.Text, "Ent_" & txtsirket.Text)
        Dim adapter As SqlDataAdapter = New SqlDataAdapter("SELECT * FROM GRUP WHERE Turu='G'", BaglantiAdresi)
        Dim dset As DataSet = New DataSet
        ' Fill opens and closes the connection itself, so the connection is never opened
        ' explicitly here.
        adapter.Fill(dset, "GRUP")
        Dim bm As BindingSource = New BindingSource(dset, "GRUP")
        cmbgrup.DataSource = bm
        cmbgrup.DisplayMember = "GrupAdi"
    End Sub
    Sub UreticiGetir()
        Dim BaglantiAdresi As New SqlClient.SqlConnection
        BaglantiAdresi.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", txtsunucu.Text, "Ent_" & txtsirket.Text)
        Dim adapter As SqlDataAdapter = New SqlDataAdapter("SELECT * FROM GRUP WHERE Turu='U'", BaglantiAdresi)
        Dim dset As DataSet = New DataSet
        adapter.Fill(dset, "GRUP")
        Dim bm As BindingSource = New BindingSource(dset, "GRUP")
        cmburetici.DataSource = bm
        cmburetici.DisplayMember = "GrupAdi"
    End Sub
    Sub OzelKod1Getir()
        Dim BaglantiAdresi As New SqlClient.SqlConnection
        BaglantiAdresi.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", txtsunucu.Text, "Ent_" & txtsirket.Text)
        ' Grouping on OzelKod1 yields each distinct value once for the combo list.
        Dim adapter As SqlDataAdapter = New SqlDataAdapter("select OzelKod1 from STOKKARTI Group by OzelKod1", BaglantiAdresi)
        Dim dset As DataSet = New DataSet
        adapter.Fill(dset, "STOKKARTI")
        Dim bm As BindingSource = New BindingSource(dset, "STOKKARTI")
        cmbstok1.DataSource = bm
        cmbstok1.DisplayMember = "OzelKod1"
    End Sub
    Sub OzelKod2Getir()
        Dim BaglantiAdresi As New SqlClient.SqlConnection
        BaglantiAdresi.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", txtsunucu.Text, "Ent_" & txtsirket.Text)
        Dim adapter As SqlDataAdapter = New SqlDataAdapter("select OzelKod2 from STOKKARTI Group by OzelKod2", BaglantiAdresi)
        Dim dset As DataSet = New DataSet
        adapter.Fill(dset, "STOKKARTI")
        Dim bm As BindingSource = New BindingSource(dset, "STOKKARTI")
        cmbstok2.DataSource = bm
        cmbstok2.DisplayMember = "OzelKod2"
    End Sub
    Sub DepoGetir()
        ' Clearing first keeps a repeated call from adding each depot twice.
        chkdepolar.Items.Clear()
        Dim BaglantiAdresi As New SqlClient.SqlConnection
        BaglantiAdresi.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", txtsunucu.Text, "Ent_" & txtsirket.Text)
        Dim adapter As SqlDataAdapter = New SqlDataAdapter("SELECT * FROM GRUP WHERE Turu='D'", BaglantiAdresi)
        Dim dset As DataSet = New DataSet
        Dim X As Integer
        adapter.Fill(dset, "GRUP")
        Dim bm As BindingSource = New BindingSource(dset, "GRUP")
        X = bm.Count
        bm.MoveFirst()
        Dim i As Integer
        ' The loop steps the BindingSource through its rows by position, one row per pass. Each
        ' GrupAdi is added unchecked.
        For i = 1 To X
            Dim drv As DataRowView
            drv = bm.Current
            chkdepolar.Items.Add(drv.Item("GrupAdi"), False)
            bm.MoveNext()
        Next
    End Sub
    Function DepolariGetir() As String
        Dim i As Integer
        Dim mychecklist As String
        ' In VB an unassigned string compares equal to "". That means the first checked item gets
        ' no leading comma, and the function returns Nothing when no box is checked.
        Dim j As Integer = chkdepolar.Items.Count
        For i = 0 To j - 1
            If chkdepolar.GetItemCheckState(i) = CheckState.Checked Then
                If mychecklist <> "" Then
                    mychecklist += " ,"
                End If
                ' Single quotes are doubled so a name can sit inside an SQL string literal. With
                ' "Ana" and "O'Depo" checked, the list becomes " 'Ana'  , 'O''Depo' ".
                mychecklist = mychecklist + " " + "'" & chkdepolar.Items(i).ToString().Replace("'", "''") & "' "
            End If
        Next
        If mychecklist <> "" Then
            ' The previous example yields " And GrupAdi in ( 'Ana'  , 'O''Depo' )", ready to
            ' append to a WHERE clause.
            mychecklist = " And GrupAdi in (" + mychecklist + ")"
        End If
        Return (mychecklist)
    End Function
    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        Application.Exit()
    End Sub

    Private Sub btnileri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnileri.Click
        ' Step1 is shown and this form is only hidden, so its control values stay in place.
        Step1.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Each combo box is usable only while its checkbox is ticked, as in the three handlers below.
    ''' </summary>
    Private Sub chkgrup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkgrup.CheckedChanged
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
        ' Closing this form ends the whole application, including hidden forms such as Step1.
        Application.Exit()
    End Sub

    Private Sub Step2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' iniOku must run first. The loaders after it read txtsunucu and txtsirket to build their
        ' connections.
        iniOku()
        StokGrupGetir()
        UreticiGetir()
        OzelKod1Getir()
        OzelKod2Getir()
        DepoGetir()
    End Sub

End Class
