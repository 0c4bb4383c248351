' Copies the order selected in the local binding sources into the company's SQL Server database as
' one header row in SipHarDetBag, followed by one SipHar row per order line. SiparisYaz fills the
' header from the current TBLSTOKHARDETBAG row and the current TBLSABITLER settings row, then
' calls SiparisDetayYaz, which walks TBLSTOKHARBindingSource1 from its first row. Both methods
' share the form-level ISLEMNO, MUSNO, KULNO, KULADI, DovizKuru, DepartmanDuzeyi and HataIslem.
' The line writer relies on the header source still pointing at the same order. A line failure is
' rethrown to SiparisYaz, which then calls GeriAl for both tables.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the header for the current TBLSTOKHARDETBAG record, then its lines. A failure is
    ''' reported by a message naming PocketIslemNo, and what was written of the order is taken back.
    ''' </summary>
    Private Sub SiparisYaz()

        Try
            ' Both values are set by the IslemTipi test below and then bound as @FisTuru and @GC.
            Dim GidenFisTuru As String
            Dim GidenGC As String

            ' The connection targets the Ent_ catalog of the current sirket on server sunucu.
            ' SiparisDetayYaz builds the same string separately, so a change to one has to be
            ' repeated in the other.
            Dim SqlBaglantiNesnesi As New SqlConnection
            With SqlBaglantiNesnesi
                .ConnectionString = String.Format("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            End With

            ' AK, AcikKapali and SecimEH are fixed literals in the SQL text ('ATY', 'A', 'H')
            ' rather than parameters, so every header starts in the same state whatever the source
            ' row holds.
            Dim Siphar As New SqlCommand("insert into SipHarDetBag (IslemNo,IslemTuru,CariNo,CariKodu,CariAdi,Tutar,SiparisTarihi,KdvTutari,FisTuru,GC,EkIskTut1,EkIskTut2,EkIskTut3,EkIskTutTop,FaturaTarihi,Satici,DovizTut,DovizCinsi,DovizKodu,Ack1,Ack2,Ack3,KULNO,KULADI,SaticiAdi,AltIskYuzde1,AltIskYuzde2,AltIskYuzde3,AK,AcikKapali,SecimEH,Departman,TeslimTarihi,SiparisNumarasi,FaturaAdresNo,SevkAdresNo)values (@IslemNo,@IslemTuru,@CariNo,@CariKodu,@CariAdi,@Tutar,@SiparisTarihi,@KdvTutari,@FisTuru,@GC,@EkIskTut1,@EkIskTut2,@EkIskTut3,@EkIskTutTop,@FaturaTarihi,@Satici,@DovizTut,@DovizCinsi,@DovizKodu,@Ack1,@Ack2,@Ack3,@KULNO,@KULADI,@SaticiAdi,@AltIskYuzde1,@AltIskYuzde2,@AltIskYuzde3,'ATY','A','H',@Departman,@TeslimTarihi,@SiparisNumarasi,@FaturaAdresNo,@SevkAdresNo)", SqlBaglantiNesnesi)

            ' Both rows are read from the sources' Current positions. The caller must therefore
            ' have positioned TBLSTOKHARDETBAGBindingSource1 on the order to send and
            ' TBLSABITLERBindingSource on the settings row.
            Dim DrvStok As DataRowView = TBLSTOKHARDETBAGBindingSource1.Current
            Dim DrvSabitler As DataRowView = TBLSABITLERBindingSource.Current

            ' IslemNo and CariNo come from form fields, not from the row. SiparisDetayYaz writes
            ' the same ISLEMNO on every line, which is what ties the lines to this header.
            Siphar.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
            Siphar.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = DrvStok.Item("IslemTipi")
            Siphar.Parameters.Add("@CariNo", SqlDbType.Int).Value = MUSNO
            Siphar.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = DrvStok.Item("CariKodu")
            Siphar.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = DrvStok.Item("CariAdi")
            Siphar.Parameters.Add("@Tutar", SqlDbType.Float).Value = DrvStok.Item("GenelTutar")
            Siphar.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = DrvStok.Item("IslemTarihi")
            Siphar.Parameters.Add("@KdvTutari", SqlDbType.Float).Value = DrvStok.Item("KdvTutar")

            ' An IslemTipi of exactly "Alınan" gives FisTuru "A" with GC "C". Any other value
            ' gives "V" and "G".
            If DrvStok.Item("IslemTipi") = "Alınan" Then
                GidenFisTuru = "A"
                GidenGC = "C"
            Else
                GidenFisTuru = "V"
                GidenGC = "G"
            End If

            Siphar.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = GidenFisTuru
            Siphar.Parameters.Add("@GC", SqlDbType.NVarChar).Value = GidenGC
            Siphar.Parameters.Add("@EkIskTut1", SqlDbType.Float).Value = DrvStok.Item("EkIsk1Tutar")
            Siphar.Parameters.Add("@EkIskTut2", SqlDbType.Float).Value = DrvStok.Item("EkIsk2Tutar")
            Siphar.Parameters.Add("@EkIskTut3", SqlDbType.Float).Value = DrvStok.Item("EkIsk3Tutar")
            Siphar.Parameters.Add("@EkIskTutTop", SqlDbType.Float).Value = DrvStok.Item("EkIskTutar")
            ' SiparisTarihi, FaturaTarihi and TeslimTarihi all receive the same IslemTarihi.
            Siphar.Parameters.Add("@FaturaTarihi", SqlDbType.DateTime).Value = DrvStok.Item("IslemTarihi")
            Siphar.Parameters.Add("@Satici", SqlDbType.NVarChar).Value = DrvSabitler.Item("VSaticiKodu")
            ' The foreign-currency total is the local total divided by the form's DovizKuru. For
            ' example, GenelTutar 1000 at DovizKuru 25 gives DovizTut 40. DovizCinsi is always 1.
            Siphar.Parameters.Add("@DovizTut", SqlDbType.Float).Value = DrvStok.Item("GenelTutar") / DovizKuru
            Siphar.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
            Siphar.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = DrvSabitler.Item("VDovizKodu")
            Siphar.Parameters.Add("@Ack1", SqlDbType.NVarChar).Value = DrvStok.Item("Aciklama1")
            Siphar.Parameters.Add("@Ack2", SqlDbType.NVarChar).Value = DrvStok.Item("Aciklama2")
            Siphar.Parameters.Add("@Ack3", SqlDbType.NVarChar).Value = DrvStok.Item("Aciklama3")
            Siphar.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
            Siphar.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
            Siphar.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = DrvSabitler.Item("VSaticiAdi")
            Siphar.Parameters.Add("@AltIskYuzde1", SqlDbType.Float).Value = DrvStok.Item("EkIsk1")
            Siphar.Parameters.Add("@AltIskYuzde2", SqlDbType.Float).Value = DrvStok.Item("EkIsk2")
            Siphar.Parameters.Add("@AltIskYuzde3", SqlDbType.Float).Value = DrvStok.Item("EkIsk3")
            Siphar.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = DepartmanDuzeyi

            Siphar.Parameters.Add("@TeslimTarihi", SqlDbType.DateTime).Value = DrvStok.Item("IslemTarihi")
            Siphar.Parameters.Add("@SiparisNumarasi", SqlDbType.NVarChar).Value = DrvStok.Item("FisNo")
            ' The invoice address and the delivery address both take the row's single AdresNo.
            Siphar.Parameters.Add("@FaturaAdresNo", SqlDbType.Int).Value = DrvStok.Item("AdresNo")
            Siphar.Parameters.Add("@SevkAdresNo", SqlDbType.Int).Value = DrvStok.Item("AdresNo")

            ' HataIslem is set before the connection opens, so the catch message names this record
            ' if either the open or the insert fails.
            HataIslem = DrvStok.Item("PocketIslemNo")

            SqlBaglantiNesnesi.Open()
            ' The Finally closes and disposes the connection and the command even when the insert
            ' throws. The exception still reaches the outer Catch.
            Try
                Siphar.ExecuteNonQuery()
            Finally
                SqlBaglantiNesnesi.Close()
                Siphar.Dispose()
                SqlBaglantiNesnesi.Dispose()
            End Try

            ' Lines are written only after the header insert has succeeded, because an exception
            ' above skips this call. A line error comes back from SiparisDetayYaz to the catch
            ' below.
            SiparisDetayYaz()

        Catch ex As Exception
            MsgBox("Sipariş İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Oluşturulamayan Hareket PocketIslemNo = " & HataIslem)
            ' The header and the lines written before the failure are taken back, so that no order
            ' stays in SipHarDetBag with lines missing.
            GeriAl("SipHar", "SipHarDetBag")
        End Try

    End Sub

    ''' <summary>
    ''' Writes one SipHar row per row of TBLSTOKHARBindingSource1 and numbers them 1, 2, 3 and so on
    ''' in SiparisDetayNumarasi. It is called from SiparisYaz after the header insert. On an error
    ''' it shows its own message and rethrows, so the caller then shows a second message and takes
    ''' back the order.
    ''' </summary>
    Private Sub SiparisDetayYaz()
        Try
            Dim SqlBaglantiNesnesi As New SqlConnection
            With SqlBaglantiNesnesi
                .ConnectionString = String.Format("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            End With

            ' Count is taken once, and the source is moved to its first row, so each line is
            ' visited once and in order. With zero rows the loop body never runs and only the
            ' header is written.
            Dim BindingDongu As Integer = TBLSTOKHARBindingSource1.Count
            TBLSTOKHARBindingSource1.MoveFirst()

            ' IslemNo2, OTVOrani, OTVTutari and IslemNo3 are fixed at 0 in the SQL text,
            ' AcikKapali at 'A' and Durumu at 'Bekliyor'. Only the remaining columns take
            ' parameters.
            Dim Siphar As New SqlCommand("insert into SipHar (IslemNo,IslemTuru,CariNo,CariKodu,CariAdi,StokKodu,StokAdi,Miktar,Birim,BirimMiktar,BirimFiyat,Iskonto1,Iskonto2,Iskonto3,Iskonto4,Tutar,SiparisTarihi,Kdv,KdvTutari,IndirimTutari,SatirIskTut,FisTuru,EkIskTut1,EkIskTut2,EkIskTut3,EkIskTutTop,FaturaTarihi,Satici,TopTutar,KDVHD,DovizTut,DovizCinsi,DovizKodu,DovizTutB,Depo,AnaBirimFiyat,FaturaMiktari,IslemNo2,OTVOrani,OTVTutari,KULNO,KULADI,SaticiAdi,AltIskYuzde1,AltIskYuzde2,AltIskYuzde3,AcikKapali,IslemNo3,Durumu,IslemNo4,Departman,KalanMiktar,UpdateKulNo,UpdateKulAdi, SiparisDetayNumarasi)values (@IslemNo,@IslemTuru,@CariNo,@CariKodu,@CariAdi,@StokKodu,@StokAdi,@Miktar,@Birim,@BirimMiktar,@BirimFiyat,@Iskonto1,@Iskonto2,@Iskonto3,@Iskonto4,@Tutar,@SiparisTarihi,@Kdv,@KdvTutari,@IndirimTutari,@SatirIskTut,@FisTuru,@EkIskTut1,@EkIskTut2,@EkIskTut3,@EkIskTutTop,@FaturaTarihi,@Satici,@TopTutar,@KDVHD,@DovizTut,@DovizCinsi,@DovizKodu,@DovizTutB,@Depo,@AnaBirimFiyat,@FaturaMiktari,0,0,0,@KULNO,@KULADI,@SaticiAdi,@AltIskYuzde1,@AltIskYuzde2,@AltIskYuzde3,'A',0,'Bekliyor',@IslemNo4,@Departman,@KalanMiktar,@UpdateKulNo,@UpdateKulAdi,@SiparisDetayNumarasi)", SqlBaglantiNesnesi)

            For StokSatirlarDongusu As Integer = 1 To BindingDongu

                ' The header row is read again on each pass, but the loop never moves that source.
                ' The dates and KdvHD are therefore the same for every line.
                Dim DrvStok As DataRowView = TBLSTOKHARDETBAGBindingSource1.Current
                Dim DrvStokKalemleri As DataRowView = TBLSTOKHARBindingSource1.Current
                Dim DrvSabitler As DataRowView = TBLSABITLERBindingSource.Current

                Siphar.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
                Siphar.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = DrvStokKalemleri.Item("IslemTipi")
                Siphar.Parameters.Add("@CariNo", SqlDbType.Int).Value = MUSNO
                Siphar.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = DrvStokKalemleri.Item("CariKodu")
                Siphar.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = DrvStokKalemleri.Item("CariAdi")
                Siphar.Parameters.Add("@StokKodu", SqlDbType.NVarChar).Value = DrvStokKalemleri.Item("StokKodu")
                Siphar.Parameters.Add("@StokAdi", SqlDbType.NVarChar).Value = DrvStokKalemleri.Item("StokAdi")
                Siphar.Parameters.Add("@Miktar", SqlDbType.Float).Value = DrvStokKalemleri.Item("Miktar")
                Siphar.Parameters.Add("@Birim", SqlDbType.NVarChar).Value = DrvStokKalemleri.Item("Birim")
                Siphar.Parameters.Add("@BirimMiktar", SqlDbType.Float).Value = 1

                ' The unit price column depends on the line's own KDVHD: "H" takes
                ' KdvsizBirimFiyat and any other value takes KdvliBirimFiyat. The same choice is
                ' made again for @DovizTutB.
                If DrvStokKalemleri.Item("KDVHD") = "H" Then
                    Siphar.Parameters.Add("@BirimFiyat", SqlDbType.Float).Value = DrvStokKalemleri.Item("KdvsizBirimFiyat")
                Else
                    Siphar.Parameters.Add("@BirimFiyat", SqlDbType.Float).Value = DrvStokKalemleri.Item("KdvliBirimFiyat")
                End If

                Siphar.Parameters.Add("@Iskonto1", SqlDbType.Float).Value = DrvStokKalemleri.Item("Isk1")
                Siphar.Parameters.Add("@Iskonto2", SqlDbType.Float).Value = DrvStokKalemleri.Item("Isk2")
                Siphar.Parameters.Add("@Iskonto3", SqlDbType.Float).Value = DrvStokKalemleri.Item("Isk3")
                Siphar.Parameters.Add("@Iskonto4", SqlDbType.Float).Value = DrvStokKalemleri.Item("Isk4")
                ' The line amount is the undiscounted amount less the line discount. For example,
                ' IsksizTutar 500 and SatirIskTutar 50 give Tutar 450, and @DovizTut divides that
                ' same 450 by DovizKuru.
                Siphar.Parameters.Add("@Tutar", SqlDbType.Float).Value = DrvStokKalemleri.Item("IsksizTutar") - DrvStokKalemleri.Item("SatirIskTutar")
                Siphar.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = DrvStok.Item("IslemTarihi")

                Siphar.Parameters.Add("@Kdv", SqlDbType.Float).Value = DrvStokKalemleri.Item("KdvOrani")
                Siphar.Parameters.Add("@KdvTutari", SqlDbType.Float).Value = DrvStokKalemleri.Item("KdvTutar")
                Siphar.Parameters.Add("@IndirimTutari", SqlDbType.Float).Value = 0
                Siphar.Parameters.Add("@SatirIskTut", SqlDbType.Float).Value = DrvStokKalemleri.Item("SatirIskTutar")
                ' Every line is written with FisTuru "I", IndirimTutari 0 and zero EkIskTut1 to
                ' EkIskTut3. Per line, only the total EkIskTutar and the EkIsk percentages are
                ' carried.
                Siphar.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = "I"
                Siphar.Parameters.Add("@EkIskTut1", SqlDbType.Float).Value = 0
                Siphar.Parameters.Add("@EkIskTut2", SqlDbType.Float).Value = 0
                Siphar.Parameters.Add("@EkIskTut3", SqlDbType.Float).Value = 0
                Siphar.Parameters.Add("@EkIskTutTop", SqlDbType.Float).Value = DrvStokKalemleri.Item("EkIskTutar")
                Siphar.Parameters.Add("@FaturaTarihi", SqlDbType.DateTime).Value = DrvStok.Item("IslemTarihi")
                Siphar.Parameters.Add("@Satici", SqlDbType.NVarChar).Value = DrvSabitler.Item("VSaticiKodu")
                Siphar.Parameters.Add("@TopTutar", SqlDbType.Float).Value = DrvStokKalemleri.Item("GenelTutar")
                ' @KDVHD is taken from the header row's KdvHD, while the price choice above reads
                ' the line's KDVHD column.
                Siphar.Parameters.Add("@KDVHD", SqlDbType.NVarChar).Value = DrvStok.Item("KdvHD")
                Siphar.Parameters.Add("@DovizTut", SqlDbType.Float).Value = (DrvStokKalemleri.Item("IsksizTutar") - DrvStokKalemleri.Item("SatirIskTutar")) / DovizKuru
                Siphar.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
                Siphar.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = DrvSabitler.Item("VDovizKodu")

                If DrvStokKalemleri.Item("KDVHD") = "H" Then
                    ' The foreign-currency unit price is the chosen unit price divided by
                    ' DovizKuru. For example, 20 at a rate of 25 gives 0.8.
                    Siphar.Parameters.Add("@DovizTutB", SqlDbType.Float).Value = DrvStokKalemleri.Item("KdvsizBirimFiyat") / DovizKuru
                Else
                    Siphar.Parameters.Add("@DovizTutB", SqlDbType.Float).Value = DrvStokKalemleri.Item("KdvliBirimFiyat") / DovizKuru
                End If

                Siphar.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = DrvSabitler.Item("VDepoAdi")

                ' AnaBirimFiyat is the undiscounted amount per invoiced unit. For example,
                ' IsksizTutar 500 over FaturaMiktari 10 gives 50.
                Siphar.Parameters.Add("@AnaBirimFiyat", SqlDbType.Float).Value = DrvStokKalemleri.Item("IsksizTutar") / DrvStokKalemleri.Item("FaturaMiktari")
                Siphar.Parameters.Add("@FaturaMiktari", SqlDbType.Float).Value = DrvStokKalemleri.Item("FaturaMiktari")

                Siphar.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
                Siphar.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
                Siphar.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = DrvSabitler.Item("VSaticiAdi")
                Siphar.Parameters.Add("@AltIskYuzde1", SqlDbType.Float).Value = DrvStokKalemleri.Item("EkIsk1")
                Siphar.Parameters.Add("@AltIskYuzde2", SqlDbType.Float).Value = DrvStokKalemleri.Item("EkIsk2")
                Siphar.Parameters.Add("@AltIskYuzde3", SqlDbType.Float).Value = DrvStokKalemleri.Item("EkIsk3")

                ' IslemNo4 repeats ISLEMNO. KalanMiktar starts equal to the full Miktar, and the
                ' update user fields start equal to the creating user.
                Siphar.Parameters.Add("@IslemNo4", SqlDbType.Int).Value = ISLEMNO
                Siphar.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = DepartmanDuzeyi
                Siphar.Parameters.Add("@KalanMiktar", SqlDbType.Float).Value = DrvStokKalemleri.Item("Miktar")
                Siphar.Parameters.Add("@UpdateKulNo", SqlDbType.Int).Value = KULNO
                Siphar.Parameters.Add("@UpdateKulAdi", SqlDbType.NVarChar).Value = KULADI


                ' The loop counter becomes the line number as text, so the first line is "1" and
                ' the last is the row count.
                Siphar.Parameters.Add("@SiparisDetayNumarasi", SqlDbType.NVarChar).Value = StokSatirlarDongusu.ToString

                ' HataIslem now names both the line's PocketIslemNo and its stock code, so a
                ' message raised by either catch points at the failing line rather than at the
                ' header.
                HataIslem = DrvStokKalemleri.Item("PocketIslemNo").ToString & "Stok Kodu = " & DrvStokKalemleri.Item("StokKodu")

                ' The same connection object is opened and closed once per line. The Finally
                ' closes it even when the insert fails, before the exception reaches the Catch.
                SqlBaglantiNesnesi.Open()
                Try
                    Siphar.ExecuteNonQuery()
                Finally
                    SqlBaglantiNesnesi.Close()
                End Try

                ' Every parameter is added again on each pass. Without this clear, the next pass
                ' would add a second set of parameters with the same names.
                Siphar.Parameters.Clear()

                ' The source advances only after a successful insert. On failure it stays on the
                ' failed row, later rows are not written, and SiparisYaz takes back the order.
                TBLSTOKHARBindingSource1.MoveNext()

            Next

        Catch ex As Exception
            MsgBox("Sipariş Detay Kalemi Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Oluşturulamayan Hareket PocketIslemNo = " & HataIslem)
            ' Throw without an argument passes the same exception on to SiparisYaz's Catch, which
            ' shows its own message and calls GeriAl.
            Throw
        End Try

    End Sub


End Class
