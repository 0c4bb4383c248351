' Moves records from the handheld terminal's local dataset into the company database on SQL
' Server, then empties the local tables. Form1_Load fills the local tables and links header rows
' to their detail lines through BindingSource filters on PocketIslemNo. Two PositionChanged
' handlers keep those links current as the header position moves. Button2_Click drives the
' transfer: iniOku must run first because every connection string is built from the shared sunucu
' and sirket fields it sets, and the transfer routines then run in a fixed order. The number
' routines hand out values through shared fields (ISLEMNO, TAHSILATISLEMNO, BORDRONO, PORTFOYNO,
' MUSNO), and a failing step rethrows so the sequence stops before the local tables are emptied.
Imports System.Data.SqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the local tables first, then narrows each header BindingSource by HareketTuru and each
    ''' detail BindingSource to the PocketIslemNo of its current header row; the filters depend on
    ''' the rows the fills loaded.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TBLCARIBARKODLARITableAdapter.Fill(Me.PocketDataDataSet.TBLCARIBARKODLARI)
        Me.TBLCARIBARKODLARITableAdapter.Fill(Me.PocketDataDataSet.TBLCARIBARKODLARI)
        Me.TBLCARIBARKODLARITableAdapter.Fill(Me.PocketDataDataSet.TBLCARIBARKODLARI)
        Me.TBLCARICLUBKARTTableAdapter.Fill(Me.PocketDataSet.TBLCARICLUBKART)
        Me.TBLDEPOHARDETBAGTableAdapter.Fill(Me.PocketDataSet.TBLDEPOHARDETBAG)
        Me.TBLSTOKKARTLARITableAdapter.Fill(Me.PocketDataSet.TBLSTOKKARTLARI)
        Me.TBLYETKILERTableAdapter.Fill(Me.PocketDataSet.TBLYETKILER)
        Me.TBLKASAHAREKETLERITableAdapter.Fill(Me.PocketDataSet.TBLKASAHAREKETLERI)
        Me.TBLKASATableAdapter.Fill(Me.PocketDataSet.TBLKASA)
        Me.TBLKASATableAdapter.Fill(Me.PocketDataSet.TBLKASA)
        Me.TBLSABITLERTableAdapter.Fill(Me.PocketDataSet.TBLSABITLER)
        Me.TBLZIYARETTableAdapter.Fill(Me.PocketDataSet.TBLZIYARET)
        Me.TBLGELIRGIDERTableAdapter.Fill(Me.PocketDataSet.TBLGELIRGIDER)
        Me.TBLSTOKHARDETBAGTableAdapter.Fill(Me.PocketDataSet.TBLSTOKHARDETBAG)
        Me.TBLCEKSENETTableAdapter.Fill(Me.PocketDataSet.TBLCEKSENET)
        Me.TBLBORDROTableAdapter.Fill(Me.PocketDataSet.TBLBORDRO)
        Me.TBLCARIISLEMLERTableAdapter.Fill(Me.PocketDataSet.TBLCARIISLEMLER)
        Me.TBLCARIKARTLARTableAdapter.Fill(Me.PocketDataSet.TBLCARIKARTLAR)
        Me.TBLSTOKHARTableAdapter.Fill(Me.PocketDataSet.TBLSTOKHAR)
        Me.TBLCARIBARKODLARITableAdapter.Fill(Me.PocketDataDataSet.TBLCARIBARKODLARI)
        TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='D'"
        Dim RecordCount As Integer = 0
        ' The count is taken before this method sets a PocketIslemNo filter on
        ' TBLSTOKHARBindingSource, but the PositionChanged handler has already filtered it to the lines
        ' of the current TBLSTOKHARDETBAG row. If that row has lines, the 'D' rows are shown, otherwise
        ' the 'F' rows.
        RecordCount = TBLSTOKHARBindingSource.Count
        ' A count of 0 selects 'F'. It also comes out as 0 when the handler has set the
        ' PocketIslemNo=-1 filter because no 'D' row was current.
        If RecordCount > 0 Then
            TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='D'"
        Else
            TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='F'"
        End If
        ' The second header source holds the 'S' rows and drives TBLSTOKHARBindingSource1 through
        ' its own PositionChanged handler.
        TBLSTOKHARDETBAGBindingSource1.Filter = "HareketTuru='S'"

        Dim ID, ID1, ID2, ID3, ID4, ID5, ID6, ID7 As Integer
        ' With at least one 'S' row, the detail filter is built from the current row's number;
        ' PocketIslemNo 57 gives "PocketIslemNo=57".
        ID7 = TBLSTOKHARDETBAGBindingSource1.Count
        If ID7 > 0 Then
            Dim rowView1 As DataRowView
            rowView1 = TBLSTOKHARDETBAGBindingSource1.Current
            ID6 = rowView1("PocketIslemNo")
            TBLSTOKHARBindingSource1.Filter = "PocketIslemNo=" & ID6
        End If


        ' Reads the header count after the final 'D' or 'F' filter, so the detail filter follows
        ' whichever type is shown.
        ID5 = TBLSTOKHARDETBAGBindingSource.Count
        If ID5 > 0 Then
            Dim rowView0 As DataRowView
            rowView0 = TBLSTOKHARDETBAGBindingSource.Current
            ID4 = rowView0("PocketIslemNo")
            TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & ID4
        End If

        ' TBLCEKSENETBindingSource is narrowed to the lines of the current TBLBORDRO row; with no
        ' TBLBORDRO rows its filter is left unset.
        ID2 = TBLBORDROBindingSource.Count
        If ID2 > 0 Then
            Dim rowView As DataRowView
            rowView = TBLBORDROBindingSource.Current
            ID1 = rowView("PocketIslemNo")
            TBLCEKSENETBindingSource.Filter = "PocketIslemNo=" & ID1
        End If
        ' Runs after the step above and writes the same TBLSTOKHARBindingSource filter, so when
        ' TBLDEPOHARDETBAG has rows its current PocketIslemNo is the one that stays in effect.
        ID3 = TBLDEPOHARDETBAGBindingSource.Count
        If ID3 > 0 Then
            Dim rowView4 As DataRowView
            rowView4 = TBLDEPOHARDETBAGBindingSource.Current
            ID = rowView4("PocketIslemNo")
            TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & ID
        End If
    End Sub
    ''' <summary>
    ''' Keeps TBLSTOKHARBindingSource on the lines of the current TBLSTOKHARDETBAG row. Each fill,
    ''' filter change or move of that source brings it back here.
    ''' </summary>
    Private Sub TBLSTOKHARDETBAGBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBLSTOKHARDETBAGBindingSource.PositionChanged
        Dim ID3, ID As Integer
        ID3 = TBLSTOKHARDETBAGBindingSource.Count
        ' Under Mono a Fill raises PositionChanged once with Position -1 while the rows are already there, and
        ' Current cannot be read then; the next PositionChanged brings the first row.
        If ID3 > 0 And TBLSTOKHARDETBAGBindingSource.Position >= 0 Then
            Dim rowView4 As DataRowView
            rowView4 = TBLSTOKHARDETBAGBindingSource.Current
            ID = rowView4("PocketIslemNo")
            TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & ID
        Else
            ' With no usable current row the filter is set to PocketIslemNo -1 instead of keeping
            ' the lines of the previous header.
            TBLSTOKHARBindingSource.Filter = "PocketIslemNo=-1"
        End If
    End Sub
    ''' <summary>
    ''' Same pairing for the 'S' headers: TBLSTOKHARDETBAGBindingSource1 drives
    ''' TBLSTOKHARBindingSource1.
    ''' </summary>
    Private Sub TBLSTOKHARDETBAGBindingSource1_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBLSTOKHARDETBAGBindingSource1.PositionChanged
        Dim ID3, ID As Integer
        ID3 = TBLSTOKHARDETBAGBindingSource1.Count
        ' Position -1 with rows: as in the handler above.
        If ID3 > 0 And TBLSTOKHARDETBAGBindingSource1.Position >= 0 Then
            Dim rowView4 As DataRowView
            rowView4 = TBLSTOKHARDETBAGBindingSource1.Current
            ID = rowView4("PocketIslemNo")
            TBLSTOKHARBindingSource1.Filter = "PocketIslemNo=" & ID
        Else
            TBLSTOKHARBindingSource1.Filter = "PocketIslemNo=-1"
        End If
    End Sub

    ''' <summary>
    ''' Reads Aktarim.ini by position: the first line is skipped and the next four give sunucu,
    ''' sirket, KULNO and KULADI after cutting off 7, 7, 12 and 13 leading characters. A 10
    ''' character line cut at 7 keeps its last 3 characters. pbaktif is stepped from 1 to 6 as each
    ''' line is read.
    ''' </summary>
    Private Sub iniOku()
        Try
            pbaktif.Value = 0
            pbaktif.Maximum = 6
            pbaktif.Value = 1
            Using dosya As New System.IO.StreamReader("C:\SBSNET\Aktarim.ini")
            pbaktif.Value = 2
            Dim s As String = dosya.ReadLine()
            pbaktif.Value = 3
            ' A missing line makes ReadLine return Nothing, and a line shorter than the cut makes
            ' Substring throw; both land in the Catch below.
            sunucu = dosya.ReadLine().Substring(7)
            pbaktif.Value = 4
            sirket = dosya.ReadLine().Substring(7)
            pbaktif.Value = 5
            KULNO = dosya.ReadLine().Substring(12)
            pbaktif.Value = 6
            KULADI = dosya.ReadLine().Substring(13)
            dosya.Close()
            End Using

        Catch ex As Exception
            MsgBox("Aktarim.ini dosyası okunamıyor. Dosyanın C:\SBSNET\Aktarim.ini yolunda olduğundan emin olunuz.")
            ' Rethrown after the message, so Button2_Click stops before any transfer routine runs.
            Throw
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Msj As MsgBoxResult
        Msj = MsgBox("Çıkmak İstediğinize Emin Misiniz?", MsgBoxStyle.YesNo)
        If Msj = MsgBoxResult.Yes Then
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Hands out transaction numbers from the ISLEMNO counter in ADIGSABITLER. The stored value is
    ''' taken as the next free number. For "Fatura" two numbers are reserved: with the counter at
    ''' 100, ISLEMNO is 100, TAHSILATISLEMNO is 101 and 102 is stored. Any other module gets 100 in
    ''' both fields and 101 is stored.
    ''' </summary>
    Private Sub IslemNoAl(ByVal Modul As String)
        Try
            Using PKSNCon As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            PKSNCon.Open()
            Dim PKSNCmd As SqlCommand
            PKSNCmd = PKSNCon.CreateCommand
            Dim IslemTx As SqlTransaction = PKSNCon.BeginTransaction()
            PKSNCmd.Transaction = IslemTx
            ' UPDLOCK with HOLDLOCK keeps the counter row locked until Commit, so a second client
            ' blocks here instead of reading the same value before the UPDATE.
            PKSNCmd.CommandText = "select ISLEMNO from ADIGSABITLER WITH (UPDLOCK, HOLDLOCK)"
            Dim reader As SqlDataReader
            reader = PKSNCmd.ExecuteReader()
            ' If ADIGSABITLER has no row, both fields keep their earlier values; with several rows
            ' the last one read wins.
            While reader.Read()
                ISLEMNO = reader.GetValue(0)
                TAHSILATISLEMNO = ISLEMNO
            End While
            reader.Close()

            If Modul = "Fatura" Then
                TAHSILATISLEMNO = ISLEMNO + 1
                Dim CmdFatura As New SqlCommand("UPDATE ADIGSABITLER SET ISLEMNO=ISLEMNO+2", PKSNCon, IslemTx)
                CmdFatura.ExecuteNonQuery()
            Else
                Dim CmdDiger As New SqlCommand("UPDATE ADIGSABITLER SET ISLEMNO=ISLEMNO+1", PKSNCon, IslemTx)
                CmdDiger.ExecuteNonQuery()
            End If
            ' If any step throws before Commit, the Using block disposes the connection and the
            ' open transaction is rolled back, so the counter is not advanced.
            IslemTx.Commit()
            PKSNCon.Close()
            End Using

        Catch ex As Exception
            MsgBox("Yeni kayıt için gerekli İşlem Numarası alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Same locked read-then-increment pattern for BORDRONO: with the counter at 40, BORDRONO
    ''' becomes 40 and 41 is stored.
    ''' </summary>
    Private Sub BordroNoAl()
        Try
            Using PKSNCon As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            PKSNCon.Open()
            Dim PKSNCmd As SqlCommand
            PKSNCmd = PKSNCon.CreateCommand
            Dim IslemTx As SqlTransaction = PKSNCon.BeginTransaction()
            PKSNCmd.Transaction = IslemTx
            PKSNCmd.CommandText = "select BORDRONO from ADIGSABITLER WITH (UPDLOCK, HOLDLOCK)"
            Dim reader As SqlDataReader
            reader = PKSNCmd.ExecuteReader()
            While reader.Read()
                BORDRONO = reader.GetValue(0)
            End While
            reader.Close()
            Dim CmdDiger As New SqlCommand("UPDATE ADIGSABITLER SET BORDRONO=BORDRONO+1", PKSNCon, IslemTx)
            CmdDiger.ExecuteNonQuery()
            IslemTx.Commit()
            PKSNCon.Close()
            End Using
        Catch ex As Exception
            MsgBox("Yeni bordro için gerekli Bordro Numarası alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for PORTFOYNO, reserving one number per call.
    ''' </summary>
    Private Sub PortfoyNoAl()
        Try
            Using PKSNCon As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            PKSNCon.Open()
            Dim PKSNCmd As SqlCommand
            PKSNCmd = PKSNCon.CreateCommand
            Dim IslemTx As SqlTransaction = PKSNCon.BeginTransaction()
            PKSNCmd.Transaction = IslemTx
            PKSNCmd.CommandText = "select PORTFOYNO from ADIGSABITLER WITH (UPDLOCK, HOLDLOCK)"
            Dim reader As SqlDataReader
            reader = PKSNCmd.ExecuteReader()
            While reader.Read()
                PORTFOYNO = reader.GetValue(0)
            End While
            reader.Close()
            Dim CmdDiger As New SqlCommand("UPDATE ADIGSABITLER SET PORTFOYNO=PORTFOYNO+1", PKSNCon, IslemTx)
            CmdDiger.ExecuteNonQuery()
            IslemTx.Commit()
            PKSNCon.Close()
            End Using
        Catch ex As Exception
            MsgBox("Yeni bordro hareket kaydı için gerekli Portföy Numarası alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Runs the whole transfer after a confirmation. None of the called routines is wrapped here,
    ''' so any exception ends the sequence before TablolariBosalt, and the local tables are emptied
    ''' only when every transfer step has returned. pbgenel counts the 12 stages.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim result As MsgBoxResult
        result = MsgBox("El Terminali Üzerinde Programın KAPALI Olduğundan Emin Olunuz. Program Açık ise HAYIR tıklayarak aktarımı iptal ediniz. El Terminalinden Programı Kapatarak Tekrar Bilgi Aktarımı Yapabilirsiniz.!!!! Devam Etmek İstiyor Musunuz", MsgBoxStyle.YesNo)
        If result = MsgBoxResult.Yes Then
            Label1.Visible = True
            pbgenel.Visible = True
            pbaktif.Visible = True
            pbaktif.Value = 0
            pbgenel.Value = 0
            pbgenel.Maximum = 12
            ' The run always ends in Application.Exit, so Button2 is never enabled again.
            Button2.Enabled = False
            pbgenel.Value = 1
            iniOku()
            pbgenel.Value = 2
            SabitlerAl()
            YeniCarilerAktar()
            ' The GPS point update runs only when chkgps is ticked, between the new card transfer
            ' and the movement transfer.
            If chkgps.Checked = True Then
                GPSNoktaGuncelle()
            End If
            pbgenel.Value = 3
            CariHareketlerAktar()
            pbgenel.Value = 4
            SiparisAktar()
            pbgenel.Value = 5
            FaturaAktar()
            pbgenel.Value = 6
            BordroAktar()
            pbgenel.Value = 7
            ParcaliSenetTahsilatAktar()
            pbgenel.Value = 8
            GelirGiderAktar()
            pbgenel.Value = 9
            ZiyaretAktar()
            CariBarkodAktar()
            pbgenel.Value = 10
            KmAktar()
            pbgenel.Value = 11
            DepoVirmanAktar()
            pbgenel.Value = 12
            '----------------------------- Progress Bar Kısmı ----------------------------- 
            pbaktif.Value = 0
            pbaktif.Maximum = 1
            pbaktif.Value = 1
            '----------------------------- Progress Bar Kısmı -----------------------------
            TablolariBosalt()
            BakimYap()
            ' The backup uses the VSaticiKodu of the current TBLSABITLER row. It runs only when
            ' chksil is ticked.
            If chksil.Checked = True Then
                Dim rowViewS As DataRowView
                rowViewS = TBLSABITLERBindingSource.Current
                ' Day and month are zero padded to two digits. Day 5 and month 3 give "0503"
                ' followed by the year.
                Dim sz As String = "C:\SBSNET\EVAS\Yedek\S" & rowViewS("VSaticiKodu") & "T" & DateTime.Now.Day.ToString("00") & DateTime.Now.Month.ToString("00") & DateTime.Now.Year.ToString()
                ' Only one backup per seller code per day: if that dated file already exists, both
                ' batch files and the rename are skipped.
                If Not System.IO.File.Exists(sz & ".sdf") Then
                    Shell("C:\SBSNET\EVAS\Yedekle.bat", AppWinStyle.NormalNoFocus, True)
                    'İşlemlerin birbirini beklemesi için kullanılır [wait, NoRekodlamAsKrann İşlemşn devam etmek için kullanılcak olan sistem komudu]
                    Rename("C:\SBSNET\EVAS\Yedek\PocketData.sdf", sz & ".sdf")
                    Shell("C:\SBSNET\EVAS\Gonder.bat", AppWinStyle.NormalNoFocus, True)
                End If
            End If
            ' Reached only if no step above threw; both branches close the application.
            MsgBox("Aktarım İşlemleri Başarı ile Tamamlandı.")
            Application.Exit()
        Else
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Calls Sil on six adapters, then refills the dataset tables so the bound views match the
    ''' terminal database again. The refills raise the PositionChanged handlers, which reset the
    ''' detail filters. TBLCARIBARKODLARI in PocketDataDataSet is neither cleared nor refilled here.
    ''' </summary>
    Private Sub TablolariBosalt()
        Try
            TBLCARIISLEMLERTableAdapter.Sil()
            TBLCARIKARTLARTableAdapter.Sil()
            TBLCARICLUBKARTTableAdapter.Sil()
            TBLCEKSENETTableAdapter.Sil()
            TBLSTOKHARTableAdapter.Sil()
            TBLSTOKHARDETBAGTableAdapter.Sil()
            Me.TBLCARICLUBKARTTableAdapter.Fill(Me.PocketDataSet.TBLCARICLUBKART)
            Me.TBLDEPOHARDETBAGTableAdapter.Fill(Me.PocketDataSet.TBLDEPOHARDETBAG)
            Me.TBLSTOKKARTLARITableAdapter.Fill(Me.PocketDataSet.TBLSTOKKARTLARI)
            Me.TBLYETKILERTableAdapter.Fill(Me.PocketDataSet.TBLYETKILER)
            Me.TBLKASAHAREKETLERITableAdapter.Fill(Me.PocketDataSet.TBLKASAHAREKETLERI)
            Me.TBLKASATableAdapter.Fill(Me.PocketDataSet.TBLKASA)
            Me.TBLKASATableAdapter.Fill(Me.PocketDataSet.TBLKASA)
            Me.TBLSABITLERTableAdapter.Fill(Me.PocketDataSet.TBLSABITLER)
            Me.TBLZIYARETTableAdapter.Fill(Me.PocketDataSet.TBLZIYARET)
            Me.TBLGELIRGIDERTableAdapter.Fill(Me.PocketDataSet.TBLGELIRGIDER)
            Me.TBLSTOKHARDETBAGTableAdapter.Fill(Me.PocketDataSet.TBLSTOKHARDETBAG)
            Me.TBLCEKSENETTableAdapter.Fill(Me.PocketDataSet.TBLCEKSENET)
            Me.TBLBORDROTableAdapter.Fill(Me.PocketDataSet.TBLBORDRO)
            Me.TBLCARIISLEMLERTableAdapter.Fill(Me.PocketDataSet.TBLCARIISLEMLER)
            Me.TBLCARIKARTLARTableAdapter.Fill(Me.PocketDataSet.TBLCARIKARTLAR)
            Me.TBLSTOKHARTableAdapter.Fill(Me.PocketDataSet.TBLSTOKHAR)
        Catch ex As Exception
            MsgBox("El terminali tabloları boşaltılamadı.")
            ' Rethrown so BakimYap and the backup in Button2_Click do not run after a failed
            ' clear.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Walks TBLCARIKARTLARBindingSource from its first row, using the row count taken at the
    ''' start. For each row MusNoAl runs before YeniCariAc, so YeniCariAc works with the MUSNO read
    ''' for that row. With no rows, pbaktif.Maximum is 0 and the loop is skipped.
    ''' </summary>
    Private Sub YeniCarilerAktar()
        Dim RecordCount As Integer = TBLCARIKARTLARBindingSource.Count
        pbaktif.Value = 0
        pbaktif.Maximum = RecordCount
        If RecordCount > 0 Then
            TBLCARIKARTLARBindingSource.MoveFirst()
            For i As Integer = 1 To RecordCount
                pbaktif.Value = i
                MusNoAl()
                YeniCariAc()
                TBLCARIKARTLARBindingSource.MoveNext()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Takes the highest MUSNO in AMUSTERI and adds one; a highest value of 1250 gives 1251. With
    ''' an empty AMUSTERI, MUSNO keeps its earlier value and that is incremented. Unlike the
    ''' ADIGSABITLER routines, the read runs without a transaction or lock hints.
    ''' </summary>
    Private Sub MusNoAl()
        Try
            Dim PKSNCon As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            PKSNCon.Open()
            Dim PKSNCmd As SqlCommand
            PKSNCmd = PKSNCon.CreateCommand
            PKSNCmd.CommandText = "select TOP 1 MUSNO from AMUSTERI order by MUSNO desc"
            Dim reader As SqlDataReader
            reader = PKSNCmd.ExecuteReader()
            While reader.Read()
                MUSNO = reader.GetValue(0)
            End While
            PKSNCon.Close()
            MUSNO = MUSNO + 1
        Catch ex As Exception
            MsgBox("Yeni Cari Kart için gerekli Son Müşteri Numarası alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
            Throw
        End Try
    End Sub

End Class
