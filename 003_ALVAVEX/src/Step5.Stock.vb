' Loads stock data from the company's SQL Server database into the form's local binding sources:
' stock cards with their 20 price and VAT slots, depot stock levels and incoming depot transfers
' as movement rows, and price groups. The stock queries share the form fields sorgu and deger with
' StokFiltreleriEkle, which appends the filters ticked on Step2, while server, company and depot
' come from Step1 and Step3 controls. Each card is added and committed before StokFiyatlariOku
' overwrites its prices. The depot methods then find cards by filtering
' TBLSTOKKARTLARIBindingSource on StokKodu, so the cards must be loaded before either of them
' runs.
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class Step5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads every STOKKARTI row that matches the Step2 filters and has AktifPasif='A', adds one
    ''' TBLSTOKKARTLARI row for each, and merges that card's StokFiyat prices into it straight away.
    ''' The durum progress bar advances as the cards are processed.
    ''' </summary>
    Private Sub StokKartlarOku()
        lbladim.Text = "Stok Kartları Aktarılıyor..."
        ' deger must start at 0 because StokFiltreleriEkle counts upward from it, and the WHERE or
        ' AND choice below only works if it is still 0 when no filter was ticked.
        deger = 0
        ' ISNULL turns missing weights into 0, so the three weight fields of each new card always
        ' receive a number.
        sorgu = "SELECT StokNo,Kodu,StokAdi,GrupAdi,UreticiFirmaKodu,Barkodu,OzelKod1,OzelKod2,AlisKdv,SatisKdv,AlisIndirimYuzde,AlisIndirimYuzde2," & _
        "AlisIndirimYuzde3,AlisIndirimYuzde4,SatisIndirimYuzde,SatisIndirimYuzde2,SatisIndirimYuzde3,SatisIndirimYuzde4," & _
        "Aciklama,AnaBirim,IkinciBirim,IkinciBirimMiktari,UcuncuBirim,UcuncuBirimMiktari,DorduncuBirim,DorduncuBirimMiktari," & _
        "F1Fiyat,F2Fiyat,F3Fiyat,F4Fiyat,F1Kdv,F2Kdv,F3Kdv,F4Kdv,ISNULL(StokAgirlik,0) as StokAgirlik,ISNULL(StokMaxAgirlik,0) as StokMaxAgirlik,ISNULL(StokMinAgirlik,0) as StokMinAgirlik " & _
        "FROM STOKKARTI"
        StokFiltreleriEkle()
        ' For example, with only producer and special code 1 ticked, the text so far ends in "
        ' WHERE UreticiFirmaKodu=@UreticiFirmaKodu AND OzelKod1=@OzelKod1" and deger is 3, so the
        ' active check is joined with AND.
        If deger = 0 Then
            sorgu &= " WHERE AktifPasif='A'"
        Else
            sorgu &= " AND AktifPasif='A'"
        End If

        Dim dt As New DataTable

        Dim sqlbaglantisi As New SqlConnection
        ' The database name is "Ent_" followed by the company text from Step1; every method in
        ' this class builds the same connection from the same controls.
        sqlbaglantisi.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        Dim sqlad As New SqlDataAdapter(sorgu, sqlbaglantisi)
        ' All four filter values are passed whether or not they were ticked, and only the
        ' parameter names actually written into sorgu affect which rows come back.
        sqlad.SelectCommand.Parameters.AddWithValue("@GrupAdi", Step2.cmbgrup.Text)
        sqlad.SelectCommand.Parameters.AddWithValue("@UreticiFirmaKodu", Step2.cmburetici.Text)
        sqlad.SelectCommand.Parameters.AddWithValue("@OzelKod1", Step2.cmbstok1.Text)
        sqlad.SelectCommand.Parameters.AddWithValue("@OzelKod2", Step2.cmbstok2.Text)
        Dim ds As New DataSet

        ' Fill opens and closes the connection itself, so this method never calls Open or Close.
        sqlad.Fill(ds, "STOKKARTI")
        Dim bs As New BindingSource(ds, "STOKKARTI")
        dt = ds.Tables("STOKKARTI")

        ' bs has no filter or sort, so its count equals the number of rows in dt and indexing
        ' dt.Rows by i lines up with it.
        Dim recordCount As Integer = bs.Count

        durum.Maximum = recordCount

        If recordCount > 0 Then

            Dim row As DataRow = dt.Rows(0)
            Dim i As Integer

            durum.Value = 0

            For i = 0 To recordCount - 1
                durum.Value = i

                row = dt.Rows(i)

                ' The new row is the last card, which StokFiyatlariOku relies on later in this
                ' pass.
                Dim drv As DataRowView = CType(TBLSTOKKARTLARIBindingSource.AddNew, DataRowView)

                drv.Item("StokNo") = row("StokNo")
                ' ToString turns a DBNull into an empty string, so the text columns never receive
                ' DBNull, while numeric columns such as the VAT rates and discounts are copied
                ' unchanged.
                drv.Item("StokKodu") = row("Kodu").ToString
                drv.Item("StokAdi") = row("StokAdi").ToString
                drv.Item("GrupAdi") = row("GrupAdi").ToString
                drv.Item("UreticiFirma") = row("UreticiFirmaKodu").ToString
                drv.Item("Barkodu") = row("Barkodu").ToString
                drv.Item("OzelKod1") = row("OzelKod1").ToString
                drv.Item("OzelKod2") = row("OzelKod2").ToString
                drv.Item("AlisKdv") = row("AlisKdv")
                drv.Item("SatisKdv") = row("SatisKdv")
                drv.Item("AlisIndirim1") = row("AlisIndirimYuzde")
                drv.Item("AlisIndirim2") = row("AlisIndirimYuzde2")
                drv.Item("AlisIndirim3") = row("AlisIndirimYuzde3")
                drv.Item("AlisIndirim4") = row("AlisIndirimYuzde4")
                drv.Item("SatisIndirim1") = row("SatisIndirimYuzde")
                drv.Item("SatisIndirim2") = row("SatisIndirimYuzde2")
                drv.Item("SatisIndirim3") = row("SatisIndirimYuzde3")
                drv.Item("SatisIndirim4") = row("SatisIndirimYuzde4")
                drv.Item("Aciklama") = row("Aciklama").ToString
                drv.Item("AnaBirim") = row("AnaBirim").ToString
                drv.Item("IkinciBirim") = row("IkinciBirim").ToString
                drv.Item("IkinciBirimMiktari") = row("IkinciBirimMiktari")
                drv.Item("UcuncuBirim") = row("UcuncuBirim").ToString
                drv.Item("UcuncuBirimMiktari") = row("UcuncuBirimMiktari")
                drv.Item("DorduncuBirim") = row("DorduncuBirim").ToString
                drv.Item("DorduncuBirimMiktari") = row("DorduncuBirimMiktari")
                drv.Item("F1Fiyat") = row("F1Fiyat")
                drv.Item("F2Fiyat") = row("F2Fiyat")
                drv.Item("F3Fiyat") = row("F3Fiyat")
                drv.Item("F4Fiyat") = row("F4Fiyat")
                ' Slots F5 to F20 start at price 0 with VAT flag "H". They keep these values, and
                ' F1 to F4 keep the card's values, only when StokFiyatlariOku finds no StokFiyat
                ' row for the code.
                drv.Item("F5Fiyat") = 0
                drv.Item("F6Fiyat") = 0
                drv.Item("F7Fiyat") = 0
                drv.Item("F8Fiyat") = 0
                drv.Item("F9Fiyat") = 0
                drv.Item("F10Fiyat") = 0
                drv.Item("F11Fiyat") = 0
                drv.Item("F12Fiyat") = 0
                drv.Item("F13Fiyat") = 0
                drv.Item("F14Fiyat") = 0
                drv.Item("F15Fiyat") = 0
                drv.Item("F16Fiyat") = 0
                drv.Item("F17Fiyat") = 0
                drv.Item("F18Fiyat") = 0
                drv.Item("F19Fiyat") = 0
                drv.Item("F20Fiyat") = 0
                drv.Item("F1Kdv") = row("F1Kdv").ToString
                drv.Item("F2Kdv") = row("F2Kdv").ToString
                drv.Item("F3Kdv") = row("F3Kdv").ToString
                drv.Item("F4Kdv") = row("F4Kdv").ToString
                drv.Item("StokAgirlik") = row("StokAgirlik")
                drv.Item("StokMaxAgirlik") = row("StokMaxAgirlik")
                drv.Item("StokMinAgirlik") = row("StokMinAgirlik")
                drv.Item("F5Kdv") = "H"
                drv.Item("F6Kdv") = "H"
                drv.Item("F7Kdv") = "H"
                drv.Item("F8Kdv") = "H"
                drv.Item("F9Kdv") = "H"
                drv.Item("F10Kdv") = "H"
                drv.Item("F11Kdv") = "H"
                drv.Item("F12Kdv") = "H"
                drv.Item("F13Kdv") = "H"
                drv.Item("F14Kdv") = "H"
                drv.Item("F15Kdv") = "H"
                drv.Item("F16Kdv") = "H"
                drv.Item("F17Kdv") = "H"
                drv.Item("F18Kdv") = "H"
                drv.Item("F19Kdv") = "H"
                drv.Item("F20Kdv") = "H"
                ' StokAdedi and YuklemeMiktari start at 0, and the depot methods later set or add
                ' to them.
                drv.Item("YuklemeMiktari") = 0
                drv.Item("GonderAdet") = 0
                drv.Item("PckStok") = "H"
                drv.Item("StokAdedi") = 0

                ' EndEdit must commit the row before StokFiyatlariOku runs, and that call must
                ' come before the next AddNew, because it writes to the last card.
                drv.EndEdit()
                StokFiyatlariOku()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Adds the ticked Step2 stock filters (group, producer, special codes 1 and 2) to sorgu
    ''' after a WHERE and counts them in deger. The caller adds their values as @GrupAdi,
    ''' @UreticiFirmaKodu, @OzelKod1 and @OzelKod2.
    ''' </summary>
    Private Sub StokFiltreleriEkle()
        ' With no box ticked nothing is appended and deger stays 0, so callers add their own
        ' WHERE.
        If Step2.chkgrup.Checked = True Or Step2.chkuretici.Checked = True Or Step2.chkok1.Checked = True Or Step2.chkok2.Checked = True Then
            sorgu &= " WHERE"
            ' deger becomes 1 for the WHERE keyword itself, so a later value of 1 means no
            ' condition has been written yet and the next one needs no leading AND.
            deger += 1
            If Step2.chkgrup.Checked = True Then
                ' The group condition is always written first, so it never needs AND and does not
                ' test deger.
                sorgu &= " GrupAdi=@GrupAdi"
                deger += 1
            End If
            If Step2.chkuretici.Checked = True Then
                ' Each later condition tests deger: with group unticked and producer ticked, deger
                ' is 1 here, so the producer condition is written bare and deger becomes 2; any
                ' condition after it then gets " AND ".
                If deger = 1 Then
                    deger += 1
                    sorgu &= " UreticiFirmaKodu=@UreticiFirmaKodu"
                Else
                    deger += 1
                    sorgu &= " AND UreticiFirmaKodu=@UreticiFirmaKodu"
                End If
            End If
            If Step2.chkok1.Checked = True Then
                If deger = 1 Then
                    deger += 1
                    sorgu &= " OzelKod1=@OzelKod1"
                Else
                    deger += 1
                    sorgu &= " AND OzelKod1=@OzelKod1"
                End If
            End If
            If Step2.chkok2.Checked = True Then
                If deger = 1 Then
                    deger += 1
                    sorgu &= " OzelKod2=@OzelKod2"
                Else
                    deger += 1
                    sorgu &= " AND OzelKod2=@OzelKod2"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Overwrites all 20 prices and VAT flags of the last card with its StokFiyat row, matched
    ''' on the card code.
    ''' </summary>
    Private Sub StokFiyatlariOku()
        lbladim.Text = "Stok Fiyatları Aktarılıyor..."
        ' The last card is the one just added by StokKartlarOku, because no filter or sort is set
        ' while that loop runs.
        Dim drv As DataRowView = CType(TBLSTOKKARTLARIBindingSource(TBLSTOKKARTLARIBindingSource.Count - 1), DataRowView)
        ' StokKodu was stored as a string in StokKartlarOku, so the conversion from the item's
        ' Object value yields the card code used as the lookup key.
        Dim stok As String = drv.Item("StokKodu")

        Dim sqlbaglantisi As New SqlConnection
        sqlbaglantisi = New SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & Step1.txtsirket.Text & ";")
        ' A new connection is opened for each card, because this method runs once per card from
        ' inside the StokKartlarOku loop.
        Dim sqlkomut As New SqlCommand("select * from StokFiyat where Kodu=@StokKodu", sqlbaglantisi)
        Dim sqlokuyucu As SqlDataReader
        sqlkomut.Parameters.Add("@StokKodu", SqlDbType.NVarChar).Value = stok
        sqlbaglantisi.Open()
        sqlokuyucu = sqlkomut.ExecuteReader

        ' Each matching StokFiyat row overwrites all forty fields. With several rows for one code
        ' the last one read wins, and with none the card is left exactly as StokKartlarOku filled
        ' it.
        Do While sqlokuyucu.Read()
            drv.Item("F1Fiyat") = sqlokuyucu("F1Fiyat")
            drv.Item("F2Fiyat") = sqlokuyucu("F2Fiyat")
            drv.Item("F3Fiyat") = sqlokuyucu("F3Fiyat")
            drv.Item("F4Fiyat") = sqlokuyucu("F4Fiyat")
            drv.Item("F5Fiyat") = sqlokuyucu("F5Fiyat")
            drv.Item("F6Fiyat") = sqlokuyucu("F6Fiyat")
            drv.Item("F7Fiyat") = sqlokuyucu("F7Fiyat")
            drv.Item("F8Fiyat") = sqlokuyucu("F8Fiyat")
            drv.Item("F9Fiyat") = sqlokuyucu("F9Fiyat")
            drv.Item("F10Fiyat") = sqlokuyucu("F10Fiyat")
            drv.Item("F11Fiyat") = sqlokuyucu("F11Fiyat")
            drv.Item("F12Fiyat") = sqlokuyucu("F12Fiyat")
            drv.Item("F13Fiyat") = sqlokuyucu("F13Fiyat")
            drv.Item("F14Fiyat") = sqlokuyucu("F14Fiyat")
            drv.Item("F15Fiyat") = sqlokuyucu("F15Fiyat")
            drv.Item("F16Fiyat") = sqlokuyucu("F16Fiyat")
            drv.Item("F17Fiyat") = sqlokuyucu("F17Fiyat")
            drv.Item("F18Fiyat") = sqlokuyucu("F18Fiyat")
            drv.Item("F19Fiyat") = sqlokuyucu("F19Fiyat")
            drv.Item("F20Fiyat") = sqlokuyucu("F20Fiyat")
            drv.Item("F1Kdv") = sqlokuyucu("F1Kdv")
            drv.Item("F2Kdv") = sqlokuyucu("F2Kdv")
            drv.Item("F3Kdv") = sqlokuyucu("F3Kdv")
            drv.Item("F4Kdv") = sqlokuyucu("F4Kdv")
            drv.Item("F5Kdv") = sqlokuyucu("F5Kdv")
            drv.Item("F6Kdv") = sqlokuyucu("F6Kdv")
            drv.Item("F7Kdv") = sqlokuyucu("F7Kdv")
            drv.Item("F8Kdv") = sqlokuyucu("F8Kdv")
            drv.Item("F9Kdv") = sqlokuyucu("F9Kdv")
            drv.Item("F10Kdv") = sqlokuyucu("F10Kdv")
            drv.Item("F11Kdv") = sqlokuyucu("F11Kdv")
            drv.Item("F12Kdv") = sqlokuyucu("F12Kdv")
            drv.Item("F13Kdv") = sqlokuyucu("F13Kdv")
            drv.Item("F14Kdv") = sqlokuyucu("F14Kdv")
            drv.Item("F15Kdv") = sqlokuyucu("F15Kdv")
            drv.Item("F16Kdv") = sqlokuyucu("F16Kdv")
            drv.Item("F17Kdv") = sqlokuyucu("F17Kdv")
            drv.Item("F18Kdv") = sqlokuyucu("F18Kdv")
            drv.Item("F19Kdv") = sqlokuyucu("F19Kdv")
            drv.Item("F20Kdv") = sqlokuyucu("F20Kdv")
            ' Commits the overwritten values on the binding source, since drv was committed
            ' earlier by StokKartlarOku and the edit began again here.
            TBLSTOKKARTLARIBindingSource.EndEdit()
        Loop
        sqlokuyucu.Close()
        sqlbaglantisi.Close()
    End Sub

    ''' <summary>
    ''' Turns each Vstk_DepoDurumlari row for the Step3 depot into one movement row in TBLSTOKHAR,
    ''' with GC set from the sign of the stock, and then writes the signed quantity, rounded to two
    ''' decimals, into the matching card.
    ''' </summary>
    Private Sub StokDurumlariOku()
        lbladim.Text = "Depo Durumları Aktarılıyor..."
        ' The same Step2 filters used for the cards apply here, so the view rows cover the same
        ' filtered set of stock codes.
        sorgu = "SELECT * FROM Vstk_DepoDurumlari"
        deger = 0

        StokFiltreleriEkle()
        ' The depot and active conditions are always added; only the joining keyword depends on
        ' whether StokFiltreleriEkle wrote a WHERE.
        If deger = 0 Then
            sorgu &= " Where Depo=@Depo and AktifPasif='A'"
        Else
            sorgu &= " and Depo=@Depo and AktifPasif='A'"
        End If
        Dim CariTuru As String
        Dim dt As New DataTable

        Dim sqlbaglantisi As New SqlConnection
        sqlbaglantisi.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)

        Dim sqlad As New SqlDataAdapter(sorgu, sqlbaglantisi)
        sqlad.SelectCommand.Parameters.AddWithValue("@GrupAdi", Step2.cmbgrup.Text)
        sqlad.SelectCommand.Parameters.AddWithValue("@UreticiFirmaKodu", Step2.cmburetici.Text)
        sqlad.SelectCommand.Parameters.AddWithValue("@OzelKod1", Step2.cmbstok1.Text)
        sqlad.SelectCommand.Parameters.AddWithValue("@OzelKod2", Step2.cmbstok2.Text)
        sqlad.SelectCommand.Parameters.AddWithValue("@Depo", Step3.cmbdepo.Text)
        Dim ds As New DataSet

        sqlad.Fill(ds, "Vstk_DepoDurumlari")
        Dim bs As New BindingSource(ds, "Vstk_DepoDurumlari")
        dt = ds.Tables("Vstk_DepoDurumlari")

        Dim recordCount As Integer = bs.Count

        If recordCount > 0 Then

            Dim row As DataRow = dt.Rows(0)
            Dim i As Integer

            durum.Maximum = recordCount
            durum.Value = 0

            For i = 0 To recordCount - 1
                durum.Value = i

                row = dt.Rows(i)

                ' The movement holds the magnitude and the direction goes in GC: a StokAdedi of -5
                ' gives GC "C" and quantity 5, while 0 or 12 gives "G" and the same value.
                Dim miktar As Double = row("StokAdedi")
                If miktar < 0 Then
                    CariTuru = "C"
                    miktar = -miktar
                Else
                    CariTuru = "G"
                End If
                ' Each movement has all price, discount and tax amounts set to 0. Only the code,
                ' name, base unit, quantity, depot and direction come from the view row.
                Dim drv As DataRowView = CType(TBLSTOKHARBindingSource.AddNew, DataRowView)

                drv.Item("FisNo") = 0
                drv.Item("HareketTuru") = "M"
                drv.Item("CariNo") = 0
                drv.Item("CariKodu") = "Mal Sayım"
                drv.Item("CariAdi") = "Mal Sayım"
                drv.Item("IslemTipi") = "Mal Sayım"
                drv.Item("StokNo") = 0
                drv.Item("StokKodu") = row("StokKodu")
                drv.Item("StokAdi") = row("StokAdi")
                drv.Item("Miktar") = miktar
                drv.Item("FaturaMiktari") = miktar
                drv.Item("Birim") = row("AnaBirim")
                drv.Item("KdvsizBirimFiyat") = 0
                drv.Item("KdvliBirimFiyat") = 0
                drv.Item("Isk1") = 0
                drv.Item("Isk2") = 0
                drv.Item("Isk3") = 0
                drv.Item("Isk4") = 0
                drv.Item("EkIsk1") = 0
                drv.Item("EkIsk2") = 0
                drv.Item("EkIsk3") = 0
                drv.Item("KdvOrani") = 0
                drv.Item("IsksizTutar") = 0
                drv.Item("SatirIskTutar") = 0
                drv.Item("EkIskTutar") = 0
                drv.Item("IskTutar") = 0
                drv.Item("KdvTutar") = 0
                drv.Item("GenelTutar") = 0
                drv.Item("Depo") = Step3.cmbdepo.Text
                drv.Item("GC") = CariTuru
                drv.Item("KdvHD") = "H"
                drv.Item("IslemNo") = 0
                drv.Item("PocketIslemNo") = 1

                drv.EndEdit()

                ' Quotes in the code are doubled for the DataView filter expression, so a code
                ' such as O'K becomes 'O''K' and still matches.
                TBLSTOKKARTLARIBindingSource.Filter = "StokKodu='" & row("StokKodu").ToString.Replace("'", "''") & "'"
                ' Current is the first card whose code matches. The code assumes StokKartlarOku
                ' has already loaded a card for every stock code returned by the view.
                Dim drw_stok As DataRowView = CType(TBLSTOKKARTLARIBindingSource.Current, DataRowView)
                ' The quantity is read again from the row because miktar was made positive above,
                ' and the card must receive the signed value, for example -5 rather than 5.
                miktar = row("StokAdedi")
                ' Format rounds to two decimals and returns text that is converted back to a
                ' Double, so 3.456 is stored as 3.46.
                miktar = Format(miktar, "#0.00")
                ' This assignment replaces StokAdedi, unlike StokDurumlariDepoVirmandanOku, which
                ' adds to it. Running this method after that one would therefore discard the added
                ' transfer quantities.
                drw_stok.Item("StokAdedi") = miktar
                drw_stok.Item("YuklemeMiktari") = miktar
                TBLSTOKKARTLARIBindingSource.EndEdit()
                ' Removing the filter restores the full card list, so the next lookup starts from
                ' all cards and the last index is again the last card.
                TBLSTOKKARTLARIBindingSource.RemoveFilter()

            Next
        End If
    End Sub

    ''' <summary>
    ''' Adds a movement for each incoming depot transfer into the Step3 depot dated today, and adds
    ''' its quantity to the card.
    ''' </summary>
    Private Sub StokDurumlariDepoVirmandanOku()
        lbladim.Text = "Depo Durumları Aktarılıyor..."
        Dim sqlbaglantisi As New SqlConnection
        sqlbaglantisi = New SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & Step1.txtsirket.Text & ";")
        ' Only incoming ('G') rows of type 'Depo Vir.' into the Step3 depot with an invoice date
        ' from today on are read.
        Dim sqlkomut As New SqlCommand("select * from dbo.Vstk_StokHareketleri where IslemTuru = 'Depo Vir.' and GC='G' and Depo = @Depo and FaturaTarihi >= @FaturaTarihi", sqlbaglantisi)
        Dim sqlokuyucu As SqlDataReader
        sqlkomut.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = Step3.cmbdepo.Text
        ' DateTime.Now.Date is today at midnight, so every transfer dated any time today passes
        ' the >= test.
        sqlkomut.Parameters.Add("@FaturaTarihi", SqlDbType.DateTime).Value = DateTime.Now.Date
        sqlbaglantisi.Open()
        sqlokuyucu = sqlkomut.ExecuteReader
        Dim miktar As Double
        Do While sqlokuyucu.Read()
            ' The quantity is converted to base units, so 3 of a unit holding 12 becomes 36, which
            ' is the amount both the movement and the card receive.
            miktar = sqlokuyucu("Miktar") * sqlokuyucu("BirimMiktar")
            Dim drv As DataRowView = CType(TBLSTOKHARBindingSource.AddNew, DataRowView)
            drv.Item("FisNo") = 0
            drv.Item("HareketTuru") = "M"
            drv.Item("CariNo") = 0
            drv.Item("CariKodu") = "Mal Sayım"
            drv.Item("CariAdi") = "Mal Sayım"
            drv.Item("IslemTipi") = "Mal Sayım"
            drv.Item("StokNo") = 0
            drv.Item("StokKodu") = sqlokuyucu("StokKodu")
            drv.Item("StokAdi") = sqlokuyucu("StokAdi")
            drv.Item("Miktar") = miktar
            drv.Item("FaturaMiktari") = miktar
            drv.Item("Birim") = sqlokuyucu("Birim")
            drv.Item("KdvsizBirimFiyat") = 0
            drv.Item("KdvliBirimFiyat") = 0
            drv.Item("Isk1") = 0
            drv.Item("Isk2") = 0
            drv.Item("Isk3") = 0
            drv.Item("Isk4") = 0
            drv.Item("EkIsk1") = 0
            drv.Item("EkIsk2") = 0
            drv.Item("EkIsk3") = 0
            drv.Item("KdvOrani") = 0
            drv.Item("IsksizTutar") = 0
            drv.Item("SatirIskTutar") = 0
            drv.Item("EkIskTutar") = 0
            drv.Item("IskTutar") = 0
            drv.Item("KdvTutar") = 0
            drv.Item("GenelTutar") = 0
            drv.Item("Depo") = Step3.cmbdepo.Text
            ' GC is fixed to "G" because the query returns only incoming transfers.
            drv.Item("GC") = "G"
            drv.Item("KdvHD") = "H"
            drv.Item("IslemNo") = 0
            drv.Item("PocketIslemNo") = 1

            drv.EndEdit()

            ' This is the same card lookup as in StokDurumlariOku and makes the same assumption
            ' that a card with this code has been loaded.
            TBLSTOKKARTLARIBindingSource.Filter = "StokKodu='" & sqlokuyucu("StokKodu").ToString.Replace("'", "''") & "'"
            Dim drw_stok As DataRowView = CType(TBLSTOKKARTLARIBindingSource.Current, DataRowView)
            ' Each transfer's quantity is added, so a card with several transfers gets their sum.
            drw_stok.Item("StokAdedi") += miktar
            drw_stok.Item("YuklemeMiktari") += miktar
            TBLSTOKKARTLARIBindingSource.EndEdit()
            TBLSTOKKARTLARIBindingSource.RemoveFilter()
        Loop
        sqlokuyucu.Close()
        sqlbaglantisi.Close()
    End Sub

    ''' <summary>
    ''' Copies every CariFiyatlari row into TBLFIYATGRUP without any filter, keeping the group name
    ''' and its purchase and sale price values.
    ''' </summary>
    Private Sub FiyatGrupOku()
        lbladim.Text = "Fiyat Grupları Aktarılıyor..."
        Dim sqlbaglantisii As New SqlConnection
        sqlbaglantisii = New SqlConnection("Data Source=" & Step1.txtsunucu.Text & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & Step1.txtsirket.Text & ";")
        Dim sqlkomut As New SqlCommand("select * from CariFiyatlari", sqlbaglantisii)
        Dim sqlokuyucu As SqlDataReader
        sqlbaglantisii.Open()
        sqlokuyucu = sqlkomut.ExecuteReader

        Do While sqlokuyucu.Read()
            Dim drv As DataRowView = CType(TBLFIYATGRUPBindingSource.AddNew, DataRowView)
            drv.Item("FiyatGrupAdi") = sqlokuyucu("FiyatGrupAdi")
            ' The source columns AlisFiyati and SatisFiyati are stored under the shorter local
            ' names AlisFiyat and SatisFiyat.
            drv.Item("AlisFiyat") = sqlokuyucu("AlisFiyati")
            drv.Item("SatisFiyat") = sqlokuyucu("SatisFiyati")
            drv.EndEdit()
        Loop
        sqlokuyucu.Close()
        sqlbaglantisii.Close()
    End Sub
End Class
