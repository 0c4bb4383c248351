' Imports Sayim and MalKabul slips from comma-separated text files into a local dataset, then
' posts them to a company SQL Server database and closes the application. On load the four local
' tables are filled, and when a trigger file exists the slip headers and lines are rebuilt from
' the text files and saved back through the table adapters. The server, company and user come from
' an ini file, and every SqlConnection built in this class takes its server and catalog from the
' fields that file sets. Sayim lines go to ElTerminaliDepoSayim, with zero rows added for stock
' and depot pairs that have no line, and each MalKabul slip becomes one STOKHARDETBAG header plus
' STOKHAR lines under a newly reserved operation number. Binding-source filters and positions are
' shared state: each step sets the filter it needs and walks the rows with MoveFirst and MoveNext.
Imports System.Data.SqlClient
Public Class Form1
    ''' <summary>
    ''' sunucu and sirket are set by iniOku and go into every SqlConnection string here, as the Data
    ''' Source and, with "Ent_" prefixed, the initial catalog; a connection built before iniOku runs
    ''' would get Nothing for both.
    ''' </summary>
    Dim sunucu As String
    Dim sirket As String
    ''' <summary>
    ''' KULADI and KULNO come from the ini file and are stamped on every row this class inserts.
    ''' </summary>
    Dim KULADI As String
    ''' <summary>
    ''' MUSKOD holds the CariKodu of the MalKabul slip being posted, and CariBilgiAl looks the
    ''' customer up by it.
    ''' </summary>
    Dim MUSKOD As String
    ''' <summary>
    ''' ISLEMNO is the value IslemNoAl read before incrementing the stored counter; all Sayim rows
    ''' share the one reserved in Form1_Load, and each MalKabul header shares its own with its
    ''' lines.
    ''' </summary>
    Dim ISLEMNO As Integer
    Dim KULNO As Integer
    ''' <summary>
    ''' MUSNO and AdresNo are reset to 0 at the start of their lookups, so a failed match writes 0.
    ''' </summary>
    Dim MUSNO As Integer
    Dim AdresNo As Integer
    ''' <summary>
    ''' VardiyaNo and DovizKuru are refreshed by SabitlerAl for each MalKabul slip; when a query
    ''' returns no row, the previous value stays.
    ''' </summary>
    Dim VardiyaNo As String
    Dim DovizKuru As Double
    ''' <summary>
    ''' The whole import runs inside Load with no user input and finishes by exiting the
    ''' application, so the steps below must keep their order.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All four tables are loaded first: DepoSayimAktar walks TBLSTOKKARTLARI and TBLDEPOLAR,
        ' and both export steps read TBLFISLER and TBLHAREKETLER from this dataset.
        Me.TBLDEPOLARTableAdapter.Fill(Me.EntDepoDataSet.TBLDEPOLAR)
        Me.TBLSTOKKARTLARITableAdapter.Fill(Me.EntDepoDataSet.TBLSTOKKARTLARI)
        Me.TBLFISLERTableAdapter.Fill(Me.EntDepoDataSet.TBLFISLER)
        Me.TBLHAREKETLERTableAdapter.Fill(Me.EntDepoDataSet.TBLHAREKETLER)

        ' Only the existence of this file decides whether the text files are imported again; its
        ' content is never read. Without it, whatever the two slip tables already hold is exported
        ' again.
        If System.IO.File.Exists("C:\EntegreSQL\BELMEVO\AktarimText.txt") Then
            ' After TabloBosalt runs on both adapters, the tables are filled again so the dataset
            ' matches the database before new rows are added through the binding sources.
            Me.TBLFISLERTableAdapter.TabloBosalt()
            Me.TBLHAREKETLERTableAdapter.TabloBosalt()
            Me.TBLFISLERTableAdapter.Fill(Me.EntDepoDataSet.TBLFISLER)
            Me.TBLHAREKETLERTableAdapter.Fill(Me.EntDepoDataSet.TBLHAREKETLER)
            ' Headers are written before lines. Update then sends the added rows to the database,
            ' and AcceptChanges marks them unchanged so a later Update does not send them again.
            FislerYaz()
            HareketlerYaz()
            Me.TBLFISLERTableAdapter.Update(Me.EntDepoDataSet.TBLFISLER)
            Me.TBLHAREKETLERTableAdapter.Update(Me.EntDepoDataSet.TBLHAREKETLER)
            Me.EntDepoDataSet.AcceptChanges()
        End If

        ' Anadurum only reports the stage. iniOku must come first because IslemNoAl and every
        ' later SQL call use the server and company it reads.
        Anadurum.Value = 1
        iniOku()
        Anadurum.Value = 2
        IslemNoAl()
        Anadurum.Value = 3
        DepoSayimAktar()
        Anadurum.Value = 4
        MalKabulAktar()
        MsgBox("Bilgi Alımı Tamamlandı")
        Application.Exit()
    End Sub
    ''' <summary>
    ''' Sayim headers are added before MalKabul headers; both go into TBLFISLER through its binding
    ''' source.
    ''' </summary>
    Private Sub FislerYaz()
        DepoSayimBaslik()
        MalKabulBaslik()
    End Sub
    ''' <summary>
    ''' Lines are added in the same order as the headers, into TBLHAREKETLER.
    ''' </summary>
    Private Sub HareketlerYaz()
        DepoSayimDetay()
        MalKabulDetay()
    End Sub
    ''' <summary>
    ''' Reads DepoFisleri.txt twice: the first pass only counts lines and the second parses them.
    ''' The count loop also increments on the final read that returns Nothing, so a 3-line file
    ''' leaves lblSayisi at 4 and the For loop runs 1 To 3. Each line needs at least two commas:
    ''' FisNo is the text before the first and Depoadi the text between the first and second, and
    ''' anything after that is ignored. A line without them makes IndexOf return -1, and Substring
    ''' then throws.
    ''' </summary>
    Private Sub DepoSayimBaslik()
        Dim dosya As System.IO.StreamReader
        Dim fatsat As String
        Dim Depoadi, FisNo As String
        Dim virgulilk, virgulson As Integer
        Dim lblSayisi As Integer
        Dim i As Integer
        dosya = System.IO.File.OpenText("C:\EntegreSQL\BELMEVO\DepoFisleri.txt")

        Do
            fatsat = dosya.ReadLine()
            lblSayisi += 1
        Loop While Not fatsat Is Nothing
        ' Opening the file again restarts reading at the first line for the parsing pass.
        dosya = System.IO.File.OpenText("C:\EntegreSQL\BELMEVO\DepoFisleri.txt")
        For i = 1 To lblSayisi - 1
            fatsat = dosya.ReadLine()
            virgulilk = fatsat.IndexOf(",")
            FisNo = fatsat.Substring(0, virgulilk)
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Depoadi = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            ' AddNew creates the row through the binding source and EndEdit commits it to
            ' TBLFISLER, so the Update in Form1_Load inserts it. Sayim headers get the current
            ' time as their date and empty customer fields.
            Dim OankiKayit As DataRowView = CType(Me.TBLFISLERBindingSource.AddNew(), DataRowView)
            OankiKayit("FisNo") = FisNo
            OankiKayit("Tarih") = Date.Now
            OankiKayit("Turu") = "Sayim"
            OankiKayit("CariKodu") = ""
            OankiKayit("CariAdi") = ""
            OankiKayit("DepoAdi") = Depoadi
            OankiKayit.EndEdit()
        Next i
    End Sub
    ''' <summary>
    ''' Uses the same two-pass read on FisDetay.txt. Each line is split into seven fields, and the
    ''' last six must each end with a comma, so a line needs at least seven commas or Substring
    ''' throws.
    ''' </summary>
    Private Sub DepoSayimDetay()
        Dim dosya As System.IO.StreamReader
        Dim fatsat As String
        Dim Depo As String
        Dim virgulilk, virgulson As Integer
        Dim lblSayisi As Integer
        Dim i As Integer
        Dim Adi, Miktar, Turu, FisNo, StokKodu As String
        dosya = System.IO.File.OpenText("C:\EntegreSQL\BELMEVO\FisDetay.txt")

        Do
            fatsat = dosya.ReadLine()
            lblSayisi += 1
        Loop While Not fatsat Is Nothing
        dosya = System.IO.File.OpenText("C:\EntegreSQL\BELMEVO\FisDetay.txt")
        For i = 1 To lblSayisi - 1
            fatsat = dosya.ReadLine()
            virgulilk = fatsat.IndexOf(",")
            FisNo = fatsat.Substring(0, virgulilk)
            ' Each field runs from just after the previous comma to just before the next: for
            ' "12,AB,..." virgulilk is 2 and virgulson is 5, so Substring(3, 2) gives "AB".
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Turu = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Adi = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Miktar = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Turu = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            StokKodu = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Depo = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            ' Columns are filled by position: field 1 to FisNo, 3 to StokAdi, 4 to Miktar, 5 to
            ' Depo, 6 to StokKodu and 7 to Birim, with Turu fixed to 'Sayim'.
            Dim OankiKayit As DataRowView = CType(Me.TBLHAREKETLERBindingSource.AddNew(), DataRowView)
            OankiKayit("FisNo") = FisNo
            OankiKayit("StokKodu") = StokKodu
            OankiKayit("StokAdi") = Adi
            OankiKayit("Miktar") = Miktar
            OankiKayit("Birim") = Depo
            OankiKayit("Turu") = "Sayim"
            OankiKayit("Depo") = Turu
            OankiKayit.EndEdit()
        Next i
    End Sub
    ''' <summary>
    ''' Reads KabulFisleri.txt with the same two-pass count. The fields are, in order, FisNo,
    ''' CariAdi, CariKodu, DepoAdi and Tarih, and Tarih must also be followed by a comma, so a line
    ''' needs at least five commas.
    ''' </summary>
    Private Sub MalKabulBaslik()
        Dim dosya As System.IO.StreamReader
        Dim fatsat As String
        Dim FisNo, Depoadi, CariKodu, CariAdi, Tarih As String
        Dim virgulilk, virgulson As Integer
        Dim lblSayisi As Integer
        Dim i As Integer
        dosya = System.IO.File.OpenText("C:\EntegreSQL\BELMEVO\KabulFisleri.txt")

        Do
            fatsat = dosya.ReadLine()
            lblSayisi += 1
        Loop While Not fatsat Is Nothing
        dosya = System.IO.File.OpenText("C:\EntegreSQL\BELMEVO\KabulFisleri.txt")
        For i = 1 To lblSayisi - 1
            fatsat = dosya.ReadLine()
            virgulilk = fatsat.IndexOf(",")
            FisNo = fatsat.Substring(0, virgulilk)
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            CariAdi = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            CariKodu = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Depoadi = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Tarih = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            ' Unlike Sayim headers, these carry the date and customer from the file;
            ' MalKabulAktar, CariBilgiAl, FaturaAdresNoAl and IrsaliyeYaz later read CariKodu,
            ' CariAdi, DepoAdi and Tarih from them.
            Dim OankiKayit As DataRowView = CType(Me.TBLFISLERBindingSource.AddNew(), DataRowView)
            OankiKayit("FisNo") = FisNo
            OankiKayit("Tarih") = Tarih
            OankiKayit("Turu") = "MalKabul"
            OankiKayit("CariKodu") = CariKodu
            OankiKayit("CariAdi") = CariAdi
            OankiKayit("DepoAdi") = Depoadi
            OankiKayit.EndEdit()
        Next i
    End Sub
    ''' <summary>
    ''' Parses KabulDetay.txt with the same seven-field layout and column mapping as DepoSayimDetay,
    ''' but marks rows 'MalKabul'. IrsaliyeDetayYaz later selects them by FisNo.
    ''' </summary>
    Private Sub MalKabulDetay()
        Dim dosya As System.IO.StreamReader
        Dim fatsat As String
        Dim Depo As String
        Dim virgulilk, virgulson As Integer
        Dim lblSayisi As Integer
        Dim i As Integer
        Dim Adi, Miktar, Turu, FisNo, StokKodu As String
        dosya = System.IO.File.OpenText("C:\EntegreSQL\BELMEVO\KabulDetay.txt")

        Do
            fatsat = dosya.ReadLine()
            lblSayisi += 1
        Loop While Not fatsat Is Nothing
        dosya = System.IO.File.OpenText("C:\EntegreSQL\BELMEVO\KabulDetay.txt")
        For i = 1 To lblSayisi - 1
            fatsat = dosya.ReadLine()
            virgulilk = fatsat.IndexOf(",")
            FisNo = fatsat.Substring(0, virgulilk)
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Turu = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Adi = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Miktar = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Turu = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            StokKodu = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            virgulilk = virgulson
            virgulson = fatsat.IndexOf(",", virgulilk + 1)
            Depo = fatsat.Substring((virgulilk + 1), (virgulson - virgulilk - 1))
            Dim OankiKayit As DataRowView = CType(Me.TBLHAREKETLERBindingSource.AddNew(), DataRowView)
            OankiKayit("FisNo") = FisNo
            OankiKayit("StokKodu") = StokKodu
            OankiKayit("StokAdi") = Adi
            OankiKayit("Miktar") = Miktar
            OankiKayit("Birim") = Depo
            OankiKayit("Turu") = "MalKabul"
            OankiKayit("Depo") = Turu
            OankiKayit.EndEdit()
        Next i
    End Sub

    ''' <summary>
    ''' Reads Aktarim.ini in a fixed order: the first line is skipped, then come server, company,
    ''' user number and user name, each with a fixed-length prefix of 7, 7, 12 and 13 characters
    ''' removed. A shorter line makes Substring throw, and a missing line makes ReadLine return
    ''' Nothing, so the call fails. KULNO gets the remaining text through an implicit conversion to
    ''' Integer.
    ''' </summary>
    Private Sub iniOku()
        Dim Atlanacak As String
        Using dosya As New System.IO.StreamReader("C:\EntegreSQL\Aktarim.ini")
        Atlanacak = dosya.ReadLine
        sunucu = dosya.ReadLine.Substring(7)
        sirket = dosya.ReadLine.Substring(7)
        KULNO = dosya.ReadLine.Substring(12)
        KULADI = dosya.ReadLine.Substring(13)
        dosya.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Reserves an operation number. Inside one transaction it reads ISLEMNO with UPDLOCK and
    ''' HOLDLOCK, which keeps other transactions from taking the same lock until Commit, then
    ''' increments the stored value. The field keeps the value from before the increment: if the
    ''' table holds 41, this run uses 41 and leaves 42. With several rows the last one read wins and
    ''' all rows are incremented; with none, ISLEMNO keeps its previous value.
    ''' </summary>
    Private Sub IslemNoAl()
        Using baglantı As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
        baglantı.Open()
        Dim command As SqlCommand = baglantı.CreateCommand()
        Dim IslemTx As SqlTransaction = baglantı.BeginTransaction()
        command.Transaction = IslemTx
        command.CommandText = "select ISLEMNO from ADIGSABITLER WITH (UPDLOCK, HOLDLOCK)"
        Dim reader As SqlDataReader = command.ExecuteReader()
        Do While reader.Read
            ISLEMNO = reader.GetValue(0)
        Loop
        ' The reader is closed first because an open reader blocks another command on the same
        ' connection.
        reader.Close()
        Dim SqlKomut As SqlCommand = New SqlCommand("UPDATE ADIGSABITLER SET ISLEMNO=ISLEMNO+1", baglantı, IslemTx)
        SqlKomut.ExecuteNonQuery()
        IslemTx.Commit()
        baglantı.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Works in two passes. First, each Sayim line in TBLHAREKETLER is written with its quantity.
    ''' Then every stock card is paired with every depot, and where no Sayim line has that StokKodu
    ''' and a Depo equal to the depot's GrupAdi, a row with quantity 0 and the current time is
    ''' written. With 3 stock cards and 2 depots that makes 6 filter checks and up to 6 zero rows.
    ''' The progress bar durum is reset for each pass.
    ''' </summary>
    Private Sub DepoSayimAktar()
        Me.TBLHAREKETLERBindingSource.Filter = "Turu='Sayim'"
        Dim i As Integer
        Dim toplamDurum As Integer
        ' Count is read after the filter is set, so it is the number of Sayim lines, and MoveNext
        ' walks only the filtered view.
        i = Me.TBLHAREKETLERBindingSource.Count
        durum.Value = 0
        durum.Maximum = i
        If i > 0 Then
            Me.TBLHAREKETLERBindingSource.MoveFirst()
            For toplamDurum = 1 To i
                durum.Value = toplamDurum
                DepoSayimYaz()
                Me.TBLHAREKETLERBindingSource.MoveNext()
            Next toplamDurum
        End If
        Dim OankiKayit, DepoKayit As DataRowView
        Dim StokSayisi, DepoSayisi As Integer
        Dim StokIlk, DepoIlk As Integer
        ' The filters are removed so that the counts cover all stock cards and all depots.
        Me.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        StokSayisi = Me.TBLSTOKKARTLARIBindingSource.Count
        Me.TBLDEPOLARBindingSource.RemoveFilter()
        DepoSayisi = Me.TBLDEPOLARBindingSource.Count
        durum.Value = 0
        durum.Maximum = StokSayisi
        If StokSayisi > 0 Then
            Me.TBLSTOKKARTLARIBindingSource.MoveFirst()
            For StokIlk = 1 To StokSayisi
                durum.Value = StokIlk
                OankiKayit = CType(Me.TBLSTOKKARTLARIBindingSource.Current, DataRowView)
                Me.TBLDEPOLARBindingSource.MoveFirst()
                For DepoIlk = 1 To DepoSayisi
                    DepoKayit = CType(Me.TBLDEPOLARBindingSource.Current, DataRowView)
                    ' Single quotes in StokKodu are doubled so the value stays one literal in the
                    ' filter expression, for example A'B becomes 'A''B'. After the loops end,
                    ' TBLHAREKETLERBindingSource is still filtered on the last pair.
                    Me.TBLHAREKETLERBindingSource.Filter = "Turu='Sayim' And StokKodu= '" & OankiKayit("StokKodu").ToString.Replace("'", "''") & "' And Depo = '" & DepoKayit("GrupAdi").ToString & "'"
                    If Me.TBLHAREKETLERBindingSource.Count = 0 Then
                        ElTerminaliDepoSayimYaz(ISLEMNO, Date.Now, OankiKayit("StokKodu"), OankiKayit("StokAdi"), 0, DepoKayit("GrupAdi"))
                    End If
                    Me.TBLDEPOLARBindingSource.MoveNext()
                Next DepoIlk
                Me.TBLSTOKKARTLARIBindingSource.MoveNext()
            Next StokIlk
        End If
    End Sub
    ''' <summary>
    ''' Writes the current Sayim line with the date of its header. TBLFISLER is filtered to the
    ''' line's FisNo, and the first matching header supplies Tarih. FisNo is converted to Integer,
    ''' so it must be numeric, and if no header matches, Current is Nothing and reading Tarih
    ''' throws. The filter stays in place until MalKabulAktar replaces it.
    ''' </summary>
    Private Sub DepoSayimYaz()
        Dim OankiKayit As DataRowView = CType(Me.TBLHAREKETLERBindingSource.Current, DataRowView)
        Dim Fisno As Integer = OankiKayit("FisNo")
        Me.TBLFISLERBindingSource.Filter = "FisNo=" & Fisno
        Dim FisKayit As DataRowView = CType(Me.TBLFISLERBindingSource.Current, DataRowView)
        ElTerminaliDepoSayimYaz(ISLEMNO, FisKayit("Tarih"), OankiKayit("StokKodu"), OankiKayit("StokAdi"), OankiKayit("Miktar"), OankiKayit("Depo"))
    End Sub
    ''' <summary>
    ''' Inserts one row into ElTerminaliDepoSayim, opening and closing a new connection on every
    ''' call, so DepoSayimAktar makes one round trip per line and per missing stock and depot pair.
    ''' Every value is passed as a parameter.
    ''' </summary>
    Private Sub ElTerminaliDepoSayimYaz(ByVal IslemNumarasi As Integer, ByVal Tarih As Date, ByVal StokKodu As String, ByVal StokAdi As String, ByVal Miktar As Double, ByVal Depo As String)
        Dim SqlBaglanti As New SqlConnection
        SqlBaglanti.ConnectionString = String.Format("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
        Dim SqlKomut As New SqlCommand("insert into ElTerminaliDepoSayim " &
                                    "(IslemNo,IslemTarihi,StokKodu,StokAdi,Miktar,Depo,KulNo,KulAdi)" &
                                    "values " &
                                    "(@IslemNo,@IslemTarihi,@StokKodu,@StokAdi,@Miktar,@Depo,@KulNo,@KulAdi)", SqlBaglanti)
        SqlKomut.Parameters.Add("@IslemNo", SqlDbType.Int).Value = IslemNumarasi
        SqlKomut.Parameters.Add("@IslemTarihi", SqlDbType.DateTime).Value = Tarih
        SqlKomut.Parameters.Add("@StokKodu", SqlDbType.NVarChar).Value = StokKodu
        SqlKomut.Parameters.Add("@StokAdi", SqlDbType.NVarChar).Value = StokAdi
        SqlKomut.Parameters.Add("@Miktar", SqlDbType.Float).Value = Miktar
        SqlKomut.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = Depo
        SqlKomut.Parameters.Add("@KulNo", SqlDbType.Int).Value = KULNO
        SqlKomut.Parameters.Add("@KulAdi", SqlDbType.NVarChar).Value = KULADI
        SqlBaglanti.Open()
        SqlKomut.ExecuteNonQuery()
        SqlBaglanti.Close()
    End Sub
    ''' <summary>
    ''' Posts each MalKabul header. For every header the calls run in a fixed order because each one
    ''' fills fields that IrsaliyeYaz reads: MUSKOD, a new ISLEMNO, VardiyaNo, MUSNO and AdresNo.
    ''' None of the called methods changes the TBLFISLER filter or position, so Current in them is
    ''' this header and MoveNext reaches the next one.
    ''' </summary>
    Private Sub MalKabulAktar()
        Me.TBLFISLERBindingSource.Filter = "Turu='MalKabul'"
        Dim i As Integer
        Dim toplamDurum As Integer
        i = Me.TBLFISLERBindingSource.Count
        durum.Value = 0
        durum.Maximum = i
        If i > 0 Then
            Me.TBLFISLERBindingSource.MoveFirst()
            Dim OankiKayit As DataRowView
            For toplamDurum = 1 To i
                durum.Value = toplamDurum
                OankiKayit = CType(Me.TBLFISLERBindingSource.Current, DataRowView)
                MUSKOD = OankiKayit("CariKodu")
                ' Each slip gets a newly reserved number, which its header and all its lines
                ' share.
                IslemNoAl()
                SabitlerAl()
                CariBilgiAl()
                FaturaAdresNoAl()
                IrsaliyeYaz()
                Me.TBLFISLERBindingSource.MoveNext()
            Next toplamDurum
        End If
    End Sub
    ''' <summary>
    ''' Reads the 'Vardiya No' parameter and the GunFiyati of the DOVIZT row with NoId 1, keeping
    ''' the last row each query returns. Closing and reopening the connection between the two
    ''' queries also closes the first reader, which lets the same command run the second query.
    ''' </summary>
    Private Sub SabitlerAl()
        Dim baglantı As New SqlConnection("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
        baglantı.Open()
        Dim command As SqlCommand = baglantı.CreateCommand()
        command.CommandText = "select Deger from Parametre where Param='Vardiya No'"
        Dim reader As SqlDataReader = command.ExecuteReader()
        Do While reader.Read
            VardiyaNo = reader.GetValue(0)
        Loop
        baglantı.Close()
        baglantı.Open()
        command.CommandText = "select GunFiyati from DOVIZT where NoId=1"
        Dim reader2 As SqlDataReader = command.ExecuteReader()
        Do While reader2.Read
            DovizKuru = reader2.GetValue(0)
        Loop
        baglantı.Close()
    End Sub
    ''' <summary>
    ''' Looks up the customer rows whose MUSKOD matches the current slip's code and keeps the MUSNO
    ''' of the first. SqlDataAdapter.Fill opens and closes the connection itself, and a Nothing code
    ''' is sent as an empty string.
    ''' </summary>
    Private Sub CariBilgiAl()
        MUSNO = 0
        Dim gelecekTumVeri As String = "SELECT * FROM AMUSTERI Where MUSKOD=@MUSKOD"
        Dim dt As New DataTable
        Dim myConnection As New SqlConnection
        myConnection.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", sunucu, "Ent_" & sirket)
        Dim myAdapter As New SqlDataAdapter(gelecekTumVeri, myConnection)
        myAdapter.SelectCommand.Parameters.Add("@MUSKOD", SqlDbType.NVarChar).Value = If(MUSKOD, "")
        Dim ds As New DataSet
        myAdapter.Fill(ds, "AMUSTERI")
        Dim bs As New BindingSource(ds, "AMUSTERI")
        dt = (ds.Tables("AMUSTERI"))
        ' With no filter on the binding source, bs.Count equals the number of rows filled.
        Dim icerikSayisi As Integer = bs.Count
        Dim satir As DataRow
        If icerikSayisi > 0 Then
            satir = dt.Rows(0)
            ' If no customer matches MUSKOD, MUSNO stays 0, never the previous waybill's customer.
            MUSNO = CType(satir("MUSNO"), Integer)
        End If
    End Sub
    ''' <summary>
    ''' Matches the address by the customer name (CariAdi) of the current TBLFISLER row rather than
    ''' by code, so it depends on MalKabulAktar having that header current.
    ''' </summary>
    Private Sub FaturaAdresNoAl()
        AdresNo = 0
        Dim oankikayit As DataRowView = CType(Me.TBLFISLERBindingSource.Current, DataRowView)
        Dim gelecekTumVeri As String = "select AdresNo from Adres Where CariAdi=@CariAdi"
        Dim dt As New DataTable
        Dim myConnection As New SqlConnection
        myConnection.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", sunucu, "Ent_" & sirket)
        Dim myAdapter As New SqlDataAdapter(gelecekTumVeri, myConnection)
        myAdapter.SelectCommand.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = oankikayit("CariAdi").ToString()
        Dim ds As New DataSet
        myAdapter.Fill(ds, "Adres")
        Dim bs As New BindingSource(ds, "Adres")
        dt = (ds.Tables("Adres"))
        Dim icerikSayisi As Integer = bs.Count
        Dim satir As DataRow
        If icerikSayisi > 0 Then
            satir = dt.Rows(0)
            ' If no address matches CariAdi, AdresNo stays 0. Only the first match is used, for
            ' both the invoice and the shipping address.
            AdresNo = CType(satir("AdresNo"), Integer)
        End If
    End Sub
    ''' <summary>
    ''' Inserts the slip header into STOKHARDETBAG, then hands over to IrsaliyeDetayYaz for its
    ''' lines. Amounts, discounts and currency values are written as zero, and several columns are
    ''' fixed literals in the SQL text rather than parameters. The slip's FisNo goes to both IrsNo
    ''' and FisNo, and its date to both SiparisTarihi and FaturaTarihi.
    ''' </summary>
    Private Sub IrsaliyeYaz()
        Dim SqlBaglanti As SqlConnection = New SqlConnection
        Dim SqlKomut As SqlCommand
        SqlBaglanti.ConnectionString = String.Format("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
        SqlKomut = New SqlCommand("insert into STOKHARDETBAG " &
                                  "(IslemNo,IslemTuru,CariNo,CariKodu,CariAdi,Tutar,SiparisTarihi,KdvTutari,FisTuru,GC,EkIskTut1,EkIskTut2,EkIskTut3,EkIskTutTop,FaturaNo,FaturaTarihi,Satici,DovizTut,DovizCinsi,DovizKodu,DovizTutB,IrsNo,Ack1,Ack2,Ack3,KULNO,KULADI,FatSerNo,SaticiAdi,AltIskYuzde1,AltIskYuzde2,AltIskYuzde3,AK,FaturaOPlanGunu,Depo,GunAy,OpsiyonGunu,AcikKapali,FYaz,SecimEH,IslemNo3,TP,FisNo,VardiyaKodu,VardiyaDurumu,Departman,MasrafToplami,KDVHD,IslemNo4,KayitDuzeyi,YazarKasaNo,YaziciCount,IsIstasyonKodu,IsIstasyonAdi,TevkifatOrani,TevkifatTutari,VardiyaNo,OdemeBilgisi,FaturaAdresNo,SevkAdresNo)" &
                                  "values " &
                                  "(@IslemNo,@IslemTuru,@CariNo,@CariKodu,@CariAdi,@Tutar,@SiparisTarihi,@KdvTutari,@FisTuru,@GC,@EkIskTut1,@EkIskTut2,@EkIskTut3,@EkIskTutTop,@FaturaNo,@FaturaTarihi,@Satici,@DovizTut,@DovizCinsi,@DovizKodu,@DovizTutB,@IrsNo,@Ack1,@Ack2,@Ack3,@KULNO,@KULADI,@FatSerNo,@SaticiAdi,@AltIskYuzde1,@AltIskYuzde2,@AltIskYuzde3,'ATY',@FaturaOPlanGunu,@Depo,@GunAy,@OpsiyonGunu,@AcikKapali,'B','H',0,'TF',@FisNo,@VardiyaKodu,@VardiyaDurumu,'01000000',0,@KDVHD,0,0,@YazarKasaNo,0,'01','Merkez',0,0,@VardiyaNo,'',@FaturaAdresNo,@SevkAdresNo)", SqlBaglanti)
        Dim OankiKayit As DataRowView = CType(Me.TBLFISLERBindingSource.Current, DataRowView)
        SqlKomut.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
        SqlKomut.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = "Alış"
        ' MUSNO, VardiyaNo and AdresNo hold the values left by the lookups that MalKabulAktar ran
        ' just before this call.
        SqlKomut.Parameters.Add("@CariNo", SqlDbType.Int).Value = MUSNO
        SqlKomut.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = OankiKayit("CariKodu")
        SqlKomut.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = OankiKayit("CariAdi")
        SqlKomut.Parameters.Add("@Tutar", SqlDbType.Float).Value = 0
        SqlKomut.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = OankiKayit("Tarih")
        SqlKomut.Parameters.Add("@KdvTutari", SqlDbType.Float).Value = 0
        SqlKomut.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = "I"
        SqlKomut.Parameters.Add("@GC", SqlDbType.NVarChar).Value = "G"
        SqlKomut.Parameters.Add("@EkIskTut1", SqlDbType.Float).Value = 0
        SqlKomut.Parameters.Add("@EkIskTut2", SqlDbType.Float).Value = 0
        SqlKomut.Parameters.Add("@EkIskTut3", SqlDbType.Float).Value = 0
        SqlKomut.Parameters.Add("@EkIskTutTop", SqlDbType.Float).Value = 0
        SqlKomut.Parameters.Add("@FaturaNo", SqlDbType.Int).Value = 0
        SqlKomut.Parameters.Add("@FaturaTarihi", SqlDbType.DateTime).Value = OankiKayit("Tarih")
        SqlKomut.Parameters.Add("@Satici", SqlDbType.NVarChar).Value = ""
        SqlKomut.Parameters.Add("@DovizTut", SqlDbType.Float).Value = 0
        SqlKomut.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
        SqlKomut.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = "$"
        SqlKomut.Parameters.Add("@DovizTutB", SqlDbType.Float).Value = 0
        SqlKomut.Parameters.Add("@IrsNo", SqlDbType.Int).Value = OankiKayit("FisNo")
        SqlKomut.Parameters.Add("@Ack1", SqlDbType.NVarChar).Value = ""
        SqlKomut.Parameters.Add("@Ack2", SqlDbType.NVarChar).Value = ""
        SqlKomut.Parameters.Add("@Ack3", SqlDbType.NVarChar).Value = ""
        SqlKomut.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
        SqlKomut.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
        SqlKomut.Parameters.Add("@FatSerNo", SqlDbType.NVarChar).Value = "A"
        SqlKomut.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = ""
        SqlKomut.Parameters.Add("@AltIskYuzde1", SqlDbType.Float).Value = 0
        SqlKomut.Parameters.Add("@AltIskYuzde2", SqlDbType.Float).Value = 0
        SqlKomut.Parameters.Add("@AltIskYuzde3", SqlDbType.Float).Value = 0
        SqlKomut.Parameters.Add("@FaturaOPlanGunu", SqlDbType.Int).Value = 0
        SqlKomut.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = OankiKayit("DepoAdi")
        SqlKomut.Parameters.Add("@GunAy", SqlDbType.NVarChar).Value = "Gün"
        SqlKomut.Parameters.Add("@OpsiyonGunu", SqlDbType.Int).Value = 0
        SqlKomut.Parameters.Add("@AcikKapali", SqlDbType.NVarChar).Value = "A"
        SqlKomut.Parameters.Add("@FisNo", SqlDbType.Int).Value = OankiKayit("FisNo")
        SqlKomut.Parameters.Add("@VardiyaKodu", SqlDbType.NVarChar).Value = "99"
        SqlKomut.Parameters.Add("@VardiyaDurumu", SqlDbType.NVarChar).Value = "Beklemede"
        SqlKomut.Parameters.Add("@KDVHD", SqlDbType.NVarChar).Value = "H"
        SqlKomut.Parameters.Add("@YazarKasaNo", SqlDbType.Int).Value = 0
        SqlKomut.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo
        SqlKomut.Parameters.Add("@FaturaAdresNo", SqlDbType.Int).Value = AdresNo
        SqlKomut.Parameters.Add("@SevkAdresNo", SqlDbType.Int).Value = AdresNo
        ' The header is committed on its own connection before any line is written, so a failure
        ' in IrsaliyeDetayYaz leaves the header with some or all of its lines missing.
        SqlBaglanti.Open()
        SqlKomut.ExecuteNonQuery()
        SqlBaglanti.Close()
        ' Filtering the movement rows to this FisNo is what limits IrsaliyeDetayYaz to this slip's
        ' lines. The value is joined into the expression without quotes, so FisNo must be a
        ' number.
        Me.TBLHAREKETLERBindingSource.Filter = ("FisNo=" & OankiKayit("FisNo"))
        IrsaliyeDetayYaz()
    End Sub
    ''' <summary>
    ''' Writes one STOKHAR row for each movement row in the filtered view, all under the header's
    ''' ISLEMNO and customer. If the view is empty the loop does not run, and the header stays
    ''' without lines.
    ''' </summary>
    Private Sub IrsaliyeDetayYaz()
        Dim SqlBaglanti As SqlConnection = New SqlConnection
        Dim SqlKomut As SqlCommand
        Dim FisKayit, OankiKayit As DataRowView
        Dim i, kayitSayisi As Integer
        SqlBaglanti.ConnectionString = String.Format("Data Source=" & sunucu & ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" & sirket & ";")
        ' Count and MoveFirst rely on the FisNo filter that IrsaliyeYaz set just before this call.
        kayitSayisi = Me.TBLHAREKETLERBindingSource.Count
        Me.TBLHAREKETLERBindingSource.MoveFirst()
        ' The command is built once and reused for every line; only its parameter collection
        ' changes between inserts.
        SqlKomut = New SqlCommand("insert into STOKHAR " &
                                  "(IslemNo,IslemTuru,CariNo,CariKodu,CariAdi,StokKodu,StokAdi,Miktar,Birim,BirimMiktar," & _
                                   "BirimFiyat,Iskonto1,Iskonto2,Iskonto3,Iskonto4,Tutar,SiparisNo,SiparisTarihi,Kdv,KdvTutari,IndirimTutari,SatirIskTut," & _
                                   "FisTuru,GC,EkIskTut1,EkIskTut2,EkIskTut3,EkIskTutTop,FaturaNo,FaturaTarihi,Satici,TopTutar,KDVHD,DovizTut,DovizCinsi," & _
                                   "DovizKodu,DovizTutB,Depo,AnaBirimFiyat,FaturaMiktari,IslemNo2,OTVOrani,OTVTutari,KULNO,KULADI,SaticiAdi,AltIskYuzde1,AltIskYuzde2,AltIskYuzde3," & _
                                   "AcikKapali,DovizBorc,DovizAlacak,IslemNo3,IslemNo4,TankKodu,TankAdi,TP,VardiyaKodu,TahsilatEH,km,Departman,SonTutar,SonTutarDov,SatMasrafTutari," & _
                                   "SatIskTut1,SatIskTut2,SatIskTut3,SatIskTut4,AnaBirim,OtvBirimTutari,IlkBirimFiyat,VadeFarkliBirimFiyat,LifoFiyat,FifoFiyat,NFiyat,NFiyatDovBr,StokTipi,VardiyaNo,Markasi)" &
                                  "values " &
                                  "(@IslemNo,@IslemTuru,@CariNo,@CariKodu,@CariAdi,@StokKodu,@StokAdi,@Miktar,@Birim,@BirimMiktar," & _
                                  "@BirimFiyat,@Iskonto1,@Iskonto2,@Iskonto3,@Iskonto4,@Tutar,0,@SiparisTarihi,@Kdv,@KdvTutari,0,@SatirIskTut," & _
                                  "@FisTuru,@GC,@EkIskTut1,@EkIskTut2,@EkIskTut3,@EkIskTutTop,@FaturaNo,@FaturaTarihi,@Satici,@TopTutar,@KDVHD,@DovizTut,@DovizCinsi," & _
                                  "@DovizKodu,@DovizTutB,@Depo,@AnaBirimFiyat,@FaturaMiktari,0,0,0,@KULNO,@KULADI,@SaticiAdi,@AltIskYuzde1,@AltIskYuzde2,@AltIskYuzde3,@AcikKapali,@DovizBorc,@DovizAlacak,0,0,'','','TF','99','H',0,'01000000',@SonTutar,@SonTutarDov,0,@SatIskTut1,@SatIskTut2,@SatIskTut3,@SatIskTut4,@AnaBirim,0,@IlkBirimFiyat,0,0,0,@NFiyat,@NFiyatDovBr,'+ Ürün',@VardiyaNo,'Genel')", SqlBaglanti)
        For i = 1 To kayitSayisi
            ' FisKayit is read on every pass but stays on the same header, since only the movement
            ' position moves.
            FisKayit = CType(Me.TBLFISLERBindingSource.Current, DataRowView)
            OankiKayit = CType(Me.TBLHAREKETLERBindingSource.Current, DataRowView)
            SqlKomut.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
            SqlKomut.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = "Alış"
            SqlKomut.Parameters.Add("@CariNo", SqlDbType.Int).Value = MUSNO
            SqlKomut.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = FisKayit("CariKodu")
            SqlKomut.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = FisKayit("CariAdi")
            SqlKomut.Parameters.Add("@StokKodu", SqlDbType.NVarChar).Value = OankiKayit("StokKodu")
            SqlKomut.Parameters.Add("@StokAdi", SqlDbType.NVarChar).Value = OankiKayit("StokAdi")
            ' The quantity is written to both Miktar and FaturaMiktari, and the unit to both Birim
            ' and AnaBirim, with BirimMiktar fixed at 1.
            SqlKomut.Parameters.Add("@Miktar", SqlDbType.Float).Value = OankiKayit("Miktar")
            SqlKomut.Parameters.Add("@Birim", SqlDbType.NVarChar).Value = OankiKayit("Birim")
            SqlKomut.Parameters.Add("@BirimMiktar", SqlDbType.Float).Value = 1
            SqlKomut.Parameters.Add("@BirimFiyat", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@Iskonto1", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@Iskonto2", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@Iskonto3", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@Iskonto4", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@Tutar", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = FisKayit("Tarih")
            SqlKomut.Parameters.Add("@Kdv", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@KdvTutari", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@SatirIskTut", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = "I"
            SqlKomut.Parameters.Add("@GC", SqlDbType.NVarChar).Value = "G"
            SqlKomut.Parameters.Add("@EkIskTut1", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@EkIskTut2", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@EkIskTut3", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@EkIskTutTop", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@FaturaNo", SqlDbType.Int).Value = 0
            SqlKomut.Parameters.Add("@FaturaTarihi", SqlDbType.DateTime).Value = FisKayit("Tarih")
            SqlKomut.Parameters.Add("@Satici", SqlDbType.NVarChar).Value = ""
            SqlKomut.Parameters.Add("@TopTutar", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@KDVHD", SqlDbType.NVarChar).Value = "H"
            SqlKomut.Parameters.Add("@DovizTut", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
            SqlKomut.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = "$"
            SqlKomut.Parameters.Add("@DovizTutB", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = OankiKayit("Depo")
            SqlKomut.Parameters.Add("@AnaBirimFiyat", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@FaturaMiktari", SqlDbType.Float).Value = OankiKayit("Miktar")
            SqlKomut.Parameters.Add("@KULNO", SqlDbType.Int).Value = KULNO
            SqlKomut.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = KULADI
            SqlKomut.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = ""
            SqlKomut.Parameters.Add("@AltIskYuzde1", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@AltIskYuzde2", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@AltIskYuzde3", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@AcikKapali", SqlDbType.NVarChar).Value = "A"
            SqlKomut.Parameters.Add("@DovizBorc", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@DovizAlacak", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@SonTutar", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@SonTutarDov", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@SatIskTut1", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@SatIskTut2", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@SatIskTut3", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@SatIskTut4", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@AnaBirim", SqlDbType.NVarChar).Value = OankiKayit("Birim")
            SqlKomut.Parameters.Add("@IlkBirimFiyat", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@NFiyat", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@NFiyatDovBr", SqlDbType.Float).Value = 0
            SqlKomut.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo
            ' A connection is opened and closed for each line.
            SqlBaglanti.Open()
            SqlKomut.ExecuteNonQuery()
            SqlBaglanti.Close()
            ' The parameters are cleared after each insert so the next pass's Add calls start from
            ' an empty collection.
            SqlKomut.Parameters.Clear()
            Me.TBLHAREKETLERBindingSource.MoveNext()
        Next
    End Sub
End Class
