Imports System.Data.SqlClient
Partial Public Class Step5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole transfer in order: optional backup, emptying the tables, replacing and
    ''' reloading the local database file, each reader, one UpdateAll, optional post-steps, the send
    ''' batch, and then Step6. drgenel shows the overall step from 0 to 19, while each helper reuses
    ''' durum for its own progress. Most readers only add rows to binding sources, so UpdateAll must
    ''' come after all of them.
    ''' </summary>
    Private Sub btnileri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnileri.Click
        durum.Enabled = True
        durum.Visible = True

        ' Cleared so that account codes from an earlier run are not used by SonSatisOku and
        ' CariClubKartOku.
        RutCariKodlari = ""

        lblbilgi.Text = "Lütfen Bekleyiniz..."

        '------------YEDEKLEME-------------
        If lblbilgi.ForeColor <> Color.Black Then
            ' The backup name joins the seller code and today's date. "/" is replaced by ".", so a
            ' date text like dd/MM/yyyy becomes dd.MM.yyyy and cannot form extra folder levels.
            Dim yedek As String = "C:\EntegreSQL\Evas\Yedek\S" & Step4.txtsaticikodu.Text & "T" & CType(Date.Now.Date, String).Replace("/", ".") & ".sdf"
            ' At most one backup per seller per day is made. If the dated file already exists, the
            ' batch file does not run again.
            If Not System.IO.File.Exists(yedek) Then
                ' Shell is called with Wait set to True, so Rename runs only after the batch
                ' process has exited.
                Shell("C:\EntegreSQL\Evas\Yedekle.bat", AppWinStyle.NormalNoFocus, True)
                Rename("C:\EntegreSQL\Evas\Yedek\PocketData.sdf", yedek)
            End If
        End If
        '------------YEDEKLEME-------------

        drgenel.Maximum = 19
        drgenel.Value = 0
        durum.Value = 0

        drgenel.Value = 1
        TablolariBosalt()

        drgenel.Value = 2
        DosyaIslemleri()
        ' DosyaIslemleri leaves durum at 1 only on success. Any other value means the copy or the
        ' reload failed, and the transfer stops here.
        If durum.Value <> 1 Then
            durum.Visible = False
            Exit Sub
        End If

        drgenel.Value = 3
        Dim uygulananrut As Integer = 0
        ' Each checked route in Step3's list is placed in the shared field aktarilacakrutadi and
        ' RutOku runs once for it. RutOku must read the field before the next iteration overwrites
        ' it.
        For uygulananrut = 0 To Step3.chkrutlar.Items.Count - 1
            If Step3.chkrutlar.GetItemCheckState(uygulananrut) = CheckState.Checked Then
                aktarilacakrutadi = Step3.chkrutlar.Items(uygulananrut).ToString
                RutOku()
            End If
        Next

        drgenel.Value = 4
        KullanicilarOku()

        ' CariKartlarOku, called next, filters customers by DepartmanDuzeyi.
        DepartmanAl()

        CariKartlarOku()
        ' SonSatisOku and CariClubKartOku read RutCariKodlari, which was reset at the start of
        ' this handler. They skip their queries while it is empty.
        SonSatisOku()
        CariClubKartOku()

        drgenel.Value = 5
        StokKartlarOku()

        drgenel.Value = 6
        ' The depot-transfer check box chooses which of the two stock-level readers runs.
        If Step2.chkdepovirmangonder.Checked = False Then
            StokDurumlariOku()
        Else
            StokDurumlariDepoVirmandanOku()
        End If

        drgenel.Value = 7
        FiyatGrupOku() 'Liste Kalemleri

        drgenel.Value = 8
        GrupOku()

        drgenel.Value = 9
        SabitlerOku()
        IstasyonOku()

        drgenel.Value = 10
        ParametreOku()

        drgenel.Value = 11
        FaturaKalemSayisiOku()

        drgenel.Value = 12
        KasaOku()

        drgenel.Value = 13
        CekSenetOku()

        drgenel.Value = 14
        GelirGiderTanimOku()

        drgenel.Value = 15

        drgenel.Value = 16

        drgenel.Value = 17
        TasarimOku()


        drgenel.Value = 18

        ' Saves in one pass every row the readers added to the binding sources of PocketDataSet.
        TableAdapterManager.UpdateAll(PocketDataSet)

        '-----MİKTAR KONTROL
        If Step2.chkmiktarkontrol.Checked = True Then
            ' Runs only when quantity control is checked, and only after UpdateAll, so it acts on
            ' rows already saved.
            TBLSTOKKARTLARITableAdapter.SifirSil()
        End If
        '-----MİKTAR KONTROL

        If Label1.Text = "Online Gönderiliyor..." Then
            ' The online branch runs Sil on the account-transactions adapter and then refills the
            ' in-memory table from the adapter. It depends on Label1 holding the exact text set in
            ' Label1_Click.
            TBLCARIISLEMLERTableAdapter.Sil()
            TBLCARIISLEMLERTableAdapter.Fill(PocketDataSet.TBLCARIISLEMLER)
        End If

        drgenel.Value = 19
        ' The batch file is awaited, so this form hides and Step6 appears only after it has
        ' finished.
        Shell("C:\EntegreSQL\Evas\Gonder.bat", AppWinStyle.NormalNoFocus, True)

        durum.Visible = False

        Me.Hide()
        Step6.Show()

    End Sub


    ''' <summary>
    ''' Replaces the working PocketData.sdf with the template copy, fills each local table from the
    ''' new file, and calls UpdateAll. durum reaches 1 only if every step succeeds, and
    ''' btnileri_Click stops the transfer otherwise.
    ''' </summary>
    Private Sub DosyaIslemleri()
        Try
            durum.Maximum = 1
            durum.Value = 0
            IO.File.Delete("C:\EntegreSQL\Data\PocketData.sdf")
            ' File.Copy without overwrite throws if the target still exists, so the Delete above
            ' must have removed it. File.Delete does nothing when the file is already missing.
            IO.File.Copy("C:\EntegreSQL\Evas\PocketData.sdf", "C:\EntegreSQL\Data\PocketData.sdf")

            TBLGELIRGIDERTANIMTableAdapter.Fill(PocketDataSet.TBLGELIRGIDERTANIM)
            TBLYAZICIUSTTASARIMTableAdapter.Fill(PocketDataSet.TBLYAZICIUSTTASARIM)
            TBLYAZICIDETAYTASARIMTableAdapter.Fill(PocketDataSet.TBLYAZICIDETAYTASARIM)
            TBLYAZICIALTTASARIMTableAdapter.Fill(PocketDataSet.TBLYAZICIALTTASARIM)
            TBLCEKSENETTableAdapter.Fill(PocketDataSet.TBLCEKSENET)
            TBLKASATableAdapter.Fill(PocketDataSet.TBLKASA)
            TBLYETKILERTableAdapter.Fill(PocketDataSet.TBLYETKILER)
            TBLSABITLERTableAdapter.Fill(PocketDataSet.TBLSABITLER)
            TBLGRUPTableAdapter.Fill(PocketDataSet.TBLGRUP)
            TBLFIYATGRUPTableAdapter.Fill(PocketDataSet.TBLFIYATGRUP)
            TBLSTOKHARTableAdapter.Fill(PocketDataSet.TBLSTOKHAR)
            TBLSTOKKARTLARITableAdapter.Fill(PocketDataSet.TBLSTOKKARTLARI)
            TBLSONSATISFIYATTableAdapter.Fill(PocketDataSet.TBLSONSATISFIYAT)
            TBLCARIISLEMLERTableAdapter.Fill(PocketDataSet.TBLCARIISLEMLER)
            TBLCARIKARTLARTableAdapter.Fill(PocketDataSet.TBLCARIKARTLAR)
            TBLKULLANICILARTableAdapter.Fill(PocketDataSet.TBLKULLANICILAR)
            TBLISTASYONLARTableAdapter.Fill(PocketDataSet.TBLISTASYONLAR)
            TBLCARICLUBKARTTableAdapter.Fill(PocketDataSet.TBLCARICLUBKART)
            TBLKAMPANYATableAdapter.Fill(PocketDataSet.TBLKAMPANYA)
            TBLISTASYONLARTableAdapter.Fill(PocketDataSet.TBLISTASYONLAR)
            TableAdapterManager.UpdateAll(PocketDataSet)
            durum.Value = 1
        Catch ex As Exception
            MsgBox("PocketData.sdf Kopyalanamadı")
        End Try
    End Sub

