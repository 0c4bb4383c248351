Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' "Yeni" when the ERP's Parametre row 'Sipariş Modülü' says the new order module
    ''' (SIPARISHARDETBAG/SIPARISHAR) is in use; any other value keeps SipHarDetBag/SipHar.
    ''' </summary>
    Private SiparisModulu As String

    ''' <summary>
    ''' Reads the shift number, the rate in DOVIZT row 1 and the order module from the ERP, and the
    ''' department from the handheld's constants row. The order and invoice writers read these
    ''' fields. If a query returns no row, the value from the previous call stays.
    ''' </summary>
    Private Sub SabitlerAl()
        ' Everything below sits in one Try. A failure in any query therefore also skips the
        ' department fields read from the constants row. The single message covers all four
        ' values, and every field not yet reached keeps what the previous call left in it.
        Try
            ' Each writer in this class builds the same connection string: the server in sunucu,
            ' the user ENTEGRE with its password kept in My.Settings, and a catalog named "Ent_"
            ' followed by sirket. All ERP reads and writes therefore go to the database of the
            ' company held in sirket.
            Using PKSNCon As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            PKSNCon.Open()
            Dim PKSNCmd As SqlCommand
            ' One command object serves all three queries. Only its CommandText changes between
            ' them, and the parameter added for the third query stays attached to it from then on.
            PKSNCmd = PKSNCon.CreateCommand
            PKSNCmd.CommandText = "select Deger from Parametre where Param='Vardiya No'"
            Dim reader As SqlDataReader
            reader = PKSNCmd.ExecuteReader()
            ' The loop keeps the last row it reads. If Parametre held several 'Vardiya No' rows,
            ' the final one would win; with no row, VardiyaNo keeps its old value.
            While reader.Read()
                VardiyaNo = reader.GetValue(0)
            End While
            ' The reader is closed before the same connection runs the next command. A
            ' SqlConnection allows only one open reader at a time unless multiple active result
            ' sets are turned on, and this connection string does not turn them on.
            reader.Close()
            PKSNCmd.CommandText = "select GunFiyati from DOVIZT where NoId=1"
            reader = PKSNCmd.ExecuteReader()
            While reader.Read()
                ' DovizKuru later divides every header total in FaturaYaz and every line total in
                ' StokHareketleriYaz. The value read here therefore sets the DovizTut of all
                ' invoices written after this call.
                DovizKuru = reader.GetValue(0)
            End While
            reader.Close()
            ' The module name is passed as an NVarChar parameter rather than as literal text. This
            ' keeps the non-ASCII characters of 'Sipariş Modülü' as Unicode when the server
            ' compares it with Param.
            PKSNCmd.CommandText = "select Deger from Parametre where Param=@Param"
            PKSNCmd.Parameters.Add("@Param", SqlDbType.NVarChar).Value = "Sipariş Modülü"
            reader = PKSNCmd.ExecuteReader()
            While reader.Read()
                ' ToString turns a DBNull Deger into an empty string, which SiparisAktar treats
                ' like any value other than "Yeni".
                SiparisModulu = reader.GetValue(0).ToString
            End While
            PKSNCon.Close()
            End Using

            ' Current is the handheld's constants row. If the binding source has no rows, Current
            ' is Nothing and the Item calls below throw into the catch.
            Dim DrvSabitler As DataRowView = TBLSABITLERBindingSource.Current
            ' Of these three fields, only DepartmanDuzeyi is passed on by the writers in this
            ' class. It goes as Departman into AMUSTERI, STOKHARDETBAG and STOKHAR.
            DepartmanKodu = DrvSabitler.Item("DepartmanKodu").ToString
            DepartmanAdi = DrvSabitler.Item("DepartmanAdi").ToString
            DepartmanDuzeyi = DrvSabitler.Item("DepartmanDuzeyi").ToString
        Catch ex As Exception
            MsgBox("Sabit Bilgiler (Vardiya No, Döviz Kuru, Departman) alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

    ''' <summary>
    ''' Sets MUSNO to the ERP number of the customer whose code is in MUSKOD. A code that no
    ''' customer card carries gives 0, so the record is not written under an earlier customer.
    ''' </summary>
    Private Sub CariBilgiAl()
        ' MUSNO is reset first. An unknown code and a failed query then both leave 0 rather than
        ' the number of the customer handled before.
        MUSNO = 0
        Try
            ' SELECT * brings back the whole card, but only its MUSNO column is read below.
            Dim gelecekTumVeri As String = "SELECT * FROM AMUSTERI Where MUSKOD=@MUSKOD"
            Dim dt As New DataTable
            ' The connection is never opened here by hand. SqlDataAdapter.Fill opens a closed
            ' connection for the query and closes it again afterwards.
            Dim myConnection As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            Dim myAdapter As New SqlDataAdapter(gelecekTumVeri, myConnection)
            ' If(MUSKOD, "") sends an empty string when MUSKOD is Nothing. The query then still
            ' runs, and only a card stored with an empty code could match.
            myAdapter.SelectCommand.Parameters.Add("@MUSKOD", SqlDbType.NVarChar).Value = If(MUSKOD, "")
            myAdapter.Fill(dt)
            ' With several cards under the same code, the first row returned is taken. The query
            ' has no ORDER BY, so the server decides which card that is.
            If dt.Rows.Count > 0 Then
                ' CType throws on a DBNull MUSNO. The catch then shows the connection message, and
                ' MUSNO stays at 0 from the reset above.
                MUSNO = CType(dt.Rows(0)("MUSNO"), Integer)
            Else
                ' The message does not stop the caller. The movement is still written, with MUSNO
                ' 0 and the code that is in MUSKOD.
                MsgBox("Cari Kart bulunamadı, kayıt Cari No 0 ile yazılacak. Cari Kodu = " & MUSKOD)
            End If
        Catch ex As Exception
            MsgBox("Cari Bilgisi alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz. Cari Kodu = " & MUSKOD)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the current new customer card in AMUSTERI under the MUSNO that MusNoAl has just
    ''' taken, with its address in Adres and, for a customer added on the route, its stop in Rut.
    ''' The handheld's movements of this customer then take the new number.
    ''' </summary>
    Private Sub YeniCariAc()
        Try
            ' Both rows are read at the binding sources' Current positions. The caller must
            ' already have moved TBLCARIKARTLARBindingSource to the card that is to be opened.
            Dim drvCari As DataRowView = TBLCARIKARTLARBindingSource.Current
            Dim drvSabit As DataRowView = TBLSABITLERBindingSource.Current
            ' HataIslem is set before any database work, so the catch message names this card
            ' whichever step fails.
            HataIslem = drvCari.Item("CariKodu")
            Using baglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            ' The balances start at 0: the customer's invoices and collections reach ACARI in the
            ' later steps.
            Dim komut As New SqlCommand("insert into AMUSTERI (MUSNO,MUSKOD,MUSADI,YETKILI,MUSADRES1,MUSADRES2,MUSTEL,MUSTEL2,MUSCEP,MUSIL,MUSILCE,RISK,FiyatGrupAdi,Tipi,MUSVERGI,MUSVERNO,MUSACIKLA1,MUSACIKLA2,MUSACIKLA3,Iskonto1,Iskonto2,Iskonto3,FaturaOPlanGunu,GunAy,FatKes,Kilitli,MUSBORC,MUSALACAK,MUSBAKIYE,TaksitTutari,Gorunum,SaticiKodu,Departman)values (@MUSNO,@MUSKOD,@MUSADI,@YETKILI,@MUSADRES1,@MUSADRES2,@MUSTEL,@MUSTEL2,@MUSCEP,@MUSIL,@MUSILCE,@RISK,@FiyatGrupAdi,@Tipi,@MUSVERGI,@MUSVERNO,@MUSACIKLA1,@MUSACIKLA2,@MUSACIKLA3,@Iskonto1,@Iskonto2,@Iskonto3,@FaturaOPlanGunu,@GunAy,@FatKes,@Kilitli,@MUSBORC,@MUSALACAK,@MUSBAKIYE,@TaksitTutari,@Gorunum,@SaticiKodu,@Departman)", baglanti)
            ' MUSNO is not fetched here. Whatever value the field holds when the method starts
            ' becomes the new card's number, and the same number is later copied to the handheld's
            ' movements.
            komut.Parameters.Add("@MUSNO", SqlDbType.Int).Value = MUSNO
            komut.Parameters.Add("@MUSKOD", SqlDbType.NVarChar).Value = drvCari.Item("CariKodu")
            komut.Parameters.Add("@MUSADI", SqlDbType.NVarChar).Value = drvCari.Item("CariAdi")
            komut.Parameters.Add("@YETKILI", SqlDbType.NVarChar).Value = drvCari.Item("Yetkili")
            komut.Parameters.Add("@MUSADRES1", SqlDbType.NVarChar).Value = drvCari.Item("Adres1")
            komut.Parameters.Add("@MUSADRES2", SqlDbType.NVarChar).Value = drvCari.Item("Adres2")
            komut.Parameters.Add("@MUSTEL", SqlDbType.NVarChar).Value = drvCari.Item("Tel1")
            komut.Parameters.Add("@MUSTEL2", SqlDbType.NVarChar).Value = drvCari.Item("Tel2")
            komut.Parameters.Add("@MUSCEP", SqlDbType.NVarChar).Value = drvCari.Item("Cep")
            komut.Parameters.Add("@MUSIL", SqlDbType.NVarChar).Value = drvCari.Item("Il")
            komut.Parameters.Add("@MUSILCE", SqlDbType.NVarChar).Value = drvCari.Item("Ilce")
            ' A DBNull in the handheld row is passed through to the insert as a database NULL, not
            ' as 0, for these Float and Int columns as well as for the text ones.
            komut.Parameters.Add("@RISK", SqlDbType.Float).Value = drvCari.Item("RiskLimiti")
            komut.Parameters.Add("@FiyatGrupAdi", SqlDbType.NVarChar).Value = drvCari.Item("FiyatGrup")
            komut.Parameters.Add("@Tipi", SqlDbType.NVarChar).Value = drvCari.Item("CariTipi")
            komut.Parameters.Add("@MUSVERGI", SqlDbType.NVarChar).Value = drvCari.Item("VergiDairesi")
            komut.Parameters.Add("@MUSVERNO", SqlDbType.NVarChar).Value = drvCari.Item("VergiNo")
            komut.Parameters.Add("@MUSACIKLA1", SqlDbType.NVarChar).Value = drvCari.Item("Aciklama1")
            komut.Parameters.Add("@MUSACIKLA2", SqlDbType.NVarChar).Value = drvCari.Item("Aciklama2")
            komut.Parameters.Add("@MUSACIKLA3", SqlDbType.NVarChar).Value = drvCari.Item("Aciklama3")
            komut.Parameters.Add("@Iskonto1", SqlDbType.Float).Value = drvCari.Item("Iskonto1")
            komut.Parameters.Add("@Iskonto2", SqlDbType.Float).Value = drvCari.Item("Iskonto2")
            komut.Parameters.Add("@Iskonto3", SqlDbType.Float).Value = drvCari.Item("Iskonto3")
            komut.Parameters.Add("@FaturaOPlanGunu", SqlDbType.Int).Value = drvCari.Item("VadeGun")
            komut.Parameters.Add("@GunAy", SqlDbType.NVarChar).Value = drvCari.Item("GunAy")
            komut.Parameters.Add("@FatKes", SqlDbType.NVarChar).Value = drvCari.Item("FaturaKes")
            komut.Parameters.Add("@Kilitli", SqlDbType.NVarChar).Value = drvCari.Item("Kilitli")
            komut.Parameters.Add("@MUSBORC", SqlDbType.Float).Value = 0
            komut.Parameters.Add("@MUSALACAK", SqlDbType.Float).Value = 0
            komut.Parameters.Add("@MUSBAKIYE", SqlDbType.Float).Value = 0
            komut.Parameters.Add("@TaksitTutari", SqlDbType.Float).Value = 0
            komut.Parameters.Add("@Gorunum", SqlDbType.Int).Value = 0
            ' The seller code comes from the constants row, not from the card, so every card
            ' opened in one pass carries this handheld's seller.
            komut.Parameters.Add("@SaticiKodu", SqlDbType.NVarChar).Value = drvSabit.Item("VSaticiKodu")
            komut.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = DepartmanDuzeyi

            ' The Adres row reuses the card's own fields. Its Aciklama takes only Aciklama1;
            ' Aciklama2 and Aciklama3 reach AMUSTERI alone.
            Dim adres As New SqlCommand("insert into Adres (CariKodu,CariAdi,AdresNo,Adres1,Adres2,Il,Ilce,Tel1,Tel2,Aciklama)values (@CariKodu,@CariAdi,@AdresNo,@Adres1,@Adres2,@Il,@Ilce,@Tel1,@Tel2,@Aciklama)", baglanti)
            adres.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drvCari.Item("CariKodu")
            adres.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = drvCari.Item("CariAdi")
            adres.Parameters.Add("@AdresNo", SqlDbType.Int).Value = drvCari.Item("AdresNo")
            adres.Parameters.Add("@Adres1", SqlDbType.NVarChar).Value = drvCari.Item("Adres1")
            adres.Parameters.Add("@Adres2", SqlDbType.NVarChar).Value = drvCari.Item("Adres2")
            adres.Parameters.Add("@Il", SqlDbType.NVarChar).Value = drvCari.Item("Il")
            adres.Parameters.Add("@Ilce", SqlDbType.NVarChar).Value = drvCari.Item("Ilce")
            adres.Parameters.Add("@Tel1", SqlDbType.NVarChar).Value = drvCari.Item("Tel1")
            adres.Parameters.Add("@Tel2", SqlDbType.NVarChar).Value = drvCari.Item("Tel2")
            adres.Parameters.Add("@Aciklama", SqlDbType.NVarChar).Value = drvCari.Item("Aciklama1")

            ' Both commands are built before Open. The inserts then run on this one connection in
            ' a fixed order: AMUSTERI first, then Adres, then Rut when it applies.
            baglanti.Open()
            komut.ExecuteNonQuery()
            adres.ExecuteNonQuery()
            ' RutIci "E" marks a card opened on the route; it joins the route at its RutSira.
            If drvCari.Item("RutIci").ToString = "E" Then
                ' ToString above turns a DBNull RutIci into an empty string, so a card without a
                ' value is handled like one not on the route. The route name comes from the
                ' constants row and the position from the card's RutSira.
                Dim rut As New SqlCommand("insert into Rut (RutAdi,RutSirasi,CariKodu,CariUnvani,AdresNo)values (@RutAdi,@RutSirasi,@CariKodu,@CariUnvani,@AdresNo)", baglanti)
                rut.Parameters.Add("@RutAdi", SqlDbType.NVarChar).Value = drvSabit.Item("RutAdi")
                rut.Parameters.Add("@RutSirasi", SqlDbType.Int).Value = drvCari.Item("RutSira")
                rut.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drvCari.Item("CariKodu")
                rut.Parameters.Add("@CariUnvani", SqlDbType.NVarChar).Value = drvCari.Item("CariAdi")
                rut.Parameters.Add("@AdresNo", SqlDbType.Int).Value = drvCari.Item("AdresNo")
                rut.ExecuteNonQuery()
            End If
            baglanti.Close()
            End Using

            ' These two updates run only after every insert above has succeeded, because any
            ' exception jumps straight to the catch. A card that fails leaves the handheld's
            ' movement headers and lines under their old customer number. Both updates pass the
            ' new MUSNO with the card's code and name.
            TBLSTOKHARDETBAGTableAdapter.CariNoGuncelle(MUSNO, drvCari.Item("CariKodu"), drvCari.Item("CariAdi"))
            TBLSTOKHARTableAdapter.CariNoGuncelle(MUSNO, drvCari.Item("CariKodu"), drvCari.Item("CariAdi"))
        Catch ex As Exception
            MsgBox("Yeni Cari Kart Açılamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz. Açılamayan Cari Kodu = " & HataIslem)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the coordinates taken on the handheld back to the customers' cards in PPlaka.
    ''' </summary>
    Private Sub GPSNoktaGuncelle()
        ' The count is taken once, and the loop then steps through that many rows with MoveNext.
        ' The binding source must not change size while the loop runs.
        Dim KayitAdedi As Integer = TBLCARICLUBKARTBindingSource.Count
        ' The shared progress bar is reset for this step. With no cards its maximum becomes 0 and
        ' the loop below is skipped.
        pbaktif.Value = 0
        pbaktif.Maximum = KayitAdedi
        If KayitAdedi > 0 Then
            TBLCARICLUBKARTBindingSource.MoveFirst()
            For SiraNo As Integer = 1 To KayitAdedi
                ' The bar runs from 1 to KayitAdedi and stands at its maximum once the last card
                ' has been sent.
                pbaktif.Value = SiraNo
                Dim drvClub As DataRowView = TBLCARICLUBKARTBindingSource.Current
                Try
                    HataIslem = drvClub.Item("CariKodu")
                    ' A new connection is opened and closed for every card. A dropped connection
                    ' then fails only the cards sent after it, and each failure shows its own
                    ' message.
                    Using baglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
                    ' A card is matched on both CariKodu and KartNo. If no PPlaka row matches, the
                    ' update changes nothing and raises no error, so that card passes without any
                    ' message.
                    Dim komut As New SqlCommand("UPDATE PPlaka SET Enlem=@Enlem, Boylam=@Boylam WHERE CariKodu=@CariKodu and KartNo=@KartNo", baglanti)
                    ' The coordinates are sent as text, in the form the handheld stored them.
                    komut.Parameters.Add("@Enlem", SqlDbType.NVarChar).Value = drvClub.Item("Enlem")
                    komut.Parameters.Add("@Boylam", SqlDbType.NVarChar).Value = drvClub.Item("Boylam")
                    komut.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drvClub.Item("CariKodu")
                    komut.Parameters.Add("@KartNo", SqlDbType.NVarChar).Value = drvClub.Item("CariKartNo")
                    baglanti.Open()
                    komut.ExecuteNonQuery()
                    baglanti.Close()
                    End Using
                Catch ex As Exception
                    MsgBox("GPS Bilgisi Güncellenemedi. SQL Server ile bağlantı kesilmediğinden emin olunuz. Cari Kodu = " & HataIslem)
                End Try
                ' MoveNext sits outside the Try, so a failed card does not stop the walk over the
                ' rest.
                TBLCARICLUBKARTBindingSource.MoveNext()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes the customer transactions made on the handheld (those with a PocketIslemNo; the
    ''' ERP's own history carries 0) to ACARI, each under a new ISLEMNO, and the cash side of a
    ''' transaction that names a cash box to KASAHAR.
    ''' </summary>
    Private Sub CariHareketlerAktar()
        ' The filter leaves out rows whose PocketIslemNo is 0. It also stays on the binding source
        ' after this method returns, for any later user of TBLCARIISLEMLERBindingSource.
        TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo<>0"
        Dim KayitAdedi As Integer = TBLCARIISLEMLERBindingSource.Count
        pbaktif.Value = 0
        pbaktif.Maximum = KayitAdedi
        If KayitAdedi > 0 Then
            TBLCARIISLEMLERBindingSource.MoveFirst()
            For SiraNo As Integer = 1 To KayitAdedi
                pbaktif.Value = SiraNo
                Dim drvIslem As DataRowView = TBLCARIISLEMLERBindingSource.Current
                ' MUSKOD must be set here, before CariBilgiAl looks the customer up by it and
                ' before CariHareketYaz writes it to ACARI.
                MUSKOD = drvIslem.Item("CariKodu")
                ' IslemNoAl runs outside the Try and before the lookup, so each handheld row uses
                ' up a number even when its write later fails. ISLEMNO ties the ACARI row and any
                ' KASAHAR row of the same transaction together.
                IslemNoAl("Tahsilat")
                ' CariBilgiAl shows its own messages and leaves MUSNO at 0 on failure. The write
                ' below still runs in that case, under customer number 0.
                CariBilgiAl()
                Try
                    HataIslem = drvIslem.Item("PocketIslemNo")
                    ' CariHareketYaz receives BA, Borc and Alacak exactly as the handheld recorded
                    ' them, with an empty invoice number.
                    CariHareketYaz(ISLEMNO, drvIslem.Item("Tarih"), drvIslem.Item("CariAdi"), drvIslem.Item("IslemTipi"), drvIslem.Item("Aciklama"), drvIslem.Item("BA"), drvIslem.Item("Borc"), drvIslem.Item("Alacak"), "")
                    ' ToString makes a DBNull KasaKodu empty, so a row without a cash box gets
                    ' only its ACARI side. If CariHareketYaz above throws, this block is skipped
                    ' as well.
                    If drvIslem.Item("KasaKodu").ToString <> "" Then
                        Using baglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
                        ' The cash box takes the opposite side: a collection credited to the
                        ' customer is a debit (money in) for the box.
                        Dim komut As New SqlCommand("insert into KASAHAR (ISLEMNO,KASAKODU,KASAADI,KasaPos,TARIH,MUSNO,MUSKOD,MUSADI,BAACIKLA,ACIKLAMA,BA,BORC,ALACAK,MAKBUZNO,KULNO,KULADI)values (@ISLEMNO,@KASAKODU,@KASAADI,@KasaPos,@TARIH,@MUSNO,@MUSKOD,@MUSADI,@BAACIKLA,@ACIKLAMA,@BA,@BORC,@ALACAK,@MAKBUZNO,@KULNO,@KULADI)", baglanti)
                        komut.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = ISLEMNO
                        komut.Parameters.Add("@KASAKODU", SqlDbType.NVarChar).Value = drvIslem.Item("KasaKodu")
                        komut.Parameters.Add("@KASAADI", SqlDbType.NVarChar).Value = drvIslem.Item("KasaAdi")
                        komut.Parameters.Add("@KasaPos", SqlDbType.NVarChar).Value = drvIslem.Item("KasaTipi")
                        komut.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = drvIslem.Item("Tarih")
                        komut.Parameters.Add("@MUSNO", SqlDbType.Int).Value = MUSNO
                        komut.Parameters.Add("@MUSKOD", SqlDbType.NVarChar).Value = drvIslem.Item("CariKodu")
                        komut.Parameters.Add("@MUSADI", SqlDbType.NVarChar).Value = drvIslem.Item("CariAdi")
                        komut.Parameters.Add("@BAACIKLA", SqlDbType.NVarChar).Value = drvIslem.Item("IslemTipi")
                        komut.Parameters.Add("@ACIKLAMA", SqlDbType.NVarChar).Value = drvIslem.Item("Aciklama")
                        ' Example: a collection of 150 stored as BA "A", Borc 0, Alacak 150
                        ' becomes BA "B", BORC 150, ALACAK 0 in KASAHAR. Any BA other than "A", an
                        ' empty one included, becomes "A".
                        If drvIslem.Item("BA").ToString = "A" Then
                            komut.Parameters.Add("@BA", SqlDbType.NVarChar).Value = "B"
                        Else
                            komut.Parameters.Add("@BA", SqlDbType.NVarChar).Value = "A"
                        End If
                        ' The amounts are swapped to match the flipped side. KASAHAR's BORC takes
                        ' the customer's Alacak, and its ALACAK takes the customer's Borc.
                        komut.Parameters.Add("@BORC", SqlDbType.Float).Value = drvIslem.Item("Alacak")
                        komut.Parameters.Add("@ALACAK", SqlDbType.Float).Value = drvIslem.Item("Borc")
                        ' MakbuzNo, KasaTipi and the user fields go only to KASAHAR; the ACARI row
                        ' of the same transaction gets none of them.
                        komut.Parameters.Add("@MAKBUZNO", SqlDbType.Int).Value = drvIslem.Item("MakbuzNo")
                        komut.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
                        komut.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
                        baglanti.Open()
                        komut.ExecuteNonQuery()
                        baglanti.Close()
                        End Using
                    End If
                Catch ex As Exception
                    MsgBox("Cari Hareket Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Oluşturulamayan Hareket PocketIslemNo = " & HataIslem)
                End Try
                TBLCARIISLEMLERBindingSource.MoveNext()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Deletes the rows written under ISLEMNO from a document's lines table and its header table,
    ''' for a document whose writing failed partway. Errors reach the caller.
    ''' </summary>
    Private Sub GeriAl(ByVal SatirTablosu As String, ByVal BaslikTablosu As String)
        Using baglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            ' Table names cannot be SQL parameters, so they are joined into the command text, and
            ' only the IslemNo value is a parameter. The lines table is emptied first and the
            ' header table second, both in one batch.
            Dim komut As New SqlCommand("delete from " & SatirTablosu & " where IslemNo=@IslemNo; delete from " & BaslikTablosu & " where IslemNo=@IslemNo", baglanti)
            ' The current ISLEMNO is used. GeriAl must therefore run before anything takes a new
            ' number, or it would delete under the wrong document.
            komut.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
            baglanti.Open()
            ' There is no catch here. When the delete throws, the Using still closes the
            ' connection, and the exception goes on to the caller.
            komut.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Inserts one ACARI row for the customer in MUSNO and MUSKOD. FaturaNo goes to TESSIRNO,
    ''' which is empty for a movement that is not an invoice. Errors reach the caller's catch.
    ''' </summary>
    Private Sub CariHareketYaz(ByVal IslemNumarasi As Integer, ByVal Tarih As Object, ByVal CariAdi As Object, ByVal IslemTipi As Object, ByVal Aciklama As Object, ByVal BA As Object, ByVal Borc As Object, ByVal Alacak As Object, ByVal FaturaNo As String)
        ' Each call opens its own connection, so writing a movement does not depend on any
        ' connection the caller holds.
        Using SqlBaglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
        Dim SqlKomut As New SqlCommand("insert into ACARI (MUSNO,MUSKOD,MUSADI,TARIH,BAACIKLA,ACIKLAMA,BA,BORC,ALACAK,ISLEMNO,TESSIRNO)values (@MUSNO,@MUSKOD,@MUSADI,@TARIH,@BAACIKLA,@ACIKLAMA,@BA,@BORC,@ALACAK,@ISLEMNO,@TESSIRNO)", SqlBaglanti)
        ' MUSNO and MUSKOD come from the class fields, not from parameters. Callers set MUSKOD and
        ' run CariBilgiAl first so that the row lands under the right customer.
        SqlKomut.Parameters.Add("@MUSNO", SqlDbType.Int).Value = MUSNO
        SqlKomut.Parameters.Add("@MUSKOD", SqlDbType.NVarChar).Value = MUSKOD
        SqlKomut.Parameters.Add("@MUSADI", SqlDbType.NVarChar).Value = CariAdi
        ' Tarih, Borc and the other Object parameters are passed straight through. A DBNull from
        ' the caller becomes NULL, and a value that cannot convert fails at ExecuteNonQuery.
        SqlKomut.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = Tarih
        SqlKomut.Parameters.Add("@BAACIKLA", SqlDbType.NVarChar).Value = IslemTipi
        SqlKomut.Parameters.Add("@ACIKLAMA", SqlDbType.NVarChar).Value = Aciklama
        SqlKomut.Parameters.Add("@BA", SqlDbType.NVarChar).Value = BA
        SqlKomut.Parameters.Add("@BORC", SqlDbType.Float).Value = Borc
        SqlKomut.Parameters.Add("@ALACAK", SqlDbType.Float).Value = Alacak
        ' Every caller in this class passes its current ISLEMNO here. The ACARI row therefore
        ' shares its number with the document or transaction it belongs to.
        SqlKomut.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = IslemNumarasi
        SqlKomut.Parameters.Add("@TESSIRNO", SqlDbType.NVarChar).Value = FaturaNo
        SqlBaglanti.Open()
        SqlKomut.ExecuteNonQuery()
        SqlBaglanti.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Walks the order headers (HareketTuru 'S') and writes each with its lines under a new
    ''' ISLEMNO, through the order module that SabitlerAl read.
    ''' </summary>
    Private Sub SiparisAktar()
        ' This walk uses TBLSTOKHARDETBAGBindingSource1 and TBLSTOKHARBindingSource1, not the pair
        ' of binding sources that FaturaYaz reads.
        Dim KayitAdedi As Integer = TBLSTOKHARDETBAGBindingSource1.Count
        pbaktif.Value = 0
        pbaktif.Maximum = KayitAdedi
        If KayitAdedi > 0 Then
            TBLSTOKHARDETBAGBindingSource1.MoveFirst()
            For SiraNo As Integer = 1 To KayitAdedi
                pbaktif.Value = SiraNo
                Dim drvSiparis As DataRowView = TBLSTOKHARDETBAGBindingSource1.Current
                ' MUSKOD is set here because CariBilgiAl reads it.
                MUSKOD = drvSiparis.Item("CariKodu")
                ' The lines are filtered here as in the PositionChanged handler, which MoveFirst
                ' does not raise when the first header is already current.
                TBLSTOKHARBindingSource1.Filter = "PocketIslemNo=" & drvSiparis.Item("PocketIslemNo")
                ' ISLEMNO and MUSNO are class fields. These two calls therefore have to come
                ' before the writer that follows, so that it finds this order's values in them.
                IslemNoAl("Siparis")
                CariBilgiAl()
                ' Only the exact string "Yeni" picks the new module. Nothing, an empty value or
                ' any other spelling goes to SiparisYaz.
                If SiparisModulu = "Yeni" Then
                    YeniSiparisYaz()
                Else
                    SiparisYaz()
                End If
                ' There is no Try in this loop. An exception that escapes any of the calls above
                ' ends the whole walk and reaches this method's caller.
                TBLSTOKHARDETBAGBindingSource1.MoveNext()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Records the current order as an operation on the seller's route in RutIslem.
    ''' </summary>
    Private Sub RutIslemTabloYaz()
        Try
            ' The current order header is read here. The method must be called while
            ' TBLSTOKHARDETBAGBindingSource1 still points at the order just written, that is,
            ' before MoveNext.
            Dim drvSiparis As DataRowView = TBLSTOKHARDETBAGBindingSource1.Current
            Dim drvSabit As DataRowView = TBLSABITLERBindingSource.Current
            Using baglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            Dim komut As New SqlCommand("insert into RutIslem (RutKodu,RutAdi,CariKodu,CariAdi,AdresNo,Tarih,IslemNo,IslemTuru,Tutar,SaticiKodu,KULNO,KULADI)values (@RutKodu,@RutAdi,@CariKodu,@CariAdi,@AdresNo,@Tarih,@IslemNo,@IslemTuru,@Tutar,@SaticiKodu,@KULNO,@KULADI)", baglanti)
            komut.Parameters.Add("@RutKodu", SqlDbType.NVarChar).Value = drvSabit.Item("RutKodu")
            komut.Parameters.Add("@RutAdi", SqlDbType.NVarChar).Value = drvSabit.Item("RutAdi")
            komut.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drvSiparis.Item("CariKodu")
            komut.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = drvSiparis.Item("CariAdi")
            komut.Parameters.Add("@AdresNo", SqlDbType.Int).Value = drvSiparis.Item("AdresNo")
            komut.Parameters.Add("@Tarih", SqlDbType.DateTime).Value = drvSiparis.Item("IslemTarihi")
            ' ISLEMNO links this route row to the order written under the same number.
            komut.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
            komut.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = drvSiparis.Item("IslemTipi")
            ' Tutar is the header's GenelTutar as the handheld computed it.
            komut.Parameters.Add("@Tutar", SqlDbType.Float).Value = drvSiparis.Item("GenelTutar")
            komut.Parameters.Add("@SaticiKodu", SqlDbType.NVarChar).Value = drvSabit.Item("VSaticiKodu")
            komut.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
            komut.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
            baglanti.Open()
            komut.ExecuteNonQuery()
            baglanti.Close()
            End Using
        Catch ex As Exception
            ' HataIslem is not set in this method, so the message shows whatever value the last
            ' writer left in it.
            MsgBox("Rut İşlem Kaydı Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Oluşturulamayan Hareket PocketIslemNo = " & HataIslem)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the current invoice header to STOKHARDETBAG under ISLEMNO, its lines to STOKHAR
    ''' and the customer's side to ACARI, whose TESSIRNO links the invoice to its lines.
    ''' </summary>
    Private Sub FaturaYaz()
        Try
            ' The header is the current row of TBLSTOKHARDETBAGBindingSource. ISLEMNO and MUSNO
            ' must already be set for it, because this method fetches neither.
            Dim drvFatura As DataRowView = TBLSTOKHARDETBAGBindingSource.Current
            Dim drvSabit As DataRowView = TBLSABITLERBindingSource.Current
            ' FisTuru is "F" for every invoice and is passed on unchanged to each of its lines.
            Dim FisTuru As String = "F"
            Dim GC As String
            ' A purchase brings goods in; every other invoice sends them out.
            If drvFatura.Item("IslemTipi").ToString = "Alış" Then
                GC = "G"
            Else
                GC = "C"
            End If
            ' HataIslem is set before the first write, so the message below names this invoice
            ' whichever write fails.
            HataIslem = drvFatura.Item("PocketIslemNo")

            Using SqlBaglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            Dim SqlKomut As New SqlCommand("insert into STOKHARDETBAG (IslemNo,IslemTuru,CariNo,CariKodu,CariAdi,Tutar,SiparisTarihi,KdvTutari,FisTuru,GC,EkIskTut1,EkIskTut2,EkIskTut3,EkIskTutTop,FaturaNo,FaturaTarihi,Satici,DovizTut,DovizCinsi,DovizKodu,IrsNo,Ack1,Ack2,Ack3,KULNO,KULADI,FatSerNo,SaticiAdi,AltIskYuzde1,AltIskYuzde2,AltIskYuzde3,FaturaOPlanGunu,Depo,GunAy,AcikKapali,FisNo,VardiyaNo,Departman,KDVHD,YazarKasaNo,TevkifatOrani,TevkifatTutari,FaturaAdresNo,SevkAdresNo)values (@IslemNo,@IslemTuru,@CariNo,@CariKodu,@CariAdi,@Tutar,@SiparisTarihi,@KdvTutari,@FisTuru,@GC,@EkIskTut1,@EkIskTut2,@EkIskTut3,@EkIskTutTop,@FaturaNo,@FaturaTarihi,@Satici,@DovizTut,@DovizCinsi,@DovizKodu,@IrsNo,@Ack1,@Ack2,@Ack3,@KULNO,@KULADI,@FatSerNo,@SaticiAdi,@AltIskYuzde1,@AltIskYuzde2,@AltIskYuzde3,@FaturaOPlanGunu,@Depo,@GunAy,@AcikKapali,@FisNo,@VardiyaNo,@Departman,@KDVHD,@YazarKasaNo,@TevkifatOrani,@TevkifatTutari,@FaturaAdresNo,@SevkAdresNo)", SqlBaglanti)
            SqlKomut.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
            SqlKomut.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = drvFatura.Item("IslemTipi")
            SqlKomut.Parameters.Add("@CariNo", SqlDbType.Int).Value = MUSNO
            SqlKomut.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drvFatura.Item("CariKodu")
            SqlKomut.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = drvFatura.Item("CariAdi")
            SqlKomut.Parameters.Add("@Tutar", SqlDbType.Float).Value = drvFatura.Item("GenelTutar")
            SqlKomut.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = drvFatura.Item("IslemTarihi")
            SqlKomut.Parameters.Add("@KdvTutari", SqlDbType.Float).Value = drvFatura.Item("KdvTutar")
            SqlKomut.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = FisTuru
            SqlKomut.Parameters.Add("@GC", SqlDbType.NVarChar).Value = GC
            SqlKomut.Parameters.Add("@EkIskTut1", SqlDbType.Float).Value = drvFatura.Item("EkIsk1Tutar")
            SqlKomut.Parameters.Add("@EkIskTut2", SqlDbType.Float).Value = drvFatura.Item("EkIsk2Tutar")
            SqlKomut.Parameters.Add("@EkIskTut3", SqlDbType.Float).Value = drvFatura.Item("EkIsk3Tutar")
            SqlKomut.Parameters.Add("@EkIskTutTop", SqlDbType.Float).Value = drvFatura.Item("EkIskTutar")
            ' FaturaNo and FisNo both take the handheld's FisNo.
            SqlKomut.Parameters.Add("@FaturaNo", SqlDbType.Int).Value = drvFatura.Item("FisNo")
            SqlKomut.Parameters.Add("@FaturaTarihi", SqlDbType.DateTime).Value = drvFatura.Item("IslemTarihi")
            SqlKomut.Parameters.Add("@Satici", SqlDbType.NVarChar).Value = drvSabit.Item("VSaticiKodu")
            ' Example: GenelTutar 300 with DovizKuru 30 gives a DovizTut of 10. DovizCinsi is 1 on
            ' every invoice, and DovizKodu comes from the constants row.
            SqlKomut.Parameters.Add("@DovizTut", SqlDbType.Float).Value = drvFatura.Item("GenelTutar") / DovizKuru
            SqlKomut.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
            SqlKomut.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = drvSabit.Item("VDovizKodu")
            SqlKomut.Parameters.Add("@IrsNo", SqlDbType.Int).Value = drvFatura.Item("IrsaliyeNo")
            SqlKomut.Parameters.Add("@Ack1", SqlDbType.NVarChar).Value = drvFatura.Item("Aciklama1")
            SqlKomut.Parameters.Add("@Ack2", SqlDbType.NVarChar).Value = drvFatura.Item("Aciklama2")
            SqlKomut.Parameters.Add("@Ack3", SqlDbType.NVarChar).Value = drvFatura.Item("Aciklama3")
            SqlKomut.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
            SqlKomut.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
            SqlKomut.Parameters.Add("@FatSerNo", SqlDbType.NVarChar).Value = drvSabit.Item("FSeri")
            SqlKomut.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = drvSabit.Item("VSaticiAdi")
            SqlKomut.Parameters.Add("@AltIskYuzde1", SqlDbType.Float).Value = drvFatura.Item("EkIsk1")
            SqlKomut.Parameters.Add("@AltIskYuzde2", SqlDbType.Float).Value = drvFatura.Item("EkIsk2")
            SqlKomut.Parameters.Add("@AltIskYuzde3", SqlDbType.Float).Value = drvFatura.Item("EkIsk3")
            SqlKomut.Parameters.Add("@FaturaOPlanGunu", SqlDbType.Int).Value = drvFatura.Item("VadeGun")
            SqlKomut.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = drvSabit.Item("VDepoAdi")
            ' GunAy is "Gün" on every invoice, while the number of days comes from the header's
            ' VadeGun.
            SqlKomut.Parameters.Add("@GunAy", SqlDbType.NVarChar).Value = "Gün"
            SqlKomut.Parameters.Add("@AcikKapali", SqlDbType.NVarChar).Value = drvFatura.Item("AcikKapali")
            SqlKomut.Parameters.Add("@FisNo", SqlDbType.Int).Value = drvFatura.Item("FisNo")
            ' VardiyaNo and DepartmanDuzeyi are the values SabitlerAl last read. SabitlerAl has to
            ' run before the invoices are written, or these fields carry stale or empty values.
            SqlKomut.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo
            SqlKomut.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = DepartmanDuzeyi
            SqlKomut.Parameters.Add("@KDVHD", SqlDbType.NVarChar).Value = drvFatura.Item("KdvHD")
            SqlKomut.Parameters.Add("@YazarKasaNo", SqlDbType.Int).Value = drvFatura.Item("YazarKasaNo")
            SqlKomut.Parameters.Add("@TevkifatOrani", SqlDbType.Float).Value = drvFatura.Item("Tevkifat")
            SqlKomut.Parameters.Add("@TevkifatTutari", SqlDbType.Float).Value = drvFatura.Item("TevkifatTutar")
            ' The invoice address and the shipping address both take the header's AdresNo.
            SqlKomut.Parameters.Add("@FaturaAdresNo", SqlDbType.Int).Value = drvFatura.Item("AdresNo")
            SqlKomut.Parameters.Add("@SevkAdresNo", SqlDbType.Int).Value = drvFatura.Item("AdresNo")
            SqlBaglanti.Open()
            SqlKomut.ExecuteNonQuery()
            SqlBaglanti.Close()
            End Using

            ' The lines are filtered here as in the PositionChanged handler, which MoveFirst does
            ' not raise when the first header is already current.
            TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & drvFatura.Item("PocketIslemNo")
            ' The lines are written after the header and before the ACARI row. If a line fails,
            ' the catch below removes the header and the lines already written, and the ACARI row
            ' is never written.
            StokHareketleriYaz(ISLEMNO, drvFatura.Item("IslemTipi"), FisTuru, GC, MUSNO, drvSabit.Item("VDepoAdi"), drvFatura.Item("IslemTarihi"), drvFatura.Item("FisNo"))

            ' A sale is a debit on the customer, a purchase a credit.
            If GC = "C" Then
                ' Example: a sale with GenelTutar 500 and FisNo 1234 gives an ACARI row with BA
                ' "B", BORC 500, ALACAK 0 and TESSIRNO "1234".
                CariHareketYaz(ISLEMNO, drvFatura.Item("IslemTarihi"), drvFatura.Item("CariAdi"), drvFatura.Item("IslemTipi"), drvFatura.Item("Aciklama1"), "B", drvFatura.Item("GenelTutar"), 0, drvFatura.Item("FisNo").ToString)
            Else
                ' Every IslemTipi other than "Alış" set GC to "C", so only purchases reach this
                ' branch.
                CariHareketYaz(ISLEMNO, drvFatura.Item("IslemTarihi"), drvFatura.Item("CariAdi"), drvFatura.Item("IslemTipi"), drvFatura.Item("Aciklama1"), "A", 0, drvFatura.Item("GenelTutar"), drvFatura.Item("FisNo").ToString)
            End If
        Catch ex As Exception
            ' The message is shown before the rollback. GeriAl runs inside this Catch and deletes
            ' by ISLEMNO, which still holds this invoice's number. An error in that delete is not
            ' caught here and leaves this method.
            MsgBox("Fatura Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Oluşturulamayan Hareket PocketIslemNo = " & HataIslem)
            ' The header and the lines written before the failure are taken back, so that no invoice
            ' stays in STOKHARDETBAG with lines missing.
            GeriAl("STOKHAR", "STOKHARDETBAG")
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one STOKHAR row for each line in TBLSTOKHARBindingSource, which the caller has
    ''' filtered to the header being written. Errors reach the caller's catch, which takes back the
    ''' lines already written.
    ''' </summary>
    Private Sub StokHareketleriYaz(ByVal IslemNumarasi As Integer, ByVal IslemTuru As Object, ByVal FisTuru As String, ByVal GC As String, ByVal CariNo As Integer, ByVal Depo As Object, ByVal Tarih As Object, ByVal FaturaNo As Object)
        ' One connection and one command serve all the lines. The connection is opened and closed
        ' around each insert, and the Using disposes it even when a line throws.
        Using SqlBaglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
        Dim SqlKomut As New SqlCommand("insert into STOKHAR (IslemNo,IslemTuru,CariNo,CariKodu,CariAdi,StokKodu,StokAdi,Miktar,FaturaMiktari,Birim,BirimMiktar,BirimFiyat,Iskonto1,Iskonto2,Iskonto3,Iskonto4,AltIskYuzde1,AltIskYuzde2,AltIskYuzde3,Tutar,SatirIskTut,EkIskTutTop,Kdv,KdvTutari,TopTutar,FisTuru,GC,FaturaNo,FaturaTarihi,SiparisTarihi,Satici,SaticiAdi,KDVHD,DovizTut,DovizCinsi,DovizKodu,Depo,KULNO,KULADI,VardiyaNo,Departman)values (@IslemNo,@IslemTuru,@CariNo,@CariKodu,@CariAdi,@StokKodu,@StokAdi,@Miktar,@FaturaMiktari,@Birim,@BirimMiktar,@BirimFiyat,@Iskonto1,@Iskonto2,@Iskonto3,@Iskonto4,@AltIskYuzde1,@AltIskYuzde2,@AltIskYuzde3,@Tutar,@SatirIskTut,@EkIskTutTop,@Kdv,@KdvTutari,@TopTutar,@FisTuru,@GC,@FaturaNo,@FaturaTarihi,@SiparisTarihi,@Satici,@SaticiAdi,@KDVHD,@DovizTut,@DovizCinsi,@DovizKodu,@Depo,@KULNO,@KULADI,@VardiyaNo,@Departman)", SqlBaglanti)
        ' The count is taken from the filtered view. With no lines, nothing is inserted and no
        ' error is raised.
        Dim KayitAdedi As Integer = TBLSTOKHARBindingSource.Count
        ' MoveFirst starts every call at the first line. Each of the two calls DepoVirmanYaz makes
        ' for one transfer therefore writes the full set of lines.
        TBLSTOKHARBindingSource.MoveFirst()
        For SiraNo As Integer = 1 To KayitAdedi
            Dim drvSatir As DataRowView = TBLSTOKHARBindingSource.Current
            ' The constants row is read again for each line; only the seller and currency fields
            ' come from it.
            Dim drvSabit As DataRowView = TBLSABITLERBindingSource.Current
            ' The parameters are added anew on each pass and cleared after the insert. Without the
            ' Clear, the second line would add a second @IslemNo to the same command and its
            ' insert would fail.
            SqlKomut.Parameters.Add("@IslemNo", SqlDbType.Int).Value = IslemNumarasi
            SqlKomut.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = IslemTuru
            SqlKomut.Parameters.Add("@CariNo", SqlDbType.Int).Value = CariNo
            SqlKomut.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drvSatir.Item("CariKodu")
            SqlKomut.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = drvSatir.Item("CariAdi")
            SqlKomut.Parameters.Add("@StokKodu", SqlDbType.NVarChar).Value = drvSatir.Item("StokKodu")
            SqlKomut.Parameters.Add("@StokAdi", SqlDbType.NVarChar).Value = drvSatir.Item("StokAdi")
            SqlKomut.Parameters.Add("@Miktar", SqlDbType.Float).Value = drvSatir.Item("Miktar")
            SqlKomut.Parameters.Add("@FaturaMiktari", SqlDbType.Float).Value = drvSatir.Item("FaturaMiktari")
            SqlKomut.Parameters.Add("@Birim", SqlDbType.NVarChar).Value = drvSatir.Item("Birim")
            SqlKomut.Parameters.Add("@BirimMiktar", SqlDbType.Float).Value = 1
            ' "H" selects the price without VAT, as in SiparisDetayYaz.
            If drvSatir.Item("KdvHD").ToString = "H" Then
                SqlKomut.Parameters.Add("@BirimFiyat", SqlDbType.Float).Value = drvSatir.Item("KdvsizBirimFiyat")
            Else
                SqlKomut.Parameters.Add("@BirimFiyat", SqlDbType.Float).Value = drvSatir.Item("KdvliBirimFiyat")
            End If
            SqlKomut.Parameters.Add("@Iskonto1", SqlDbType.Float).Value = drvSatir.Item("Isk1")
            SqlKomut.Parameters.Add("@Iskonto2", SqlDbType.Float).Value = drvSatir.Item("Isk2")
            SqlKomut.Parameters.Add("@Iskonto3", SqlDbType.Float).Value = drvSatir.Item("Isk3")
            SqlKomut.Parameters.Add("@Iskonto4", SqlDbType.Float).Value = drvSatir.Item("Isk4")
            SqlKomut.Parameters.Add("@AltIskYuzde1", SqlDbType.Float).Value = drvSatir.Item("EkIsk1")
            SqlKomut.Parameters.Add("@AltIskYuzde2", SqlDbType.Float).Value = drvSatir.Item("EkIsk2")
            SqlKomut.Parameters.Add("@AltIskYuzde3", SqlDbType.Float).Value = drvSatir.Item("EkIsk3")
            SqlKomut.Parameters.Add("@Tutar", SqlDbType.Float).Value = drvSatir.Item("IsksizTutar")
            SqlKomut.Parameters.Add("@SatirIskTut", SqlDbType.Float).Value = drvSatir.Item("SatirIskTutar")
            SqlKomut.Parameters.Add("@EkIskTutTop", SqlDbType.Float).Value = drvSatir.Item("EkIskTutar")
            SqlKomut.Parameters.Add("@Kdv", SqlDbType.Float).Value = drvSatir.Item("KdvOrani")
            SqlKomut.Parameters.Add("@KdvTutari", SqlDbType.Float).Value = drvSatir.Item("KdvTutar")
            SqlKomut.Parameters.Add("@TopTutar", SqlDbType.Float).Value = drvSatir.Item("GenelTutar")
            SqlKomut.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = FisTuru
            SqlKomut.Parameters.Add("@GC", SqlDbType.NVarChar).Value = GC
            ' FaturaNo and both dates come from the caller. An invoice and a depot transfer each
            ' pass their own FisNo and date here.
            SqlKomut.Parameters.Add("@FaturaNo", SqlDbType.Int).Value = FaturaNo
            SqlKomut.Parameters.Add("@FaturaTarihi", SqlDbType.DateTime).Value = Tarih
            SqlKomut.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = Tarih
            SqlKomut.Parameters.Add("@Satici", SqlDbType.NVarChar).Value = drvSabit.Item("VSaticiKodu")
            SqlKomut.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = drvSabit.Item("VSaticiAdi")
            SqlKomut.Parameters.Add("@KDVHD", SqlDbType.NVarChar).Value = drvSatir.Item("KdvHD")
            ' This is the same conversion as on the invoice header: the line's GenelTutar divided
            ' by DovizKuru.
            SqlKomut.Parameters.Add("@DovizTut", SqlDbType.Float).Value = drvSatir.Item("GenelTutar") / DovizKuru
            SqlKomut.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
            SqlKomut.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = drvSabit.Item("VDovizKodu")
            SqlKomut.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = Depo
            SqlKomut.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
            SqlKomut.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
            SqlKomut.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo
            SqlKomut.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = DepartmanDuzeyi
            ' HataIslem is overwritten for each line with its PocketIslemNo joined to its stock
            ' code, so a failure message points at the line that failed.
            HataIslem = drvSatir.Item("PocketIslemNo").ToString & "Stok Kodu = " & drvSatir.Item("StokKodu")
            SqlBaglanti.Open()
            SqlKomut.ExecuteNonQuery()
            SqlBaglanti.Close()
            ' Clear comes after the insert. When ExecuteNonQuery throws, the loop ends with this
            ' line's parameters still on the command, which is discarded with the Using.
            SqlKomut.Parameters.Clear()
            ' MoveNext moves the shared binding source, which is left on the last line after the
            ' loop. Callers rely on the MoveFirst above, not on where this method leaves it.
            TBLSTOKHARBindingSource.MoveNext()
        Next
        End Using
    End Sub

    ''' <summary>
    ''' Writes each bordro under a new BORDRONO and ISLEMNO: its cheques and notes go to CEK,
    ''' each under a new PORTFOYNO, and its total to the customer's credit in ACARI. Then empties
    ''' the handheld's TBLBORDRO.
    ''' </summary>
    Private Sub BordroAktar()
        Dim KayitAdedi As Integer = TBLBORDROBindingSource.Count
        pbaktif.Value = 0
        pbaktif.Maximum = KayitAdedi
        If KayitAdedi > 0 Then
            TBLBORDROBindingSource.MoveFirst()
            For SiraNo As Integer = 1 To KayitAdedi
                pbaktif.Value = SiraNo
                Dim drvBordro As DataRowView = TBLBORDROBindingSource.Current
                ' MUSKOD is set before CariBilgiAl and CariHareketYaz use it.
                MUSKOD = drvBordro.Item("CariKodu")
                ' BORDRONO, ISLEMNO and MUSNO are fetched once per bordro, outside the Try. Every
                ' cheque or note of the bordro shares the same BORDRONO and ISLEMNO, and a bordro
                ' that fails still uses up its numbers.
                BordroNoAl()
                IslemNoAl("Bordro")
                CariBilgiAl()
                ' The filter picks the evrak rows that share the bordro's PocketIslemNo. It
                ' replaces any earlier filter on this binding source.
                TBLCEKSENETBindingSource.Filter = "PocketIslemNo=" & drvBordro.Item("PocketIslemNo")
                Try
                    HataIslem = drvBordro.Item("PocketIslemNo")
                    ' A bordro with no evrak skips the inner loop and writes only its ACARI
                    ' credit.
                    Dim EvrakAdedi As Integer = TBLCEKSENETBindingSource.Count
                    TBLCEKSENETBindingSource.MoveFirst()
                    For EvrakSiraNo As Integer = 1 To EvrakAdedi
                        Dim drvEvrak As DataRowView = TBLCEKSENETBindingSource.Current
                        ' PortfoyNoAl is called for each evrak just before its insert, so each CEK
                        ' row gets its own PORTFOYNO.
                        PortfoyNoAl()
                        Using baglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
                        Dim komut As New SqlCommand("insert into CEK (BORDRONO,CEKNO,PORTFOYNO,EVRAKTUR,CEKDURUM,TARIH,MUSKODU,MUSADI,VADETARIH,TUTAR,CIRO,BORCLU,ODEMEYERI,ODVERDA,ODNERNO,HESAPNO,BANKA,BANKASUBE,DURUM,ISLEMNO,Parcali,ParcaliBakiye)values (@BORDRONO,@CEKNO,@PORTFOYNO,@EVRAKTUR,@CEKDURUM,@TARIH,@MUSKODU,@MUSADI,@VADETARIH,@TUTAR,@CIRO,@BORCLU,@ODEMEYERI,@ODVERDA,@ODNERNO,@HESAPNO,@BANKA,@BANKASUBE,@DURUM,@ISLEMNO,@Parcali,@ParcaliBakiye)", baglanti)
                        komut.Parameters.Add("@BORDRONO", SqlDbType.Int).Value = BORDRONO
                        ' The handheld's EvrakNo is stored in CEKNO.
                        komut.Parameters.Add("@CEKNO", SqlDbType.Int).Value = drvEvrak.Item("EvrakNo")
                        komut.Parameters.Add("@PORTFOYNO", SqlDbType.Int).Value = PORTFOYNO
                        komut.Parameters.Add("@EVRAKTUR", SqlDbType.NVarChar).Value = drvEvrak.Item("EvrakTuru")
                        komut.Parameters.Add("@CEKDURUM", SqlDbType.NVarChar).Value = drvEvrak.Item("EvrakDurum")
                        komut.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = drvEvrak.Item("Tarih")
                        komut.Parameters.Add("@MUSKODU", SqlDbType.NVarChar).Value = drvEvrak.Item("CariKodu")
                        komut.Parameters.Add("@MUSADI", SqlDbType.NVarChar).Value = drvEvrak.Item("CariAdi")
                        komut.Parameters.Add("@VADETARIH", SqlDbType.DateTime).Value = drvEvrak.Item("VadeTarihi")
                        komut.Parameters.Add("@TUTAR", SqlDbType.Float).Value = drvEvrak.Item("Tutar")
                        komut.Parameters.Add("@CIRO", SqlDbType.NVarChar).Value = drvEvrak.Item("Ciro")
                        komut.Parameters.Add("@BORCLU", SqlDbType.NVarChar).Value = drvEvrak.Item("Borclu")
                        komut.Parameters.Add("@ODEMEYERI", SqlDbType.NVarChar).Value = drvEvrak.Item("OdemeYeri")
                        ' The evrak's VergiDairesi and VergiNo go to ODVERDA and ODNERNO.
                        komut.Parameters.Add("@ODVERDA", SqlDbType.NVarChar).Value = drvEvrak.Item("VergiDairesi")
                        komut.Parameters.Add("@ODNERNO", SqlDbType.NVarChar).Value = drvEvrak.Item("VergiNo")
                        komut.Parameters.Add("@HESAPNO", SqlDbType.NVarChar).Value = drvEvrak.Item("HesapNo")
                        komut.Parameters.Add("@BANKA", SqlDbType.NVarChar).Value = drvEvrak.Item("Banka")
                        komut.Parameters.Add("@BANKASUBE", SqlDbType.NVarChar).Value = drvEvrak.Item("Sube")
                        komut.Parameters.Add("@DURUM", SqlDbType.NVarChar).Value = drvEvrak.Item("Durum")
                        ' ISLEMNO here is the bordro's number. ParcaliSenetTahsilatAktar later
                        ' finds a CEK row by this value together with PORTFOYNO.
                        komut.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = ISLEMNO
                        komut.Parameters.Add("@Parcali", SqlDbType.NVarChar).Value = drvEvrak.Item("Parcali")
                        komut.Parameters.Add("@ParcaliBakiye", SqlDbType.Float).Value = drvEvrak.Item("ParcaliBakiye")
                        baglanti.Open()
                        komut.ExecuteNonQuery()
                        baglanti.Close()
                        End Using
                        TBLCEKSENETBindingSource.MoveNext()
                    Next
                    ' The credit uses the bordro's own Tutar, not a sum of the evrak written, with
                    ' BA "A" and the evrak type as BAACIKLA. Example: BORDRONO 42 gives the
                    ' description "Bordro No = 42". An exception on any evrak skips the remaining
                    ' evrak and this ACARI row.
                    CariHareketYaz(ISLEMNO, drvBordro.Item("Tarih"), drvBordro.Item("CariAdi"), drvBordro.Item("EvrakTuru"), "Bordro No = " & BORDRONO, "A", 0, drvBordro.Item("Tutar"), "")
                Catch ex As Exception
                    MsgBox("Bordro Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Oluşturulamayan Hareket PocketIslemNo = " & HataIslem)
                End Try
                ' The next bordro is taken whether or not this one was written.
                TBLBORDROBindingSource.MoveNext()
            Next
        End If
        ' Sil runs once after the loop, whether or not each bordro was written, and also when
        ' there were no bordro rows at all.
        TBLBORDROTableAdapter.Sil()
    End Sub

    ''' <summary>
    ''' Writes the remaining balance of each partly collected note ("Parcali" = 'E', sent from
    ''' CEK by ALVAVEX with its PORTFOYNO and ISLEMNO) back to its CEK row.
    ''' </summary>
    Private Sub ParcaliSenetTahsilatAktar()
        ' This filter replaces whatever filter BordroAktar left. The walk therefore covers every
        ' evrak in the handheld's TBLCEKSENET that is marked 'E'.
        TBLCEKSENETBindingSource.Filter = "Parcali='E'"
        Dim KayitAdedi As Integer = TBLCEKSENETBindingSource.Count
        pbaktif.Value = 0
        pbaktif.Maximum = KayitAdedi
        If KayitAdedi > 0 Then
            TBLCEKSENETBindingSource.MoveFirst()
            For SiraNo As Integer = 1 To KayitAdedi
                pbaktif.Value = SiraNo
                Dim drvEvrak As DataRowView = TBLCEKSENETBindingSource.Current
                Try
                    HataIslem = drvEvrak.Item("PocketIslemNo")
                    Using baglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
                    ' Only ParcaliBakiye changes. The row is found by PORTFOYNO and ISLEMNO
                    ' together; if none matches, the update affects no row and raises no error.
                    Dim komut As New SqlCommand("UPDATE CEK SET ParcaliBakiye=@ParcaliBakiye WHERE PORTFOYNO=@PORTFOYNO and ISLEMNO=@ISLEMNO", baglanti)
                    komut.Parameters.Add("@ParcaliBakiye", SqlDbType.Float).Value = drvEvrak.Item("ParcaliBakiye")
                    ' Both keys come from the handheld row, not from PortfoyNoAl or IslemNoAl.
                    ' They point at an existing CEK row rather than creating a new number.
                    komut.Parameters.Add("@PORTFOYNO", SqlDbType.Int).Value = drvEvrak.Item("PortfoyNo")
                    komut.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = drvEvrak.Item("IslemNo")
                    baglanti.Open()
                    komut.ExecuteNonQuery()
                    baglanti.Close()
                    End Using
                Catch ex As Exception
                    MsgBox("Parçalı Senet Tahsilatı Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Oluşturulamayan Hareket PocketIslemNo = " & HataIslem)
                End Try
                TBLCEKSENETBindingSource.MoveNext()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes each income/expense record to GELGIDHAR under a new ISLEMNO, then empties the
    ''' handheld's TBLGELIRGIDER.
    ''' </summary>
    Private Sub GelirGiderAktar()
        Dim KayitAdedi As Integer = TBLGELIRGIDERBindingSource.Count
        pbaktif.Value = 0
        pbaktif.Maximum = KayitAdedi
        If KayitAdedi > 0 Then
            TBLGELIRGIDERBindingSource.MoveFirst()
            For SiraNo As Integer = 1 To KayitAdedi
                pbaktif.Value = SiraNo
                Dim drvGG As DataRowView = TBLGELIRGIDERBindingSource.Current
                ' IslemNoAl runs outside the Try, so each record uses up a number even when its
                ' insert fails. There is no customer lookup here: GELGIDHAR takes the customer's
                ' code and name from the row and gets no customer number.
                IslemNoAl("GelirGider")
                Try
                    HataIslem = drvGG.Item("PocketIslemNo")
                    Using baglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
                    Dim komut As New SqlCommand("insert into GELGIDHAR (ISLEMNO,GELGIDKODU,GELGIDADI,TARIH,ISLEMTURU,BA,BORC,ALACAK,KARSIHESAP,MUSKOD,MUSADI,KASAKODU,KASAADI,ACIKLAMA,KULNO,KULADI)values (@ISLEMNO,@GELGIDKODU,@GELGIDADI,@TARIH,@ISLEMTURU,@BA,@BORC,@ALACAK,@KARSIHESAP,@MUSKOD,@MUSADI,@KASAKODU,@KASAADI,@ACIKLAMA,@KULNO,@KULADI)", baglanti)
                    komut.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = ISLEMNO
                    komut.Parameters.Add("@GELGIDKODU", SqlDbType.NVarChar).Value = drvGG.Item("GGKodu")
                    komut.Parameters.Add("@GELGIDADI", SqlDbType.NVarChar).Value = drvGG.Item("GGAdi")
                    komut.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = drvGG.Item("Tarih")
                    komut.Parameters.Add("@ISLEMTURU", SqlDbType.NVarChar).Value = drvGG.Item("IslemTuru")
                    ' BA, Borc and Alacak are copied unchanged, unlike KASAHAR in
                    ' CariHareketlerAktar, where the side and the amounts are swapped.
                    komut.Parameters.Add("@BA", SqlDbType.NVarChar).Value = drvGG.Item("BA")
                    komut.Parameters.Add("@BORC", SqlDbType.Float).Value = drvGG.Item("Borc")
                    komut.Parameters.Add("@ALACAK", SqlDbType.Float).Value = drvGG.Item("Alacak")
                    komut.Parameters.Add("@KARSIHESAP", SqlDbType.NVarChar).Value = drvGG.Item("KarsiHesap")
                    komut.Parameters.Add("@MUSKOD", SqlDbType.NVarChar).Value = drvGG.Item("CariKodu")
                    komut.Parameters.Add("@MUSADI", SqlDbType.NVarChar).Value = drvGG.Item("CariAdi")
                    komut.Parameters.Add("@KASAKODU", SqlDbType.NVarChar).Value = drvGG.Item("KasaKodu")
                    komut.Parameters.Add("@KASAADI", SqlDbType.NVarChar).Value = drvGG.Item("KasaAdi")
                    komut.Parameters.Add("@ACIKLAMA", SqlDbType.NVarChar).Value = drvGG.Item("Aciklama")
                    komut.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
                    komut.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
                    baglanti.Open()
                    komut.ExecuteNonQuery()
                    baglanti.Close()
                    End Using
                Catch ex As Exception
                    MsgBox("Gelir-Gider Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Oluşturulamayan Hareket PocketIslemNo = " & HataIslem)
                End Try
                TBLGELIRGIDERBindingSource.MoveNext()
            Next
        End If
        ' Sil runs after the loop even when some records failed, and also when there were none.
        TBLGELIRGIDERTableAdapter.Sil()
    End Sub

    ''' <summary>
    ''' Writes each customer visit to Ziyaret, then empties the handheld's TBLZIYARET.
    ''' </summary>
    Private Sub ZiyaretAktar()
        Dim KayitAdedi As Integer = TBLZIYARETBindingSource.Count
        pbaktif.Value = 0
        pbaktif.Maximum = KayitAdedi
        If KayitAdedi > 0 Then
            TBLZIYARETBindingSource.MoveFirst()
            For SiraNo As Integer = 1 To KayitAdedi
                pbaktif.Value = SiraNo
                Dim drvZiyaret As DataRowView = TBLZIYARETBindingSource.Current
                ' The constants row is read for each visit, but only its seller code is written.
                Dim drvSabit As DataRowView = TBLSABITLERBindingSource.Current
                Try
                    HataIslem = drvZiyaret.Item("PocketIslemNo")
                    Using baglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
                    ' Visits take no ISLEMNO. Each row stands alone, with its date and its time
                    ' text as the handheld stored them.
                    Dim komut As New SqlCommand("insert into Ziyaret (CariKodu,CariAdi,AdresNo,Tarih,ZiyaretSaati,Aciklama,SaticiKodu,KULNO,KULADI)values (@CariKodu,@CariAdi,@AdresNo,@Tarih,@ZiyaretSaati,@Aciklama,@SaticiKodu,@KULNO,@KULADI)", baglanti)
                    komut.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drvZiyaret.Item("CariKodu")
                    komut.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = drvZiyaret.Item("CariAdi")
                    komut.Parameters.Add("@AdresNo", SqlDbType.Int).Value = drvZiyaret.Item("AdresNo")
                    komut.Parameters.Add("@Tarih", SqlDbType.DateTime).Value = drvZiyaret.Item("Tarih")
                    komut.Parameters.Add("@ZiyaretSaati", SqlDbType.NVarChar).Value = drvZiyaret.Item("ZiyaretSaati")
                    komut.Parameters.Add("@Aciklama", SqlDbType.NVarChar).Value = drvZiyaret.Item("Aciklama")
                    komut.Parameters.Add("@SaticiKodu", SqlDbType.NVarChar).Value = drvSabit.Item("VSaticiKodu")
                    komut.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
                    komut.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
                    baglanti.Open()
                    komut.ExecuteNonQuery()
                    baglanti.Close()
                    End Using
                Catch ex As Exception
                    MsgBox("Ziyaret Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Oluşturulamayan Hareket PocketIslemNo = " & HataIslem)
                End Try
                TBLZIYARETBindingSource.MoveNext()
            Next
        End If
        ' Sil runs after the loop whatever the outcome of the inserts, and also when there were no
        ' visits.
        TBLZIYARETTableAdapter.Sil()
    End Sub

    ''' <summary>
    ''' Writes the customer barcodes read on the handheld, with their check dates, to
    ''' CariBarkodlari, then empties the handheld's TBLCARIBARKODLARI.
    ''' </summary>
    Private Sub CariBarkodAktar()
        Dim KayitAdedi As Integer = TBLCARIBARKODLARIBindingSource.Count
        pbaktif.Value = 0
        pbaktif.Maximum = KayitAdedi
        If KayitAdedi > 0 Then
            TBLCARIBARKODLARIBindingSource.MoveFirst()
            For SiraNo As Integer = 1 To KayitAdedi
                pbaktif.Value = SiraNo
                Dim drvBarkod As DataRowView = TBLCARIBARKODLARIBindingSource.Current
                Try
                    ' The message for a failed barcode names the customer code rather than a
                    ' PocketIslemNo.
                    HataIslem = drvBarkod.Item("CariKodu")
                    Using baglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
                    Dim komut As New SqlCommand("insert into CariBarkodlari (CariKodu,Barkodu,Aciklama,KontrolTarihi)values (@CariKodu,@Barkodu,@Aciklama,@KontrolTarihi)", baglanti)
                    komut.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drvBarkod.Item("CariKodu")
                    komut.Parameters.Add("@Barkodu", SqlDbType.NVarChar).Value = drvBarkod.Item("Barkodu")
                    komut.Parameters.Add("@Aciklama", SqlDbType.NVarChar).Value = drvBarkod.Item("Aciklama")
                    komut.Parameters.Add("@KontrolTarihi", SqlDbType.DateTime).Value = drvBarkod.Item("KontrolTarihi")
                    baglanti.Open()
                    komut.ExecuteNonQuery()
                    baglanti.Close()
                    End Using
                Catch ex As Exception
                    MsgBox("Cari Barkod Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Cari Kodu = " & HataIslem)
                End Try
                TBLCARIBARKODLARIBindingSource.MoveNext()
            Next
        End If
        ' Sil runs after the loop whatever the outcome of the inserts, and also when there were no
        ' barcodes.
        TBLCARIBARKODLARITableAdapter.Sil()
    End Sub

    ''' <summary>
    ''' Writes the route's start and end kilometres of the vehicle from the handheld's constants
    ''' row to AracKm.
    ''' </summary>
    Private Sub KmAktar()
        pbaktif.Value = 0
        ' The bar counts a single step, and it reaches 1 only after the insert has succeeded.
        pbaktif.Maximum = 1
        Try
            Dim drvSabit As DataRowView = TBLSABITLERBindingSource.Current
            Using baglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
            Dim komut As New SqlCommand("insert into AracKm (AracAdi,AracPlaka,RutKodu,RutAdi,SaticiKodu,Tarih,BaslangicKm,BitisKm,KULNO,KULADI)values (@AracAdi,@AracPlaka,@RutKodu,@RutAdi,@SaticiKodu,@Tarih,@BaslangicKm,@BitisKm,@KULNO,@KULADI)", baglanti)
            komut.Parameters.Add("@AracAdi", SqlDbType.NVarChar).Value = drvSabit.Item("AracAdi")
            komut.Parameters.Add("@AracPlaka", SqlDbType.NVarChar).Value = drvSabit.Item("AracPlaka")
            komut.Parameters.Add("@RutKodu", SqlDbType.NVarChar).Value = drvSabit.Item("RutKodu")
            komut.Parameters.Add("@RutAdi", SqlDbType.NVarChar).Value = drvSabit.Item("RutAdi")
            komut.Parameters.Add("@SaticiKodu", SqlDbType.NVarChar).Value = drvSabit.Item("VSaticiKodu")
            ' Tarih is the moment of the transfer, not a date taken from the handheld. Each call
            ' inserts a new row, so calling this twice in one pass writes two rows.
            komut.Parameters.Add("@Tarih", SqlDbType.DateTime).Value = DateTime.Now
            ' Both kilometre values are copied from the constants row as Float.
            komut.Parameters.Add("@BaslangicKm", SqlDbType.Float).Value = drvSabit.Item("RutBaslangicKm")
            komut.Parameters.Add("@BitisKm", SqlDbType.Float).Value = drvSabit.Item("RutBitisKm")
            komut.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
            komut.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
            baglanti.Open()
            komut.ExecuteNonQuery()
            baglanti.Close()
            End Using
            pbaktif.Value = 1
        Catch ex As Exception
            MsgBox("Km Bilgisi Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

    ''' <summary>
    ''' Writes each depot transfer as two stock movements of type 'Depo Vir.': out of CikisDepo
    ''' (GC 'C') under DEPOCIKISISLEMNO and into GirisDepo (GC 'G') under DEPOGIRISISLEMNO, then
    ''' empties the handheld's TBLDEPOHARDETBAG.
    ''' </summary>
    Private Sub DepoVirmanAktar()
        Dim KayitAdedi As Integer = TBLDEPOHARDETBAGBindingSource.Count
        pbaktif.Value = 0
        pbaktif.Maximum = KayitAdedi
        If KayitAdedi > 0 Then
            TBLDEPOHARDETBAGBindingSource.MoveFirst()
            For SiraNo As Integer = 1 To KayitAdedi
                pbaktif.Value = SiraNo
                Dim drvVirman As DataRowView = TBLDEPOHARDETBAGBindingSource.Current
                ' Two numbers are fetched in a row: the first for the outgoing side, the second
                ' for the incoming side. After the second call, ISLEMNO holds the incoming number.
                IslemNoAl("DepoVirman")
                DEPOCIKISISLEMNO = ISLEMNO
                IslemNoAl("DepoVirman")
                DEPOGIRISISLEMNO = ISLEMNO
                ' The lines filter is set once and serves both sides, because StokHareketleriYaz
                ' starts again at the first line on each call.
                TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & drvVirman.Item("PocketIslemNo")
                Try
                    HataIslem = drvVirman.Item("PocketIslemNo")
                    ' The outgoing side is written first. An exception there goes straight to the
                    ' catch, and the incoming side is not written.
                    DepoVirmanYaz(DEPOCIKISISLEMNO, "C", drvVirman.Item("CikisDepo"))
                    DepoVirmanYaz(DEPOGIRISISLEMNO, "G", drvVirman.Item("GirisDepo"))
                Catch ex As Exception
                    MsgBox("Depo Virman Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz. Oluşturulamayan Hareket PocketIslemNo = " & HataIslem)
                End Try
                TBLDEPOHARDETBAGBindingSource.MoveNext()
            Next
        End If
        ' Sil runs after the loop whether or not each transfer was written, and also when there
        ' were none.
        TBLDEPOHARDETBAGTableAdapter.Sil()
    End Sub

    ''' <summary>
    ''' Writes one side of the current depot transfer: its header to STOKHARDETBAG and its lines
    ''' to STOKHAR. Errors reach the caller's catch.
    ''' </summary>
    Private Sub DepoVirmanYaz(ByVal IslemNumarasi As Integer, ByVal GC As String, ByVal Depo As Object)
        ' This reads the same current row as the caller. The caller must not move
        ' TBLDEPOHARDETBAGBindingSource between its two calls.
        Dim drvVirman As DataRowView = TBLDEPOHARDETBAGBindingSource.Current
        Using SqlBaglanti As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
        Dim SqlKomut As New SqlCommand("insert into STOKHARDETBAG (IslemNo,IslemTuru,CariNo,FisTuru,GC,FaturaNo,FaturaTarihi,SiparisTarihi,FisNo,Depo,Ack1,KULNO,KULADI,VardiyaNo,Departman)values (@IslemNo,@IslemTuru,@CariNo,@FisTuru,@GC,@FaturaNo,@FaturaTarihi,@SiparisTarihi,@FisNo,@Depo,@Ack1,@KULNO,@KULADI,@VardiyaNo,@Departman)", SqlBaglanti)
        SqlKomut.Parameters.Add("@IslemNo", SqlDbType.Int).Value = IslemNumarasi
        SqlKomut.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = "Depo Vir."
        ' CariNo is 0, and no customer code or name is written on the header. The line rows
        ' written below still take CariKodu and CariAdi from the handheld lines.
        SqlKomut.Parameters.Add("@CariNo", SqlDbType.Int).Value = 0
        SqlKomut.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = "D"
        SqlKomut.Parameters.Add("@GC", SqlDbType.NVarChar).Value = GC
        SqlKomut.Parameters.Add("@FaturaNo", SqlDbType.Int).Value = drvVirman.Item("FisNo")
        SqlKomut.Parameters.Add("@FaturaTarihi", SqlDbType.DateTime).Value = drvVirman.Item("Tarih")
        SqlKomut.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = drvVirman.Item("Tarih")
        SqlKomut.Parameters.Add("@FisNo", SqlDbType.Int).Value = drvVirman.Item("FisNo")
        SqlKomut.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = Depo
        ' The transfer's IslemTipi is stored in Ack1, while IslemTuru is "Depo Vir." on every row.
        SqlKomut.Parameters.Add("@Ack1", SqlDbType.NVarChar).Value = drvVirman.Item("IslemTipi")
        SqlKomut.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
        SqlKomut.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
        SqlKomut.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo
        SqlKomut.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = DepartmanDuzeyi
        SqlBaglanti.Open()
        SqlKomut.ExecuteNonQuery()
        SqlBaglanti.Close()
        End Using
        ' The lines follow the header under the same IslemNumarasi, GC and Depo. Both sides of one
        ' transfer therefore carry identical line amounts and differ only in number, GC and depot.
        StokHareketleriYaz(IslemNumarasi, "Depo Vir.", "D", GC, 0, Depo, drvVirman.Item("Tarih"), drvVirman.Item("FisNo"))
    End Sub

    ''' <summary>
    ''' Compacts the handheld file after its tables have been emptied.
    ''' </summary>
    Private Sub BakimYap()
        Try
            ' The engine is built from the handheld's connection string kept in My.Settings.
            Dim motor As New SqlCeEngine(My.Settings.PocketDataConnectionString)
            ' With Nothing as the destination connection string, Compact rewrites the database
            ' into its own file.
            motor.Compact(Nothing)
        Catch ex As Exception
            MsgBox("El Terminali Veritabanı Bakımı Yapılamadı.")
        End Try
    End Sub

End Class
