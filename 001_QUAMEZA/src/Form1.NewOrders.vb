' Copies one handheld movement, the current row of the stock-movement binding source, into the
' server order tables as a new order, using values from the current constants row for salesperson,
' currency and warehouse. YeniSiparisYaz builds the header insert from these two rows, runs it on
' its own connection, then calls the line writer and the route writer in that order. Any exception
' in that chain reaches one handler, which shows the failing PocketIslemNo held in the shared
' HataIslem field and calls GeriAl on the order tables.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Net.Mail

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes the order header for the current handheld movement, then its lines and route records.
    ''' The header insert is committed on its own; when a line fails, the header and the lines
    ''' already written are taken back and no route record is written.
    ''' </summary>
    Private Sub YeniSiparisYaz()
        Try
            Dim baglanti As New SqlConnection
            ' The server name comes from the sunucu field, and the catalog name is "Ent_" followed
            ' by the sirket field, so the company chosen in the form decides which database gets
            ' the order.
            baglanti.ConnectionString = _
            String.Format("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")

            Dim komut As New SqlCommand("insert into SIPARISHARDETBAG (IslemNo,SiparisNo,SiparisNumarasi,IslemTuru,CariNo,CariKodu,CariAdi,KdvTutari,Tutar,SiparisTarihi,SiparisGecerlilikSuresi,TeslimTarihi,FisTuru,GC,EkIskTut1,EkIskTut2,EkIskTut3,EkIskTutTop,AltIskYuzde1,AltIskYuzde2,AltIskYuzde3,MasrafToplami,KDVHD,SaticiKodu,SaticiAdi,DovizTut,DovizKodu,BelgeNo,OzelKod1,OzelKod2,OzelKod3,IslemTipi,Ack1,Ack2,Ack3,Ack4,FaturaOPlanGunu,Depo,GunAy,OpsiyonGunu,AcikKapali,FYaz,YaziciCount,SecimEH,IslemNo2,IslemNo3,IslemNo4,VardiyaNo,VardiyaKodu,VardiyaDurumu,Departman,IsIstasyonKodu,IsIstasyonAdi,OdemeBilgisi,FaturaAdresNo,SevkAdresNo,SiparisDurumu,Durumu,UstAlt,SiparisYazisi,Kalan,KULNO,KULADI,ToplamMiktar)values (@IslemNo,@SiparisNo,@SiparisNumarasi,@IslemTuru,@CariNo,@CariKodu,@CariAdi,@KdvTutari,@Tutar,@SiparisTarihi,@SiparisGecerlilikSuresi,@TeslimTarihi,@FisTuru,@GC,@EkIskTut1,@EkIskTut2,@EkIskTut3,@EkIskTutTop,@AltIskYuzde1,@AltIskYuzde2,@AltIskYuzde3,@MasrafToplami,@KDVHD,@SaticiKodu,@SaticiAdi,@DovizTut,@DovizKodu,@BelgeNo,@OzelKod1,@OzelKod2,@OzelKod3,@IslemTipi,@Ack1,@Ack2,@Ack3,@Ack4,@FaturaOPlanGunu,@Depo,@GunAy,@OpsiyonGunu,@AcikKapali,@FYaz,@YaziciCount,@SecimEH,@IslemNo2,@IslemNo3,@IslemNo4,@VardiyaNo,@VardiyaKodu,@VardiyaDurumu,@Departman,@IsIstasyonKodu,@IsIstasyonAdi,@OdemeBilgisi,@FaturaAdresNo,@SevkAdresNo,@SiparisDurumu,@Durumu,@UstAlt,@SiparisYazisi,@Kalan,@KULNO,@KULADI,@ToplamMiktar)", baglanti)
            ' Both rows are read from the binding sources' Current positions, so the caller must
            ' have moved them to the movement being converted and to the matching constants row
            ' before calling.
            Dim irsaliyedetay As DataRowView = TBLSTOKHARDETBAGBindingSource1.Current
            Dim parbirim As DataRowView = TBLSABITLERBindingSource.Current

            Dim FisTuru, GC As String

            ' ISLEMNO and MUSNO are form fields set elsewhere, not columns of the movement row;
            ' the customer code and name below still come from the row itself.
            komut.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
            ' The handheld slip number FisNo fills both order-number columns.
            komut.Parameters.Add("@SiparisNo", SqlDbType.Int).Value = irsaliyedetay("FisNo")
            komut.Parameters.Add("@SiparisNumarasi", SqlDbType.Int).Value = irsaliyedetay("FisNo")
            komut.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = irsaliyedetay("IslemTipi")
            komut.Parameters.Add("@CariNo", SqlDbType.Int).Value = MUSNO
            komut.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = irsaliyedetay("CariKodu")
            komut.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = irsaliyedetay("CariAdi")
            komut.Parameters.Add("@KdvTutari", SqlDbType.Float).Value = irsaliyedetay("KdvTutar")
            komut.Parameters.Add("@Tutar", SqlDbType.Float).Value = irsaliyedetay("GenelTutar")
            ' The order date and the validity date both take IslemTarihi, while the delivery date
            ' takes the waybill date IrsaliyeTarihi.
            komut.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = irsaliyedetay("IslemTarihi")
            komut.Parameters.Add("@SiparisGecerlilikSuresi", SqlDbType.DateTime).Value = irsaliyedetay("IslemTarihi")
            komut.Parameters.Add("@TeslimTarihi", SqlDbType.DateTime).Value = irsaliyedetay("IrsaliyeTarihi")
            ' Only the exact text "Alınan" makes a purchase order with slip type A and direction
            ' G; every other IslemTipi value becomes a sales order with V and C.
            If irsaliyedetay("IslemTipi") = "Alınan" Then
                FisTuru = "A"
                GC = "G"
            Else
                FisTuru = "V"
                GC = "C"
            End If

            komut.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = FisTuru
            komut.Parameters.Add("@GC", SqlDbType.NVarChar).Value = GC

            komut.Parameters.Add("@EkIskTut1", SqlDbType.Float).Value = irsaliyedetay("EkIsk1Tutar")
            komut.Parameters.Add("@EkIskTut2", SqlDbType.Float).Value = irsaliyedetay("EkIsk2Tutar")
            komut.Parameters.Add("@EkIskTut3", SqlDbType.Float).Value = irsaliyedetay("EkIsk3Tutar")
            komut.Parameters.Add("@EkIskTutTop", SqlDbType.Float).Value = irsaliyedetay("EkIskTutar")
            komut.Parameters.Add("@AltIskYuzde1", SqlDbType.Float).Value = irsaliyedetay("EkIsk1")
            komut.Parameters.Add("@AltIskYuzde2", SqlDbType.Float).Value = irsaliyedetay("EkIsk2")
            komut.Parameters.Add("@AltIskYuzde3", SqlDbType.Float).Value = irsaliyedetay("EkIsk3")
            ' Expense total, option days, printer count and the extra transaction numbers start at
            ' zero for a new order.
            komut.Parameters.Add("@MasrafToplami", SqlDbType.Float).Value = 0
            komut.Parameters.Add("@KDVHD", SqlDbType.NVarChar).Value = irsaliyedetay("KdvHD")
            komut.Parameters.Add("@SaticiKodu", SqlDbType.NVarChar).Value = parbirim("VSaticiKodu")
            komut.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = parbirim("VSaticiAdi")
            ' The foreign-currency total is the general total divided by the DovizKuru field, so a
            ' total of 1000 at a rate of 25 stores 40.
            komut.Parameters.Add("@DovizTut", SqlDbType.Float).Value = irsaliyedetay("GenelTutar") / DovizKuru
            komut.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = parbirim("VDovizKodu")
            ' Document number, special codes and the transaction-type column are stored as empty
            ' strings rather than left null.
            komut.Parameters.Add("@BelgeNo", SqlDbType.NVarChar).Value = ""
            komut.Parameters.Add("@OzelKod1", SqlDbType.NVarChar).Value = ""
            komut.Parameters.Add("@OzelKod2", SqlDbType.NVarChar).Value = ""
            komut.Parameters.Add("@OzelKod3", SqlDbType.NVarChar).Value = ""
            komut.Parameters.Add("@IslemTipi", SqlDbType.NVarChar).Value = ""
            komut.Parameters.Add("@Ack1", SqlDbType.NVarChar).Value = irsaliyedetay("Aciklama1")
            komut.Parameters.Add("@Ack2", SqlDbType.NVarChar).Value = irsaliyedetay("Aciklama2")
            komut.Parameters.Add("@Ack3", SqlDbType.NVarChar).Value = irsaliyedetay("Aciklama3")
            komut.Parameters.Add("@Ack4", SqlDbType.NVarChar).Value = ""
            komut.Parameters.Add("@FaturaOPlanGunu", SqlDbType.Int).Value = irsaliyedetay("VadeGun")
            komut.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = parbirim("VDepoAdi")
            ' The fixed values below set the new order's terms in days, open status "A", not
            ' selected "H", shift code "99" with status "Bekliyor", and the central work station
            ' "01".
            komut.Parameters.Add("@GunAy", SqlDbType.NVarChar).Value = "Gün"
            komut.Parameters.Add("@OpsiyonGunu", SqlDbType.Int).Value = 0
            komut.Parameters.Add("@AcikKapali", SqlDbType.NVarChar).Value = "A"
            komut.Parameters.Add("@FYaz", SqlDbType.NVarChar).Value = "B"
            komut.Parameters.Add("@YaziciCount", SqlDbType.Int).Value = 0
            komut.Parameters.Add("@SecimEH", SqlDbType.NVarChar).Value = "H"
            komut.Parameters.Add("@IslemNo2", SqlDbType.Int).Value = 0
            komut.Parameters.Add("@IslemNo3", SqlDbType.Int).Value = 0
            komut.Parameters.Add("@IslemNo4", SqlDbType.Int).Value = 0
            komut.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo

            komut.Parameters.Add("@VardiyaKodu", SqlDbType.NVarChar).Value = "99"
            komut.Parameters.Add("@VardiyaDurumu", SqlDbType.NVarChar).Value = "Bekliyor"
            komut.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = DepartmanDuzeyi
            komut.Parameters.Add("@IsIstasyonKodu", SqlDbType.NVarChar).Value = "01"
            komut.Parameters.Add("@IsIstasyonAdi", SqlDbType.NVarChar).Value = "Merkez"
            komut.Parameters.Add("@OdemeBilgisi", SqlDbType.NVarChar).Value = ""
            ' One AdresNo from the movement serves as both the invoice address and the shipping
            ' address.
            komut.Parameters.Add("@FaturaAdresNo", SqlDbType.Int).Value = irsaliyedetay("AdresNo")
            komut.Parameters.Add("@SevkAdresNo", SqlDbType.Int).Value = irsaliyedetay("AdresNo")

            komut.Parameters.Add("@SiparisDurumu", SqlDbType.NVarChar).Value = ""
            komut.Parameters.Add("@Durumu", SqlDbType.NVarChar).Value = "Açık"
            komut.Parameters.Add("@UstAlt", SqlDbType.NVarChar).Value = "U"
            komut.Parameters.Add("@SiparisYazisi", SqlDbType.NVarChar).Value = "Siparişimiz aşağıda sunulmuştur.   Çalışmalarınızda başarılar dileriz.  "
            ' Kalan and ToplamMiktar both take the quantity sum from MiktarTopla for the same
            ' PocketIslemNo, so a new order starts with its whole quantity still outstanding. CDbl
            ' converts whatever the adapter returns.
            Dim Kalan As SqlParameter = komut.Parameters.Add("@Kalan", SqlDbType.Float)
            Kalan.Value = CDbl(Me.TBLSTOKHARTableAdapter.MiktarTopla(irsaliyedetay("PocketIslemNo")))
            komut.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
            komut.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
            Dim ToplamMiktar As SqlParameter = komut.Parameters.Add("@ToplamMiktar", SqlDbType.Float)
            ToplamMiktar.Value = CDbl(Me.TBLSTOKHARTableAdapter.MiktarTopla(irsaliyedetay("PocketIslemNo")))

            ' HataIslem is only set at this point. An error raised while the parameters above are
            ' being filled therefore reports the value left over from an earlier call.
            HataIslem = irsaliyedetay("PocketIslemNo")

            ' No transaction is opened, so the header row is committed as soon as ExecuteNonQuery
            ' returns. The Finally closes the connection whether or not the insert throws, and the
            ' exception still reaches the outer Catch.
            Try
                baglanti.Open()
                komut.ExecuteNonQuery()
            Finally
                baglanti.Close()
            End Try

            ' Runs only after the header insert succeeds; a line error skips the route record.
            YeniSiparisDetayYaz()
            ' The route record is written only after YeniSiparisDetayYaz returns without throwing.
            RutIslemTabloYaz()

        Catch ex As Exception
            ' The message appears before GeriAl runs, so the user is told which PocketIslemNo
            ' failed before the tables are changed.
            MsgBox("Yeni Sipariş Modülü Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Oluşturulamayan Hareket PocketIslemNo = " + HataIslem)
            ' The header and the lines written before the failure are taken back, so that no order
            ' stays in SIPARISHARDETBAG with lines missing.
            GeriAl("SIPARISHAR", "SIPARISHARDETBAG")
        End Try
    End Sub


End Class
