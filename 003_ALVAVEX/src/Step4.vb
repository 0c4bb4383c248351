' Fourth wizard step: loads the users of the company database into a combo box and, whenever the
' selected user changes, fills the series, number and default depot, seller, cash and POS boxes
' for that user. AyarGetir copies the TopluSeriNo flag from ADIGSABITLER into topluseri; when it
' is "E" the series come from the shared ADIGSABITLER row, otherwise from the user's own
' Kullanicilar row, and in both cases the defaults then come from KullaniciAyarlari keyed by
' txtkulno. Every query builds its own connection from Step1's server and company boxes and the
' saved SQL password. The back and next buttons hide this form rather than close it, and closing
' it ends the whole application.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data
Imports System.IO.Stream

Public Class Step4
    ''' <summary>
    ''' Bulk-series flag copied from ADIGSABITLER.TopluSeriNo by AyarGetir; only the exact value "E"
    ''' picks the shared series path, anything else, including Nothing before the first load, picks
    ''' the per-user path.
    ''' </summary>
    Public topluseri As String

    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click

        ' Hiding instead of closing keeps this form's boxes filled for when the user comes back;
        ' closing would end the program through Step4_FormClosed.
        Step3.Show()
        Me.Hide()

    End Sub

    Private Sub btnileri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnileri.Click

        ' Empty order, waybill, invoice and document numbers go forward as "1"; the series loaders
        ' turn a loaded "1" into an empty box, so on screen an empty box and 1 stand for the same
        ' first number.
        If txtsiparisno.Text = "" Then
            txtsiparisno.Text = "1"
        End If
        If txtirsaliyeno.Text = "" Then
            txtirsaliyeno.Text = "1"
        End If
        If txtfaturano.Text = "" Then
            txtfaturano.Text = "1"
        End If
        If txtbelgeno.Text = "" Then
            txtbelgeno.Text = "1"
        End If
        Step5.Show()
        Step5.lbladim.Text = "Aktarım Hazır..."
        Step5.lblbilgi.Text = "Aktarıma Başlamak İçin İleri ' yi Tıklayın"
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Loads every Kullanicilar row and binds both the combo and txtkulno to one BindingSource, so
    ''' choosing a user moves the shared position and pushes that user's No into txtkulno, which
    ''' raises txtkulno_TextChanged and reloads all per-user data.
    ''' </summary>
    Public Sub KullaniciGetir()

        'SqlDataAdapter ile DataSet'e kayıt alma
        Dim cnn As New SqlConnection

        ' The catalog is "Ent_" plus Step1's company text, so company ABC reads database Ent_ABC;
        ' Fill opens and closes the connection itself, so no explicit Open or Close is needed.
        cnn.ConnectionString = "Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;" & _
                               "uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";"

        Dim adp As New SqlDataAdapter("SELECT * FROM Kullanicilar", cnn)
        Dim ds As New DataSet()

        adp.Fill(ds, "Kullanicilar")

        Dim bsMain As New BindingSource(ds, "Kullanicilar")

        cmbkullanici.DataSource = bsMain
        cmbkullanici.DisplayMember = "GirisAdi"
        ' The combo shows the login name while its value carries No, the key every other per-user
        ' query filters on.
        cmbkullanici.ValueMember = "No"

        ' Clearing first keeps a repeated call from adding a second Text binding to txtkulno,
        ' which WinForms rejects with an exception.
        txtkulno.DataBindings.Clear()
        txtkulno.DataBindings.Add(New Binding("Text", bsMain, "No", True))

    End Sub

    ''' <summary>
    ''' Picks the series source from the flag already held in topluseri, so AyarGetir must have run
    ''' first; the defaults are loaded the same way in both branches.
    ''' </summary>
    Public Sub KullaniciBilgileriGetir()
        If topluseri = "E" Then
            TopluSeriGetir()
            KullaniciVarsayilanGetir()
        Else
            KullaniciSeriGetir()
            KullaniciVarsayilanGetir()
        End If

    End Sub

    ''' <summary>
    ''' Reads only the first ADIGSABITLER row, so the table must hold at least one row or Rows(0)
    ''' throws; its TopluSeriNo value decides which series path later calls take.
    ''' </summary>
    Public Sub AyarGetir()

        'Dataset ile Bind qilmadan direk datatable cekip datarow tanımlamak
        Dim dtx As New DataTable
        Dim dx As DataRow
        'SqlDataAdapter ile DataSet'e kayıt alma
        Dim cnn As New SqlConnection

        cnn.ConnectionString = "Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;" & _
                               "uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";"

        Dim adp As New SqlDataAdapter("SELECT * FROM ADIGSABITLER", cnn)
        Dim ds As New DataSet()

        adp.Fill(ds, "ADIGSABITLER")

        dtx = ds.Tables("ADIGSABITLER")
        dx = dtx.Rows(0)


        ' ToString turns a DBNull into an empty string, which the later "E" checks send down the
        ' per-user path.
        topluseri = dx("TopluSeriNo").ToString

    End Sub


    ''' <summary>
    ''' Fills the series and number boxes from the shared ADIGSABITLER row by binding each box and
    ''' then clearing the binding: adding a Binding copies the current row value into Text, and
    ''' clearing leaves that text behind without keeping the box linked, so later edits do not write
    ''' back to the DataSet.
    ''' </summary>
    Public Sub TopluSeriGetir()

        'SqlDataAdapter ile DataSet'e kayıt alma
        Dim cnn As New SqlConnection

        cnn.ConnectionString = "Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;" & _
                               "uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";"

        Dim adp As New SqlDataAdapter("SELECT * FROM ADIGSABITLER", cnn)
        Dim ds As New DataSet()

        adp.Fill(ds, "ADIGSABITLER")

        Dim bsMain As New BindingSource(ds, "ADIGSABITLER")

        ' Order and document numbers have no bound column; they are seeded with "1" here and the
        ' "1" checks below blank them again, so every call leaves both empty while the order
        ' series stays "A1".
        txtsiparisseri.Text = "A1"
        txtsiparisno.Text = "1"
        txtbelgeno.Text = "1"

        txtfaturaseri.DataBindings.Add(New Binding("Text", bsMain, "FatSerNo", True))
        txtfaturano.DataBindings.Add(New Binding("Text", bsMain, "FATURANO", True))
        txtirsaliyeseri.DataBindings.Add(New Binding("Text", bsMain, "IrsSerNo", True))
        txtirsaliyeno.DataBindings.Add(New Binding("Text", bsMain, "IrsaliyeNo", True))
        txtbordrono.DataBindings.Add(New Binding("Text", bsMain, "BORDRONO", True))
        txtportfoyno.DataBindings.Add(New Binding("Text", bsMain, "PORTFOYNO", True))

        ' Clearing after every Add is what lets the next call add the same bindings again without
        ' a duplicate-binding error.
        txtfaturano.DataBindings.Clear()
        txtfaturaseri.DataBindings.Clear()
        txtirsaliyeno.DataBindings.Clear()
        txtirsaliyeseri.DataBindings.Clear()
        txtbordrono.DataBindings.Clear()
        txtportfoyno.DataBindings.Clear()

        ' A number equal to "1" is shown as empty; for example a FATURANO of 1 leaves txtfaturano
        ' blank, and btnileri_Click later turns the blank back into "1", while a value such as 57
        ' passes through unchanged.
        If txtsiparisno.Text = "1" Then
            txtsiparisno.Text = ""
        End If
        If txtirsaliyeno.Text = "1" Then
            txtirsaliyeno.Text = ""
        End If
        If txtfaturano.Text = "1" Then
            txtfaturano.Text = ""
        End If
        If txtbelgeno.Text = "1" Then
            txtbelgeno.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same copy-then-unbind steps and "1" blanking as TopluSeriGetir, but the source row is the
    ''' selected user's Kullanicilar row.
    ''' </summary>
    Public Sub KullaniciSeriGetir()

        'SqlDataAdapter ile DataSet'e kayıt alma
        Dim cnn As New SqlConnection

        cnn.ConnectionString = "Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;" & _
                               "uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";"

        ' Without bulk series each user keeps his own series and numbers, in the same columns as
        ' ADIGSABITLER, on his own Kullanicilar row.
        Dim adp As New SqlDataAdapter("SELECT * FROM Kullanicilar WHERE No=@No", cnn)
        ' The parameter value is the text of txtkulno, which the user binding from KullaniciGetir
        ' keeps equal to the selected user's No.
        adp.SelectCommand.Parameters.AddWithValue("@No", txtkulno.Text)
        Dim ds As New DataSet()

        adp.Fill(ds, "Kullanicilar")

        Dim bsMain As New BindingSource(ds, "Kullanicilar")

        txtsiparisseri.Text = "A1"
        txtsiparisno.Text = "1"
        txtbelgeno.Text = "1"

        txtfaturaseri.DataBindings.Add(New Binding("Text", bsMain, "FatSerNo", True))
        txtfaturano.DataBindings.Add(New Binding("Text", bsMain, "FATURANO", True))
        txtirsaliyeseri.DataBindings.Add(New Binding("Text", bsMain, "IrsSerNo", True))
        txtirsaliyeno.DataBindings.Add(New Binding("Text", bsMain, "IrsaliyeNo", True))
        txtbordrono.DataBindings.Add(New Binding("Text", bsMain, "BORDRONO", True))
        txtportfoyno.DataBindings.Add(New Binding("Text", bsMain, "PORTFOYNO", True))

        txtfaturano.DataBindings.Clear()
        txtfaturaseri.DataBindings.Clear()
        txtirsaliyeno.DataBindings.Clear()
        txtirsaliyeseri.DataBindings.Clear()
        txtbordrono.DataBindings.Clear()
        txtportfoyno.DataBindings.Clear()

        If txtsiparisno.Text = "1" Then
            txtsiparisno.Text = ""
        End If
        If txtirsaliyeno.Text = "1" Then
            txtirsaliyeno.Text = ""
        End If
        If txtfaturano.Text = "1" Then
            txtfaturano.Text = ""
        End If
        If txtbelgeno.Text = "1" Then
            txtbelgeno.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' The branch is chosen from topluseri as it stood before this event; AyarGetir then reloads
    ''' the flag, so a changed TopluSeriNo only affects the next event.
    ''' </summary>
    Private Sub cmbkullanici_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbkullanici.SelectedIndexChanged
        If topluseri = "E" Then
            AyarGetir()
            TopluSeriGetir()
            KullaniciVarsayilanGetir()

        Else
            AyarGetir()
            KullaniciSeriGetir()
            KullaniciVarsayilanGetir()
        End If
    End Sub

    ''' <summary>
    ''' Called last in every reload path, after the series boxes have been filled.
    ''' </summary>
    Public Sub KullaniciVarsayilanGetir()

        ' Each loader reads txtkulno separately and leaves its boxes empty if its setting row is
        ' missing.
        DepoGetir()
        SaticiGetir()
        KasaGetir()
        PosKoduGetir()
        PosAdiGetir()

    End Sub

    Public Sub DepoGetir()

        'SqlDataAdapter ile DataSet'e kayıt alma
        If txtkulno.Text = "" Then
            ' A blank user number falls back to user 1; setting txtkulno here raises
            ' txtkulno_TextChanged, which runs the full reload once more before this query goes
            ' on.
            txtkulno.Text = "1"
        End If

        ' Ayar names the setting and KullaniciNo the user; only the first matching row is used,
        ' and its Deger column holds the value.
        Dim sor As String = "select * from KullaniciAyarlari Where Ayar='Varsayılan Depo' and KullaniciNo=@KullaniciNo"

        Dim dt As New DataTable
        Dim d As DataRow
        'SqlDataAdapter ile DataSet'e kayıt alma
        Dim cnn As New SqlConnection

        cnn.ConnectionString = "Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;" & _
                               "uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";"

        Dim adp As New SqlDataAdapter(sor, cnn)
        adp.SelectCommand.Parameters.AddWithValue("@KullaniciNo", txtkulno.Text)
        Dim ds As New DataSet()

        adp.Fill(ds, "KullaniciAyarlari")

        dt = ds.Tables("KullaniciAyarlari")
        ' When the user has no row for this setting, the depot boxes are left empty.
        If dt.Rows.Count = 0 Then
            txtdepokodu.Text = ""
            txtdepoadi.Text = ""
            Exit Sub
        End If
        d = dt.Rows(0)

        ' The code box and the name box both receive the same Deger text, since only one setting
        ' row is read.
        txtdepokodu.Text = d("Deger").ToString
        txtdepoadi.Text = d("Deger").ToString

    End Sub

    ''' <summary>
    ''' Seller code and name come from two separate setting rows, each loaded by its own query.
    ''' </summary>
    Public Sub SaticiGetir()

        SaticiKoduGetir()
        SaticiAdiGetir()

    End Sub

    ''' <summary>
    ''' Same steps as DepoGetir for the seller code setting: a missing row blanks only
    ''' txtsaticikodu, otherwise it receives Deger.
    ''' </summary>
    Private Sub SaticiKoduGetir()

        'SqlDataAdapter ile DataSet'e kayıt alma
        If txtkulno.Text = "" Then
            txtkulno.Text = "1"
        End If

        Dim sor As String = "select * from KullaniciAyarlari Where Ayar='Varsayılan Satıcı Kodu' and KullaniciNo=@KullaniciNo"

        Dim dt As New DataTable
        Dim d As DataRow
        'SqlDataAdapter ile DataSet'e kayıt alma
        Dim cnn As New SqlConnection

        cnn.ConnectionString = "Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;" & _
                               "uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";"

        Dim adp As New SqlDataAdapter(sor, cnn)
        adp.SelectCommand.Parameters.AddWithValue("@KullaniciNo", txtkulno.Text)
        Dim ds As New DataSet()

        adp.Fill(ds, "KullaniciAyarlari")

        dt = ds.Tables("KullaniciAyarlari")
        If dt.Rows.Count = 0 Then
            txtsaticikodu.Text = ""
            Exit Sub
        End If
        d = dt.Rows(0)

        txtsaticikodu.Text = d("Deger").ToString

    End Sub

    ''' <summary>
    ''' A row is found only when the stored Ayar text matches the literal in this query character
    ''' for character.
    ''' </summary>
    Private Sub SaticiAdiGetir()

        'SqlDataAdapter ile DataSet'e kayıt alma
        If txtkulno.Text = "" Then
            txtkulno.Text = "1"
        End If

        Dim sor As String = "select * from KullaniciAyarlari Where Ayar='Varsayilan Satıcı Adı' and KullaniciNo=@KullaniciNo"

        Dim dt As New DataTable
        Dim d As DataRow
        'SqlDataAdapter ile DataSet'e kayıt alma
        Dim cnn As New SqlConnection

        cnn.ConnectionString = "Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;" & _
                               "uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";"

        Dim adp As New SqlDataAdapter(sor, cnn)
        adp.SelectCommand.Parameters.AddWithValue("@KullaniciNo", txtkulno.Text)
        Dim ds As New DataSet()

        adp.Fill(ds, "KullaniciAyarlari")

        dt = ds.Tables("KullaniciAyarlari")
        If dt.Rows.Count = 0 Then
            txtsaticiadi.Text = ""
            Exit Sub
        End If
        d = dt.Rows(0)

        txtsaticiadi.Text = d("Deger").ToString

    End Sub

    ''' <summary>
    ''' Cash code and name are loaded from separate settings, like the seller pair.
    ''' </summary>
    Public Sub KasaGetir()

        KasaKoduGetir()
        KasaAdiGetir()

    End Sub

    Private Sub KasaKoduGetir()

        'SqlDataAdapter ile DataSet'e kayıt alma
        If txtkulno.Text = "" Then
            txtkulno.Text = "1"
        End If

        Dim sor As String = "select * from KullaniciAyarlari Where Ayar='Varsayılan Kasa Kodu' and KullaniciNo=@KullaniciNo"

        Dim dt As New DataTable
        Dim d As DataRow
        'SqlDataAdapter ile DataSet'e kayıt alma
        Dim cnn As New SqlConnection

        cnn.ConnectionString = "Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;" & _
                               "uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";"

        Dim adp As New SqlDataAdapter(sor, cnn)
        adp.SelectCommand.Parameters.AddWithValue("@KullaniciNo", txtkulno.Text)
        Dim ds As New DataSet()

        adp.Fill(ds, "KullaniciAyarlari")

        dt = ds.Tables("KullaniciAyarlari")
        If dt.Rows.Count = 0 Then
            txtkasakodu.Text = ""
            Exit Sub
        End If
        d = dt.Rows(0)

        txtkasakodu.Text = d("Deger").ToString

    End Sub

    Private Sub KasaAdiGetir()

        'SqlDataAdapter ile DataSet'e kayıt alma
        If txtkulno.Text = "" Then
            txtkulno.Text = "1"
        End If

        Dim sor As String = "select * from KullaniciAyarlari Where Ayar='Varsayılan Kasa Adi' and KullaniciNo=@KullaniciNo"

        Dim dt As New DataTable
        Dim d As DataRow
        'SqlDataAdapter ile DataSet'e kayıt alma
        Dim cnn As New SqlConnection

        cnn.ConnectionString = "Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;" & _
                               "uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";"

        Dim adp As New SqlDataAdapter(sor, cnn)
        adp.SelectCommand.Parameters.AddWithValue("@KullaniciNo", txtkulno.Text)
        Dim ds As New DataSet()

        adp.Fill(ds, "KullaniciAyarlari")

        dt = ds.Tables("KullaniciAyarlari")
        If dt.Rows.Count = 0 Then
            txtkasaadi.Text = ""
            Exit Sub
        End If
        d = dt.Rows(0)

        txtkasaadi.Text = d("Deger").ToString

    End Sub

    ''' <summary>
    ''' The POS boxes are filled from the Visa cash settings, the code here and the name in
    ''' PosAdiGetir.
    ''' </summary>
    Public Sub PosKoduGetir()

        'SqlDataAdapter ile DataSet'e kayıt alma
        If txtkulno.Text = "" Then
            txtkulno.Text = "1"
        End If

        Dim sor As String = "select * from KullaniciAyarlari Where Ayar='Varsayılan Visa Kasa Kodu' and KullaniciNo=@KullaniciNo"

        Dim dt As New DataTable
        Dim d As DataRow
        'SqlDataAdapter ile DataSet'e kayıt alma
        Dim cnn As New SqlConnection

        cnn.ConnectionString = "Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;" & _
                               "uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";"

        Dim adp As New SqlDataAdapter(sor, cnn)
        adp.SelectCommand.Parameters.AddWithValue("@KullaniciNo", txtkulno.Text)
        Dim ds As New DataSet()

        adp.Fill(ds, "KullaniciAyarlari")

        dt = ds.Tables("KullaniciAyarlari")
        If dt.Rows.Count = 0 Then
            txtposkodu.Text = ""
            Exit Sub
        End If
        d = dt.Rows(0)

        txtposkodu.Text = d("Deger").ToString

    End Sub

    Public Sub PosAdiGetir()

        'SqlDataAdapter ile DataSet'e kayıt alma
        If txtkulno.Text = "" Then
            txtkulno.Text = "1"
        End If

        Dim sor As String = "select * from KullaniciAyarlari Where Ayar='Varsayılan Visa Kasa Adi' and KullaniciNo=@KullaniciNo"

        Dim dt As New DataTable
        Dim d As DataRow
        'SqlDataAdapter ile DataSet'e kayıt alma
        Dim cnn As New SqlConnection

        cnn.ConnectionString = "Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;" & _
                               "uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";"

        Dim adp As New SqlDataAdapter(sor, cnn)
        adp.SelectCommand.Parameters.AddWithValue("@KullaniciNo", txtkulno.Text)
        Dim ds As New DataSet()

        adp.Fill(ds, "KullaniciAyarlari")

        dt = ds.Tables("KullaniciAyarlari")
        If dt.Rows.Count = 0 Then
            txtposadi.Text = ""
            Exit Sub
        End If
        d = dt.Rows(0)

        txtposadi.Text = d("Deger").ToString

    End Sub

    ''' <summary>
    ''' Fires whenever txtkulno changes, including when the user binding moves to another row and
    ''' when a loader sets it to "1", so each such change repeats the whole reload; the branch again
    ''' uses topluseri from before AyarGetir runs.
    ''' </summary>
    Private Sub txtkulno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkulno.TextChanged
        If topluseri = "E" Then
            AyarGetir()
            TopluSeriGetir()
            KullaniciVarsayilanGetir()

        Else
            AyarGetir()
            KullaniciSeriGetir()
            KullaniciVarsayilanGetir()
        End If
    End Sub


    ''' <summary>
    ''' Forms left hidden keep a WinForms application running, so closing this one ends the
    ''' application explicitly.
    ''' </summary>
    Private Sub Step4_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

    ''' <summary>
    ''' When Step1 reports a template in use, reads the file named in Step1.dosyaadi, skips its
    ''' first 31 lines and puts the 32nd into the user combo's text; a shorter file yields Nothing
    ''' for that line.
    ''' </summary>
    Public Sub AyarlariGetir()

        'Dosyadan Şablon okuma
        If Step1.sablonkullan = "EVET" Then
            Dim sablonoku As String
            Dim sablon As New System.IO.StreamReader(Step1.dosyaadi)
            For i As Integer = 1 To 31
                sablonoku = sablon.ReadLine
            Next
            ' Setting the combo text selects an exactly matching user if there is one, which
            ' raises SelectedIndexChanged and so reloads that user's data.
            Me.cmbkullanici.Text = sablon.ReadLine

            sablon.Close()

        End If

    End Sub

End Class