#Region "Cari"

    ''' <summary>
    ''' Builds the customer query from the Step1 filter check boxes, adding one AND condition and
    ''' one named parameter per checked box. It then reads AMUSTERI and adds each customer whose
    ''' code is not yet in TBLCARIKARTLAR. For each customer added, it loads that customer's
    ''' transactions and carried-forward balance at once through CariIslemlerOku and CariDevirOku.
    ''' Both read the shared fields carino and carikodu set in the loop.
    ''' </summary>
    Private Sub CariKartlarOku()
        Dim Risk As String = ""

        lbladim.Text = "Cari Kartlar Aktarılıyor..."

        Dim parametreler As New Dictionary(Of String, String)

        ' Only rows with Gorunum=0 are read. sorgu is a shared field that CariClubKartOku also
        ' assigns.
        sorgu = "SELECT * FROM AMUSTERI WHERE Gorunum=0"
        If Step1.chkcariplasiyer.Checked = True Then
            sorgu = sorgu & " AND SaticiKodu=@SaticiKodu"
            ' Values are kept in a dictionary keyed by parameter name, so assigning the same name
            ' again replaces the value rather than adding a second parameter.
            parametreler("@SaticiKodu") = Step4.txtsaticikodu.Text
        End If
        If Step1.chkcaritipi.Checked = True Then
            sorgu = sorgu & " AND Tipi=@Tipi"
            parametreler("@Tipi") = Step1.cmbcaritipi.Text
        End If
        If Step1.chkil.Checked = True Then
            sorgu = sorgu & " AND MUSIL=@MUSIL"
            parametreler("@MUSIL") = Step1.cmbil.Text
        End If
        If Step1.chkilce.Checked = True Then
            sorgu = sorgu & " AND MUSILCE=@MUSILCE"
            parametreler("@MUSILCE") = Step1.cmbilce.Text
        End If
        If Step1.chkkilitli.Checked = True Then
            sorgu = sorgu & " AND Kilitli=@Kilitli"
            parametreler("@Kilitli") = Step1.cmbkilitli.Text
        End If
        If Step1.chkok1.Checked = True Then
            sorgu = sorgu & " AND OZELKOD1=@OZELKOD1"
            parametreler("@OZELKOD1") = Step1.cmbok1.Text
        End If
        If Step1.chkok2.Checked = True Then
            sorgu = sorgu & " AND OZELKOD2=@OZELKOD2"
            parametreler("@OZELKOD2") = Step1.cmbok2.Text
        End If
        If Step1.chkok3.Checked = True Then
            sorgu = sorgu & " AND OZELKOD3=@OZELKOD3"
            parametreler("@OZELKOD3") = Step1.cmbok3.Text
        End If
        If Step1.chkok4.Checked = True Then
            sorgu = sorgu & " AND OZELKOD4=@OZELKOD4"
            parametreler("@OZELKOD4") = Step1.cmbok4.Text
        End If
        If Step1.chkok4.Checked = True Then
            sorgu = sorgu & " AND OZELKOD4=@OZELKOD4"
            parametreler("@OZELKOD4") = Step1.cmbok4.Text
        End If
        ' The department condition is added only when DepartmanDuzeyi differs from the literal
        ' shown.
        If DepartmanDuzeyi <> "01000000" Then
            sorgu = sorgu & " AND Departman=@Departman"
            parametreler("@Departman") = DepartmanDuzeyi
        End If

        Dim dtcari As New DataTable
        Dim calistir As New System.Data.SqlClient.SqlConnection
        calistir.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        Dim MyDataAdapter As New System.Data.SqlClient.SqlDataAdapter(sorgu, calistir)
        For Each parametre As KeyValuePair(Of String, String) In parametreler
            ' If() passes DBNull.Value to SQL in place of a value that is Nothing.
            MyDataAdapter.SelectCommand.Parameters.AddWithValue(parametre.Key, If(parametre.Value, CObj(DBNull.Value)))
        Next
        Dim MyDataSet As New DataSet
        MyDataAdapter.Fill(MyDataSet, "AMUSTERI")
        Dim musterimaster As BindingSource
        musterimaster = New BindingSource(MyDataSet, "AMUSTERI")
        dtcari = MyDataSet.Tables("AMUSTERI")

        Dim dr As DataRow

        Dim KayitSayisi, sayac, ItemCount As Integer
        ' The row count of the filled table sets both the loop bound and the maximum of durum.
        ItemCount = musterimaster.Count
        durum.Maximum = ItemCount

        If ItemCount > 0 Then
            dr = dtcari.Rows(0)
            durum.Value = 0

            For sayac = 0 To ItemCount - 1
                durum.Value = sayac

                dr = dtcari.Rows(sayac)

                carino = CInt(dr("MUSNO"))
                carikodu = dr("MUSKOD").ToString

                ' Filtering TBLCARIKARTLAR on the account code checks whether the customer is
                ' already in the local table.
                TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & carikodu & "'"

                KayitSayisi = Me.TBLCARIKARTLARBindingSource.Count
                ' Only customers not yet present get a new row. Existing rows are left unchanged,
                ' and their transactions are not read again.
                If KayitSayisi = 0 Then 'KayitSayisi > 0 yukardi yeni kayit da yazdırmasi icin KayitSayisi=0 konuldu
                    Dim refCari As DataRowView = CType(Me.TBLCARIKARTLARBindingSource.AddNew, DataRowView)
                    refCari!CariNo = dr("MUSNO")
                    refCari!CariKodu = dr("MUSKOD").ToString
                    refCari!CariAdi = dr("MUSADI").ToString
                    refCari!Yetkili = dr("YETKILI").ToString

                    refCari!Adres1 = dr("MUSADRES1").ToString
                    refCari!Adres2 = dr("MUSADRES2").ToString
                    refCari!Tel1 = dr("MUSTEL").ToString
                    refCari!Tel2 = dr("MUSTEL2").ToString
                    refCari!Cep = dr("MUSCEP").ToString
                    refCari!Il = dr("MUSIL").ToString
                    refCari!Ilce = dr("MUSILCE").ToString
                    refCari!RiskLimiti = dr("RISK")

                    refCari!FiyatGrup = dr("FiyatGrupAdi").ToString
                    refCari!CariTipi = dr("Tipi").ToString
                    refCari!VergiDairesi = dr("MUSVERGI").ToString
                    refCari!VergiNo = dr("MUSVERNO").ToString
                    refCari!Aciklama1 = dr("MUSACIKLA1").ToString
                    refCari!Aciklama2 = dr("MUSACIKLA2").ToString
                    refCari!Aciklama3 = dr("MUSACIKLA3").ToString
                    refCari!Iskonto1 = dr("Iskonto1")
                    refCari!Iskonto2 = dr("Iskonto2")
                    refCari!Iskonto3 = dr("Iskonto3")
                    refCari!VadeGun = dr("FaturaOPlanGunu")
                    refCari!GunAy = dr("GunAy").ToString
                    refCari!FaturaKes = dr("FatKes").ToString
                    refCari!Kilitli = dr("Kilitli").ToString

                    ' Imported customers start outside any route, with route order 0.
                    refCari!RutIci = "H"
                    refCari!RutSira = CInt(0)

                    refCari!Borc = dr("MUSBORC")
                    refCari!Alacak = dr("MUSALACAK")

                    Risk = ""
                    ' MUSBAKIYE is first read as text because DBNull.ToString returns an empty
                    ' string. A NULL balance therefore becomes 0 below.
                    Risk = dr("MUSBAKIYE").ToString

                    Dim bakiye As Double
                    If Risk = "" Then 'OKUNAN MUSBAKIYEsayısını onluk vergule cevirir
                        bakiye = 0.0
                    Else
                        bakiye = dr("MUSBAKIYE")
                    End If
                    ' Format rounds to two decimals, and the string is converted back to Double.
                    ' For example, 1234.567 becomes "1234.57" and then 1234.57.
                    bakiye = Format(CDbl(bakiye), "#0.00")

                    refCari!Bakiye = bakiye
                    refCari!TaksitBakiye = dr("TaksitTutari")
                    refCari!PckCari = "H"

                    refCari.EndEdit()

                    ' Both calls use carino and carikodu from this iteration, so they must run
                    ' before the next row overwrites them.
                    CariIslemlerOku()

                    CariDevirOku()
                End If
            Next
            ' Removing the filter restores the full view of TBLCARIKARTLAR for the later steps.
            Me.TBLCARIKARTLARBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' Adds to TBLCARIISLEMLER each ACARI row for carino dated on or after Step1's movement date.
    ''' For a row with an invoice number, it sets anaislemno and calls FaturaDetayAktar. That method
    ''' opens its own connection while this reader is still open.
    ''' </summary>
    Private Sub CariIslemlerOku()
        lbladim.Text = "Cari İşlemler Aktarılıyor..."

        Dim calistir As New SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";")

        Dim komut As System.Data.SqlClient.SqlCommand
        komut = New SqlCommand("select * from ACARI Where TARIH>=@TARIH and MUSNO=@MUSNO", calistir)

        ' .Date drops the time part, so movements from any time on the start day are included.
        komut.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = Step1.dtcarihareket.Value.Date
        komut.Parameters.Add("@MUSNO", SqlDbType.Int).Value = carino

        calistir.Open()
        Dim okuyucu As System.Data.SqlClient.SqlDataReader = Nothing
        Try
        okuyucu = komut.ExecuteReader

        While okuyucu.Read

            Dim refCariislem As DataRowView = CType(Me.TBLCARIISLEMLERBindingSource.AddNew, DataRowView)
            refCariislem!CariNo = okuyucu("MUSNO")
            refCariislem!CariKodu = okuyucu("MUSKOD")
            refCariislem!CariAdi = okuyucu("MUSADI")
            refCariislem!Tarih = okuyucu("TARIH")
            refCariislem!IslemTipi = okuyucu("BAACIKLA")
            refCariislem!Aciklama = okuyucu("ACIKLAMA")
            refCariislem!BA = okuyucu("BA").ToString
            refCariislem!Borc = okuyucu("BORC")
            refCariislem!Alacak = okuyucu("ALACAK")
            refCariislem!MakbuzNo = 0
            refCariislem!FaturaNo = 0
            refCariislem!KasaTipi = ""
            refCariislem!KasaKodu = ""
            refCariislem!KasaAdi = ""
            refCariislem!IslemNo = okuyucu("ISLEMNO")
            refCariislem!PocketIslemNo = 0
            refCariislem!Bakiye = 0


            refCariislem.EndEdit()
            ' ToString on a NULL TESSIRNO gives an empty string, so only rows with an invoice
            ' number load invoice lines.
            Dim faturano As String = okuyucu("TESSIRNO").ToString
            If faturano <> "" Then
                anaislemno = okuyucu("ISLEMNO")
                FaturaDetayAktar()
            End If
        End While
        Finally
        ' The Finally closes the reader and the connection even when a row or the invoice import
        ' throws.
        If okuyucu IsNot Nothing Then okuyucu.Close()

        calistir.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds one "Devir" row holding the carried-forward balance of carino from all ACARI movements
    ''' before the movement date. Because the query groups by MUSNO and filters on one MUSNO, it
    ''' returns at most one row, and none when there are no earlier movements.
    ''' </summary>
    Private Sub CariDevirOku()
        lbladim.Text = "Cari Devir İşlemleri Aktarılıyor..."

        Dim calistir As New SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=" & "Ent_" & Step1.txtsirket.Text & ";")


        ' Bu sorgunun sonucunda cari hesap özetinde göründüğü gibi devir rakamını verir...

        Dim komut As System.Data.SqlClient.SqlCommand
        ' The server computes BAKIYE as SUM(BORC) minus SUM(ALACAK) over the earlier movements.
        komut = New SqlCommand("SELECT MUSNO,(select dbo.AMUSTERI.MUSADI from dbo.AMUSTERI where dbo.AMUSTERI.MUSNO=dbo.ACARI.MUSNO) as MUSADI,SUM(BORC) AS BORC,SUM(ALACAK) AS ALACAK,(SUM(BORC)-SUM(ALACAK)) AS BAKIYE FROM ACARI WHERE TARIH<@TARIH and MUSNO=@MUSNO GROUP BY MUSNO", calistir)

        komut.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = Step1.dtcarihareket.Value.Date
        komut.Parameters.Add("@MUSNO", SqlDbType.Int).Value = carino

        calistir.Open()
        Dim okuyucu As System.Data.SqlClient.SqlDataReader
        okuyucu = komut.ExecuteReader

        While okuyucu.Read

            Dim refCariislem As DataRowView = CType(Me.TBLCARIISLEMLERBindingSource.AddNew, DataRowView)
            refCariislem!CariNo = okuyucu("MUSNO")
            refCariislem!CariKodu = carikodu
            refCariislem!CariAdi = okuyucu("MUSADI").ToString
            ' Tarih takes the date picker's display text, which the DataRow converts to the
            ' column's type.
            refCariislem!Tarih = Step1.dtcarihareket.Text
            refCariislem!IslemTipi = "Devir"
            refCariislem!Aciklama = "Devir"

            Dim aldeger As Double
            Dim bordeger As Double
            Dim bakiye As Double
            Dim carideyeri As String

            bordeger = 0
            aldeger = 0
            carideyeri = ""
            bakiye = okuyucu("BAKIYE")
            ' The sign chooses the side. A BAKIYE of -250 gives Alacak 250 with BA "A", while 250
            ' gives Borc 250 with BA "B". Zero is recorded as a debit of 0.
            If bakiye < 0 Then
                aldeger = -bakiye
                carideyeri = "A"
            Else
                bordeger = bakiye
                carideyeri = "B"
            End If


            refCariislem!BA = carideyeri
            refCariislem!Borc = bordeger
            refCariislem!Alacak = aldeger

            refCariislem!MakbuzNo = 0
            refCariislem!FaturaNo = 0
            refCariislem!KasaTipi = ""
            refCariislem!KasaKodu = ""
            refCariislem!KasaAdi = ""

            refCariislem!IslemNo = 0
            refCariislem!PocketIslemNo = 0
            refCariislem!Bakiye = 0

            refCariislem.EndEdit()
        End While

        okuyucu.Close()

        calistir.Close()
    End Sub

    ''' <summary>
    ''' Loads card numbers and coordinates from PPlaka into TBLCARICLUBKART for the accounts in
    ''' RutCariKodlari. Like SonSatisOku, it needs the list to be a ready SQL IN-list and does
    ''' nothing when the list is empty. Every returned row is added, with no check for duplicates.
    ''' </summary>
    Private Sub CariClubKartOku()
        lbladim.Text = "Cari Club Kartlar Aktarılıyor..."
        If RutCariKodlari <> "" Then
            ' ISNULL turns missing latitude and longitude into empty strings before they are
            ' copied into the local columns.
            sorgu = "select CariKodu,KartNo,ISNULL(Enlem,'') as Enlem,ISNULL(Boylam,'') as Boylam from PPlaka Where CariKodu in (" & RutCariKodlari & ")"
            Dim dtcariclub As New DataTable
            Dim calistir As New System.Data.SqlClient.SqlConnection
            calistir.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

            Dim MyDataAdapter As New System.Data.SqlClient.SqlDataAdapter(sorgu, calistir)
            Dim MyDataSet As New DataSet
            MyDataAdapter.Fill(MyDataSet, "PPlaka")
            Dim musterimaster As BindingSource
            musterimaster = New BindingSource(MyDataSet, "PPlaka")
            dtcariclub = MyDataSet.Tables("PPlaka")

            Dim dr As DataRow

            Dim ItemCount, sayac As Integer
            ItemCount = musterimaster.Count
            durum.Maximum = ItemCount

            If ItemCount > 0 Then
                dr = dtcariclub.Rows(0)
                durum.Value = 0

                For sayac = 0 To ItemCount - 1
                    ' durum advances per card row; after the last row it stays at ItemCount minus
                    ' one.
                    durum.Value = sayac

                    dr = dtcariclub.Rows(sayac)

                    Dim refCariclub As DataRowView = CType(Me.TBLCARICLUBKARTBindingSource.AddNew, DataRowView)
                    refCariclub!CariKodu = dr("CariKodu")
                    refCariclub!CariKartNo = dr("KartNo")
                    refCariclub!Enlem = dr("Enlem")
                    refCariclub!Boylam = dr("Boylam")

                    refCariclub.EndEdit()
                Next
            End If
        End If
    End Sub

#End Region

End Class
