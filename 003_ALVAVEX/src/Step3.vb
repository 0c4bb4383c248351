Imports System.Data.SqlClient
Imports System.IO

Public Class Step3

    ''' <summary>
    ''' Depots are the GRUP rows of Turu 'D'. The depot is chosen and saved by its name (GrupAdi),
    ''' which is what Vstk_DepoDurumlari and the depot transfers hold in their Depo column.
    ''' </summary>
    Sub DepoGetir()

        Dim conn As SqlConnection = New SqlConnection()
        conn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", _
                                                        Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        Dim da As SqlDataAdapter = New SqlDataAdapter("SELECT * FROM GRUP WHERE Turu=@Turu", conn)
        da.SelectCommand.Parameters.AddWithValue("@Turu", "D")
        Dim ds As DataSet = New DataSet
        da.Fill(ds, "GRUP")
        Dim bs As BindingSource = New BindingSource(ds, "GRUP")
        cmbdepo.DataSource = bs
        cmbdepo.DisplayMember = "GrupAdi"
    End Sub

    ''' <summary>
    ''' One item per route name; Step5 reads the checked names and loads each route's stops.
    ''' </summary>
    Sub RutGetir()
        ' The list is cleared first so that coming back to this step does not list a route twice.
        chkrutlar.Items.Clear()

        Dim conn As SqlConnection = New SqlConnection()
        conn.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", _
                                                        Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        Dim da As SqlDataAdapter = New SqlDataAdapter("SELECT RutAdi FROM Rut GROUP BY RutAdi", conn)
        Dim ds As DataSet = New DataSet
        da.Fill(ds, "Rut")
        For Each dr As DataRow In ds.Tables("Rut").Rows
            chkrutlar.Items.Add(dr("RutAdi").ToString, False)
        Next
    End Sub

    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        Step2.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Step4 is filled before it is shown and its saved user is applied after Show, as Step1 and
    ''' Step2 do for the steps after them.
    ''' </summary>
    Private Sub btnileri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnileri.Click
        Step4.KullaniciGetir()
        Step4.AyarGetir()
        Step4.KullaniciBilgileriGetir()
        Step4.Show()
        Step4.AyarlariGetir()
        Me.Hide()
    End Sub

    Private Sub Step3_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

    Sub AyarlariGetir()
        'Seçenekleri okuyup geri getirmek

        If Step1.sablonkullan = "EVET" Then

            Dim satir As String

            Using dosya As StreamReader = New StreamReader(Step1.dosyaadi)

            For sayac As Integer = 1 To 28
                satir = dosya.ReadLine
            Next

            ' Lines 29-31: the depot name and the cheque due-date range, as Step5 writes them.
            cmbdepo.Text = dosya.ReadLine
            dtvadebas.Text = dosya.ReadLine
            dtvadeson.Text = dosya.ReadLine

            dosya.Close()
            End Using

        End If

    End Sub

End Class
