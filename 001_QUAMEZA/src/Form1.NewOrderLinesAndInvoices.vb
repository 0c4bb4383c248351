' Copies locally held stock movement rows into the SQL Server table SIPARISHAR as order lines, and
' drives a per-row invoice transfer. Both methods walk a BindingSource by its Current position:
' MoveFirst, read Current, then MoveNext once per counted row. They share form-level state rather
' than taking arguments. The order-line writer reads ISLEMNO, MUSNO, DovizKuru, KULNO and KULADI,
' and sets HataIslem. The invoice loop sets MUSKOD and then calls four helpers in a fixed order
' for each row.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports System.Net.Mime.MediaTypeNames
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one SIPARISHAR row for each row in TBLSTOKHARBindingSource1, starting from the first.
    ''' Each insert commits on its own, with no enclosing transaction. If any row fails, the loop
    ''' stops and the error goes on to YeniSiparisYaz, which takes back the rows already written.
    ''' </summary>
    Private Sub YeniSiparisDetayYaz()
        ' Set inside the loop by the IslemTipi test on the header row, so each insert gets a
        ' matching pair: A with G, or V with C.
        Dim FISTURU As String
        Dim GCTURU As String
        Try
            Dim con As New SqlConnection
            ' The database name is Ent_ followed by sirket, so the target company database follows
            ' that field.
            con.ConnectionString = String.Format("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            ' Counted once before the loop. With zero rows the loop body never runs and nothing is
            ' inserted.
            Dim KayitAdedi As Integer = TBLSTOKHARBindingSource1.Count
            Dim SiraNo As Integer
            ' The loop reads Current and does not index rows, so it must start at the first line.
            TBLSTOKHARBindingSource1.MoveFirst()
            ' One command serves every row. Its parameters are rebuilt on each pass and cleared
            ' after each execute.
            Dim cmd2 As New SqlCommand("insert into SIPARISHAR (IslemNo,IslemTuru,CariNo,CariKodu,CariAdi,StokNo,StokKodu,StokAdi,Miktar,FaturaMiktari,Birim,BirimFiyat,BirimMiktar,AnaBirim,AnaBirimFiyat,Iskonto1,Iskonto2,Iskonto3,Iskonto4,SatIskTut1,SatIskTut2,SatIskTut3,SatIskTut4,SatirIskTut,IndirimTutari,AltIskYuzde1,AltIskYuzde2,AltIskYuzde3,EkIskTut1,EkIskTut2,EkIskTut3,EkIskTutTop,Tutar,SiparisNo,SiparisDetayNumarasi,SiparisTarihi,Kdv,KdvTutari,FisTuru,GC,Satici,SaticiAdi,TopTutar,KDVHD,DovizTut,DovizCinsi,DovizKodu,DovizTutB,Depo,OTVOrani,OTVTutari,IslemNo2,IslemNo3,IslemNo4,VardiyaNo,VardiyaKodu,Departman,SonTutar,SonTutarDov,SatMasrafTutari,OtvBirimTutari,LifoFiyat,FifoFiyat,NFiyat,NFiyatDovBr,StokTipi,Markasi,SiraNo,KalanMiktar,KULNO,KULADI,Durumu,UpdateKulNo,UpdateKulAdi)values (@IslemNo,@IslemTuru,@CariNo,@CariKodu,@CariAdi,@StokNo,@StokKodu,@StokAdi,@Miktar,@FaturaMiktari,@Birim,@BirimFiyat,@BirimMiktar,@AnaBirim,@AnaBirimFiyat,@Iskonto1,@Iskonto2,@Iskonto3,@Iskonto4,@SatIskTut1,@SatIskTut2,@SatIskTut3,@SatIskTut4,@SatirIskTut,@IndirimTutari,@AltIskYuzde1,@AltIskYuzde2,@AltIskYuzde3,@EkIskTut1,@EkIskTut2,@EkIskTut3,@EkIskTutTop,@Tutar,@SiparisNo,@SiparisDetayNumarasi,@SiparisTarihi,@Kdv,@KdvTutari,@FisTuru,@GC,@Satici,@SaticiAdi,@TopTutar,@KDVHD,@DovizTut,@DovizCinsi,@DovizKodu,@DovizTutB,@Depo,@OTVOrani,@OTVTutari,@IslemNo2,@IslemNo3,@IslemNo4,@VardiyaNo,@VardiyaKodu,@Departman,@SonTutar,@SonTutarDov,@SatMasrafTutari,@OtvBirimTutari,@LifoFiyat,@FifoFiyat,@NFiyat,@NFiyatDovBr,@StokTipi,@Markasi,@SiraNo,@KalanMiktar,@KULNO,@KULADI,@Durumu,@UpdateKulNo,@UpdateKulAdi)", con)
            For SiraNo = 1 To KayitAdedi
                ' TBLSTOKHARDETBAGBindingSource1 is never moved here. Every line therefore takes
                ' the same header values: SiparisNo, SiparisTarihi, KdvHD and the A/V choice.
                Dim drv As DataRowView = TBLSTOKHARDETBAGBindingSource1.Current
                Dim drvSTOKHAR As DataRowView = TBLSTOKHARBindingSource1.Current
                ' The settings row is read the same way, so every line shares one salesperson,
                ' currency code and warehouse.
                Dim drvSabit As DataRowView = TBLSABITLERBindingSource.Current
                ' Single quotes are doubled so that a stock code containing an apostrophe still
                ' forms a valid filter expression.
                TBLSTOKKARTLARIBindingSource.Filter = "StokKodu = '" & drvSTOKHAR.Item("StokKodu").ToString().Replace("'", "''") & "'"
                ' The first stock card that matches the filter supplies AnaBirim. If no card
                ' matches, Current is Nothing and reading AnaBirim throws, which sends control to
                ' the Catch block.
                Dim drvStok As DataRowView = TBLSTOKKARTLARIBindingSource.Current
                ' ISLEMNO is written both here and into IslemNo4, so the two columns always carry
                ' the same value.
                cmd2.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
                cmd2.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = drvSTOKHAR.Item("IslemTipi")
                cmd2.Parameters.Add("@CariNo", SqlDbType.Int).Value = MUSNO
                cmd2.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drvSTOKHAR.Item("CariKodu")
                cmd2.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = drvSTOKHAR.Item("CariAdi")
                cmd2.Parameters.Add("@StokNo", SqlDbType.Int).Value = 0
                cmd2.Parameters.Add("@StokKodu", SqlDbType.NVarChar).Value = drvSTOKHAR.Item("StokKodu")
                cmd2.Parameters.Add("@StokAdi", SqlDbType.NVarChar).Value = drvSTOKHAR.Item("StokAdi")
                cmd2.Parameters.Add("@Miktar", SqlDbType.Float).Value = drvSTOKHAR.Item("Miktar")
                cmd2.Parameters.Add("@FaturaMiktari", SqlDbType.Float).Value = drvSTOKHAR.Item("FaturaMiktari")
                cmd2.Parameters.Add("@Birim", SqlDbType.NVarChar).Value = drvSTOKHAR.Item("Birim")
                ' Unit price before discounts is the undiscounted total divided by quantity. For
                ' example, IsksizTutar 150 with Miktar 3 gives 50.
                cmd2.Parameters.Add("@BirimFiyat", SqlDbType.Float).Value = drvSTOKHAR.Item("IsksizTutar") / drvSTOKHAR.Item("Miktar")
                ' The ratio of quantity to invoiced quantity. For example, Miktar 12 with
                ' FaturaMiktari 2 gives 6.
                cmd2.Parameters.Add("@BirimMiktar", SqlDbType.Float).Value = drvSTOKHAR.Item("Miktar") / drvSTOKHAR.Item("FaturaMiktari")
                cmd2.Parameters.Add("@AnaBirim", SqlDbType.NVarChar).Value = drvStok.Item("AnaBirim")
                ' Uses the same formula as BirimFiyat, so the main-unit price always equals the
                ' line unit price.
                cmd2.Parameters.Add("@AnaBirimFiyat", SqlDbType.Float).Value = drvSTOKHAR.Item("IsksizTutar") / drvSTOKHAR.Item("Miktar")
                cmd2.Parameters.Add("@Iskonto1", SqlDbType.Float).Value = drvSTOKHAR.Item("Isk1")
                cmd2.Parameters.Add("@Iskonto2", SqlDbType.Float).Value = drvSTOKHAR.Item("Isk2")
                cmd2.Parameters.Add("@Iskonto3", SqlDbType.Float).Value = drvSTOKHAR.Item("Isk3")
                cmd2.Parameters.Add("@Iskonto4", SqlDbType.Float).Value = drvSTOKHAR.Item("Isk4")
                cmd2.Parameters.Add("@SatIskTut1", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@SatIskTut2", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@SatIskTut3", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@SatIskTut4", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@SatirIskTut", SqlDbType.Float).Value = drvSTOKHAR.Item("SatirIskTutar")
                cmd2.Parameters.Add("@IndirimTutari", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@AltIskYuzde1", SqlDbType.Float).Value = drvSTOKHAR.Item("EkIsk1")
                cmd2.Parameters.Add("@AltIskYuzde2", SqlDbType.Float).Value = drvSTOKHAR.Item("EkIsk2")
                cmd2.Parameters.Add("@AltIskYuzde3", SqlDbType.Float).Value = drvSTOKHAR.Item("EkIsk3")
                cmd2.Parameters.Add("@EkIskTut1", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@EkIskTut2", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@EkIskTut3", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@EkIskTutTop", SqlDbType.Float).Value = drvSTOKHAR.Item("EkIskTutar")
                cmd2.Parameters.Add("@Tutar", SqlDbType.Float).Value = drvSTOKHAR.Item("IsksizTutar")
                cmd2.Parameters.Add("@SiparisNo", SqlDbType.Int).Value = drv.Item("FisNo")
                cmd2.Parameters.Add("@SiparisDetayNumarasi", SqlDbType.NVarChar).Value = "BAK"
                cmd2.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = drv.Item("IslemTarihi")
                cmd2.Parameters.Add("@Kdv", SqlDbType.Float).Value = drvSTOKHAR.Item("KdvOrani")
                cmd2.Parameters.Add("@KdvTutari", SqlDbType.Float).Value = drvSTOKHAR.Item("KdvTutar")
                ' The test reads the header row's IslemTipi, while the IslemTuru column above
                ' comes from the line's own IslemTipi. Only the exact text Alınan selects A/G; any
                ' other value gives V/C.
                If drv.Item("IslemTipi") = "Alınan" Then
                    FISTURU = "A"
                    GCTURU = "G"
                Else
                    FISTURU = "V"
                    GCTURU = "C"
                End If

                cmd2.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = FISTURU
                cmd2.Parameters.Add("@GC", SqlDbType.NVarChar).Value = GCTURU
                cmd2.Parameters.Add("@Satici", SqlDbType.NVarChar).Value = drvSabit.Item("VSaticiKodu")
                cmd2.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = drvSabit.Item("VSaticiAdi")
                cmd2.Parameters.Add("@TopTutar", SqlDbType.Float).Value = drvSTOKHAR.Item("GenelTutar")
                cmd2.Parameters.Add("@KDVHD", SqlDbType.NVarChar).Value = drv.Item("KdvHD")
                ' Converts the line total at DovizKuru. For example, GenelTutar 200 at rate 40
                ' gives 5.
                cmd2.Parameters.Add("@DovizTut", SqlDbType.Float).Value = drvSTOKHAR.Item("GenelTutar") / DovizKuru
                cmd2.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
                cmd2.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = drvSabit.Item("VDovizKodu")
                ' Converts the undiscounted unit price at the same rate. For example, (150 / 3) /
                ' 40 = 1.25.
                cmd2.Parameters.Add("@DovizTutB", SqlDbType.Float).Value = (drvSTOKHAR.Item("IsksizTutar") / drvSTOKHAR.Item("Miktar")) / DovizKuru
                cmd2.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = drvSabit.Item("VDepoAdi")
                cmd2.Parameters.Add("@OTVOrani", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@OTVTutari", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@IslemNo2", SqlDbType.Int).Value = 0
                cmd2.Parameters.Add("@IslemNo3", SqlDbType.Int).Value = 0
                cmd2.Parameters.Add("@IslemNo4", SqlDbType.Int).Value = ISLEMNO
                cmd2.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo
                cmd2.Parameters.Add("@VardiyaKodu", SqlDbType.NVarChar).Value = "99"
                cmd2.Parameters.Add("@VardiyaDurumu", SqlDbType.NVarChar).Value = "Beklemede"
                cmd2.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = DepartmanDuzeyi
                ' SonTutar and TopTutar both take GenelTutar, and SonTutarDov is that amount
                ' divided by DovizKuru, so it matches DovizTut.
                cmd2.Parameters.Add("@SonTutar", SqlDbType.Float).Value = drvSTOKHAR.Item("GenelTutar")
                cmd2.Parameters.Add("@SonTutarDov", SqlDbType.Float).Value = drvSTOKHAR.Item("GenelTutar") / DovizKuru
                cmd2.Parameters.Add("@SatMasrafTutari", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@OtvBirimTutari", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@LifoFiyat", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@FifoFiyat", SqlDbType.Float).Value = 0
                cmd2.Parameters.Add("@NFiyat", SqlDbType.Float).Value = drvSTOKHAR.Item("KdvsizBirimFiyat")
                cmd2.Parameters.Add("@NFiyatDovBr", SqlDbType.Float).Value = drvSTOKHAR.Item("KdvsizBirimFiyat") / DovizKuru
                cmd2.Parameters.Add("@StokTipi", SqlDbType.NVarChar).Value = "+ Ürün"
                cmd2.Parameters.Add("@Markasi", SqlDbType.NVarChar).Value = "Genel"
                ' The loop counter is 1-based and advances with the cursor, so SiraNo gives each
                ' line's position in the order.
                cmd2.Parameters.Add("@SiraNo", SqlDbType.Int).Value = SiraNo
                ' The remaining quantity starts equal to the invoiced quantity.
                cmd2.Parameters.Add("@KalanMiktar", SqlDbType.Float).Value = drvSTOKHAR.Item("FaturaMiktari")
                cmd2.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
                cmd2.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
                cmd2.Parameters.Add("@Durumu", SqlDbType.NVarChar).Value = "Bekliyor"
                cmd2.Parameters.Add("@UpdateKulNo", SqlDbType.Int).Value = KULNO
                cmd2.Parameters.Add("@UpdateKulAdi", SqlDbType.NVarChar).Value = KULADI
                ' Set before the insert so that, if this row fails, the Catch message names its
                ' PocketIslemNo and stock code.
                HataIslem = drvSTOKHAR.Item("PocketIslemNo").ToString & "Stok Kodu = " & drvSTOKHAR.Item("StokKodu")
                ' The connection is opened and closed around each single insert. The inner Finally
                ' closes it even when ExecuteNonQuery throws.
                con.Open()
                Try
                    cmd2.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try
                ' Leaves the collection empty, so the next row's Add calls do not stack onto this
                ' row's parameters.
                cmd2.Parameters.Clear()
                ' This runs after a successful insert. After a failure, the Finally block below
                ' clears the last stock filter.
                TBLSTOKKARTLARIBindingSource.RemoveFilter()
                ' Advances to the next line that the next pass will read through Current.
                TBLSTOKHARBindingSource1.MoveNext()
            Next
        Catch ex As Exception
            ' The message shows HataIslem, which holds the row that was being written when the
            ' failure happened.
            MsgBox("Yeni Sipariş Modülü Detay Kalemi Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Oluşturulamayan Hareket PocketIslemNo = " & HataIslem, MsgBoxStyle.OkOnly)
            ' A bare Throw rethrows the same exception with its stack trace, so the caller still
            ' sees the failure after the message box.
            Throw
        Finally
            ' Runs on every exit path, so the stock list is never left filtered to one code.
            TBLSTOKKARTLARIBindingSource.RemoveFilter()
        End Try
    End Sub

    ''' <summary>
    ''' Steps through every header row in TBLSTOKHARDETBAGBindingSource and writes one invoice per
    ''' row. A progress bar counts from 1 up to the row count.
    ''' </summary>
    Private Sub FaturaAktar()
        Dim KayitAdedi As Integer
        KayitAdedi = TBLSTOKHARDETBAGBindingSource.Count
        ' Value is reset before Maximum is changed, so the bar never holds a value above a smaller
        ' new Maximum.
        pbaktif.Value = 0
        pbaktif.Maximum = KayitAdedi
        ' With no rows, the bar stays at 0 of 0 and nothing is called.
        If KayitAdedi > 0 Then
            TBLSTOKHARDETBAGBindingSource.MoveFirst()
            Dim SiraNo As Integer
            For SiraNo = 1 To KayitAdedi
                ' The value runs from 1 to KayitAdedi, which equals Maximum, so it stays within
                ' the bar's range.
                pbaktif.Value = SiraNo
                Dim drvFatura As DataRowView = TBLSTOKHARDETBAGBindingSource.Current
                ' MUSKOD is set to the current row's customer code before the four calls below,
                ' which run in this order for each row.
                MUSKOD = drvFatura.Item("CariKodu")
                IslemNoAl("Fatura")
                SabitlerAl()
                CariBilgiAl()
                FaturaYaz()
                ' Moves Current forward so the next pass reads the next header row.
                TBLSTOKHARDETBAGBindingSource.MoveNext()
            Next
        End If
    End Sub

End Class
