' Copies printer design records from the TerminalTasarim table of a SQL Server database into three
' binding sources on this form. TasarimOku builds a connection from the server and company text
' boxes on Step1 and a password from My.Settings, fills a DataSet with every row, and walks those
' rows in order. Each source row is split into one new row for TBLYAZICIUSTTASARIMBindingSource,
' one for TBLYAZICIDETAYTASARIMBindingSource and one for TBLYAZICIALTTASARIMBindingSource, all
' three carrying the same TasarimNo. The method also sets lbladim, drgenel and the class field
' sorgu, which it shares with the rest of the class. It writes nothing back to TerminalTasarim;
' its only output is the committed rows in the three binding sources.
Partial Public Class Step5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the whole TerminalTasarim table and adds three rows per source row to the form's
    ''' binding sources, renaming and renumbering columns along the way. There is no Try block, so a
    ''' connection, query or column error goes straight to the caller. Rows already committed for
    ''' earlier source rows stay in the binding sources, because nothing here removes them.
    ''' </summary>
    Private Sub TasarimOku()
        lbladim.Text = "Tasarım Aktarılıyor..."
        ' Sets drgenel to a fixed value before any database work, so the control shows this value
        ' even if the query below throws.
        drgenel.Value = 17
        ' sorgu is a field of the class, not a local, so this replaces any query text it held
        ' before, and later code that reads sorgu sees this statement.
        sorgu = "select * from TerminalTasarim"

        ' SayfaSayisi ends up holding the number of rows returned, and i indexes them from zero.
        Dim SayfaSayisi, i As Integer
        Dim dt As New DataTable
        Dim St As SqlClient.SqlConnection
        St = New SqlClient.SqlConnection
        ' The database is picked from Step1's text boxes, so Step1 must already hold the server
        ' name and company code when this runs. The catalog name gets an Ent_ prefix: a company
        ' text of ABC gives catalog Ent_ABC. The user id is fixed and the password is joined in
        ' from My.Settings.SqlSifre.
        St.ConnectionString = String.Format("Data Source={0};persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog={1};", Step1.txtsunucu.Text, "Ent_" & Step1.txtsirket.Text)
        ' The adapter gets the query and the closed connection; it is not opened here because Fill
        ' opens a closed connection itself and closes it again when it finishes.
        Dim Adp As New SqlClient.SqlDataAdapter(sorgu, St)
        Dim Ds As New DataSet
        ' Loads every row into a table named TerminalTasarim inside Ds. An unreachable server, a
        ' wrong password or a missing table raises a SqlException here, before any rows are added
        ' to the form.
        Adp.Fill(Ds, "TerminalTasarim")
        ' The BindingSource over the filled table is used here only to read Count. With no filter
        ' or sort set, that count matches the table's row count.
        Dim BS As New BindingSource(Ds, "TerminalTasarim")
        ' dt refers to the same table Fill just loaded, so dt.Rows(i) and BS.Count describe the
        ' same rows.
        dt = Ds.Tables("TerminalTasarim")
        Dim dr As DataRow
        SayfaSayisi = BS.Count
        ' When the query returns no rows, the loop is skipped and no rows are added to any of the
        ' three binding sources.
        If SayfaSayisi > 0 Then
            dr = dt.Rows(0)
            ' One pass per source row. With three rows, i runs 0, 1 and 2, and nine new rows are
            ' added in all: three header, three detail and three footer.
            For i = 0 To SayfaSayisi - 1

                ' Every column lookup below is by name, so the table must contain every listed
                ' column; a name the query does not return throws an ArgumentException and stops
                ' the import at that row.
                dr = dt.Rows(i)

                ' AddNew on a DataView-backed BindingSource returns a DataRowView that is in edit
                ' mode. The row does not become part of the underlying table until EndEdit is
                ' called further down.
                Dim yeniUstDr As DataRowView = TBLYAZICIUSTTASARIMBindingSource.AddNew
                ' TasarimNo is copied into the header, detail and footer rows, so these three new
                ' rows share it.
                yeniUstDr("TasarimNo") = dr("TasarimNo")
                ' Bosluk values are copied as raw objects, without ToString. A null in the source
                ' reaches the target as DBNull, so this fails if the target column does not accept
                ' nulls.
                yeniUstDr("SayfaUstBosluk") = dr("SayfaUstBosluk")
                ' Blocks 1 to 15 keep their numbers: source BnBosluk goes to target BnBosluk.
                yeniUstDr("B1Bosluk") = dr("B1Bosluk")
                yeniUstDr("B2Bosluk") = dr("B2Bosluk")
                yeniUstDr("B3Bosluk") = dr("B3Bosluk")
                yeniUstDr("B4Bosluk") = dr("B4Bosluk")
                yeniUstDr("B5Bosluk") = dr("B5Bosluk")
                yeniUstDr("B6Bosluk") = dr("B6Bosluk")
                yeniUstDr("B7Bosluk") = dr("B7Bosluk")
                yeniUstDr("B8Bosluk") = dr("B8Bosluk")
                yeniUstDr("B9Bosluk") = dr("B9Bosluk")
                yeniUstDr("B10Bosluk") = dr("B10Bosluk")
                yeniUstDr("B11Bosluk") = dr("B11Bosluk")
                yeniUstDr("B12Bosluk") = dr("B12Bosluk")
                yeniUstDr("B13Bosluk") = dr("B13Bosluk")
                yeniUstDr("B14Bosluk") = dr("B14Bosluk")
                yeniUstDr("B15Bosluk") = dr("B15Bosluk")
                ' Target slots 16 to 30 are filled from the UstBlok1 to UstBlok15 columns, so the
                ' target number is the UstBlok number plus 15; for example, UstBlok7Bosluk goes
                ' into B22Bosluk. The same offset is used for the title, width and data groups
                ' below.
                yeniUstDr("B16Bosluk") = dr("UstBlok1Bosluk")
                yeniUstDr("B17Bosluk") = dr("UstBlok2Bosluk")
                yeniUstDr("B18Bosluk") = dr("UstBlok3Bosluk")
                yeniUstDr("B19Bosluk") = dr("UstBlok4Bosluk")
                yeniUstDr("B20Bosluk") = dr("UstBlok5Bosluk")
                yeniUstDr("B21Bosluk") = dr("UstBlok6Bosluk")
                yeniUstDr("B22Bosluk") = dr("UstBlok7Bosluk")
                yeniUstDr("B23Bosluk") = dr("UstBlok8Bosluk")
                yeniUstDr("B24Bosluk") = dr("UstBlok9Bosluk")
                yeniUstDr("B25Bosluk") = dr("UstBlok10Bosluk")
                yeniUstDr("B26Bosluk") = dr("UstBlok11Bosluk")
                yeniUstDr("B27Bosluk") = dr("UstBlok12Bosluk")
                yeniUstDr("B28Bosluk") = dr("UstBlok13Bosluk")
                yeniUstDr("B29Bosluk") = dr("UstBlok14Bosluk")
                yeniUstDr("B30Bosluk") = dr("UstBlok15Bosluk")

                ' Titles go through ToString, so a DBNull title becomes an empty string instead of
                ' DBNull, and the target column always receives a string.
                yeniUstDr("B1Baslik") = dr("B1Baslik").ToString
                yeniUstDr("B2Baslik") = dr("B2Baslik").ToString
                yeniUstDr("B3Baslik") = dr("B3Baslik").ToString
                yeniUstDr("B4Baslik") = dr("B4Baslik").ToString
                yeniUstDr("B5Baslik") = dr("B5Baslik").ToString
                yeniUstDr("B6Baslik") = dr("B6Baslik").ToString
                yeniUstDr("B7Baslik") = dr("B7Baslik").ToString
                yeniUstDr("B8Baslik") = dr("B8Baslik").ToString
                yeniUstDr("B9Baslik") = dr("B9Baslik").ToString
                yeniUstDr("B10Baslik") = dr("B10Baslik").ToString
                yeniUstDr("B11Baslik") = dr("B11Baslik").ToString
                yeniUstDr("B12Baslik") = dr("B12Baslik").ToString
                yeniUstDr("B13Baslik") = dr("B13Baslik").ToString
                yeniUstDr("B14Baslik") = dr("B14Baslik").ToString
                yeniUstDr("B15Baslik") = dr("B15Baslik").ToString
                ' The UstBlok titles fill B16 to B30 with the same plus-15 offset; for example,
                ' UstBlok1Baslik becomes B16Baslik.
                yeniUstDr("B16Baslik") = dr("UstBlok1Baslik").ToString
                yeniUstDr("B17Baslik") = dr("UstBlok2Baslik").ToString
                yeniUstDr("B18Baslik") = dr("UstBlok3Baslik").ToString
                yeniUstDr("B19Baslik") = dr("UstBlok4Baslik").ToString
                yeniUstDr("B20Baslik") = dr("UstBlok5Baslik").ToString
                yeniUstDr("B21Baslik") = dr("UstBlok6Baslik").ToString
                yeniUstDr("B22Baslik") = dr("UstBlok7Baslik").ToString
                yeniUstDr("B23Baslik") = dr("UstBlok8Baslik").ToString
                yeniUstDr("B24Baslik") = dr("UstBlok9Baslik").ToString
                yeniUstDr("B25Baslik") = dr("UstBlok10Baslik").ToString
                yeniUstDr("B26Baslik") = dr("UstBlok11Baslik").ToString
                yeniUstDr("B27Baslik") = dr("UstBlok12Baslik").ToString
                yeniUstDr("B28Baslik") = dr("UstBlok13Baslik").ToString
                yeniUstDr("B29Baslik") = dr("UstBlok14Baslik").ToString
                yeniUstDr("B30Baslik") = dr("UstBlok15Baslik").ToString

                ' Source columns ending in Width are stored under names ending in Uzunluk. The
                ' value is passed through unconverted, so the target column's type decides the
                ' conversion, and a value it cannot convert makes the assignment throw.
                yeniUstDr("B1BaslikUzunluk") = dr("B1BaslikWidth")
                yeniUstDr("B2BaslikUzunluk") = dr("B2BaslikWidth")
                yeniUstDr("B3BaslikUzunluk") = dr("B3BaslikWidth")
                yeniUstDr("B4BaslikUzunluk") = dr("B4BaslikWidth")
                yeniUstDr("B5BaslikUzunluk") = dr("B5BaslikWidth")
                yeniUstDr("B6BaslikUzunluk") = dr("B6BaslikWidth")
                yeniUstDr("B7BaslikUzunluk") = dr("B7BaslikWidth")
                yeniUstDr("B8BaslikUzunluk") = dr("B8BaslikWidth")
                yeniUstDr("B9BaslikUzunluk") = dr("B9BaslikWidth")
                yeniUstDr("B10BaslikUzunluk") = dr("B10BaslikWidth")
                yeniUstDr("B11BaslikUzunluk") = dr("B11BaslikWidth")
                yeniUstDr("B12BaslikUzunluk") = dr("B12BaslikWidth")
                yeniUstDr("B13BaslikUzunluk") = dr("B13BaslikWidth")
                yeniUstDr("B14BaslikUzunluk") = dr("B14BaslikWidth")
                yeniUstDr("B15BaslikUzunluk") = dr("B15BaslikWidth")
                ' Widths for slots 16 to 30 come from UstBlok1BaslikWidth through
                ' UstBlok15BaslikWidth; for example, UstBlok15BaslikWidth fills B30BaslikUzunluk.
                yeniUstDr("B16BaslikUzunluk") = dr("UstBlok1BaslikWidth")
                yeniUstDr("B17BaslikUzunluk") = dr("UstBlok2BaslikWidth")
                yeniUstDr("B18BaslikUzunluk") = dr("UstBlok3BaslikWidth")
                yeniUstDr("B19BaslikUzunluk") = dr("UstBlok4BaslikWidth")
                yeniUstDr("B20BaslikUzunluk") = dr("UstBlok5BaslikWidth")
                yeniUstDr("B21BaslikUzunluk") = dr("UstBlok6BaslikWidth")
                yeniUstDr("B22BaslikUzunluk") = dr("UstBlok7BaslikWidth")
                yeniUstDr("B23BaslikUzunluk") = dr("UstBlok8BaslikWidth")
                yeniUstDr("B24BaslikUzunluk") = dr("UstBlok9BaslikWidth")
                yeniUstDr("B25BaslikUzunluk") = dr("UstBlok10BaslikWidth")
                yeniUstDr("B26BaslikUzunluk") = dr("UstBlok11BaslikWidth")
                yeniUstDr("B27BaslikUzunluk") = dr("UstBlok12BaslikWidth")
                yeniUstDr("B28BaslikUzunluk") = dr("UstBlok13BaslikWidth")
                yeniUstDr("B29BaslikUzunluk") = dr("UstBlok14BaslikWidth")
                yeniUstDr("B30BaslikUzunluk") = dr("UstBlok15BaslikWidth")

                ' Data texts get the same ToString treatment as titles, so a missing value becomes
                ' an empty string.
                yeniUstDr("B1Veri") = dr("B1Veri").ToString
                yeniUstDr("B2Veri") = dr("B2Veri").ToString
                yeniUstDr("B3Veri") = dr("B3Veri").ToString
                yeniUstDr("B4Veri") = dr("B4Veri").ToString
                yeniUstDr("B5Veri") = dr("B5Veri").ToString
                yeniUstDr("B6Veri") = dr("B6Veri").ToString
                yeniUstDr("B7Veri") = dr("B7Veri").ToString
                yeniUstDr("B8Veri") = dr("B8Veri").ToString
                yeniUstDr("B9Veri") = dr("B9Veri").ToString
                yeniUstDr("B10Veri") = dr("B10Veri").ToString
                yeniUstDr("B11Veri") = dr("B11Veri").ToString
                yeniUstDr("B12Veri") = dr("B12Veri").ToString
                yeniUstDr("B13Veri") = dr("B13Veri").ToString
                yeniUstDr("B14Veri") = dr("B14Veri").ToString
                yeniUstDr("B15Veri") = dr("B15Veri").ToString
                ' UstBlok data texts fill slots 16 to 30; for example, UstBlok10Veri becomes
                ' B25Veri.
                yeniUstDr("B16Veri") = dr("UstBlok1Veri").ToString
                yeniUstDr("B17Veri") = dr("UstBlok2Veri").ToString
                yeniUstDr("B18Veri") = dr("UstBlok3Veri").ToString
                yeniUstDr("B19Veri") = dr("UstBlok4Veri").ToString
                yeniUstDr("B20Veri") = dr("UstBlok5Veri").ToString
                yeniUstDr("B21Veri") = dr("UstBlok6Veri").ToString
                yeniUstDr("B22Veri") = dr("UstBlok7Veri").ToString
                yeniUstDr("B23Veri") = dr("UstBlok8Veri").ToString
                yeniUstDr("B24Veri") = dr("UstBlok9Veri").ToString
                yeniUstDr("B25Veri") = dr("UstBlok10Veri").ToString
                yeniUstDr("B26Veri") = dr("UstBlok11Veri").ToString
                yeniUstDr("B27Veri") = dr("UstBlok12Veri").ToString
                yeniUstDr("B28Veri") = dr("UstBlok13Veri").ToString
                yeniUstDr("B29Veri") = dr("UstBlok14Veri").ToString
                yeniUstDr("B30Veri") = dr("UstBlok15Veri").ToString

                ' Data widths are copied raw, like the title widths, and are renamed from Width to
                ' Uzunluk.
                yeniUstDr("B1VeriUzunluk") = dr("B1VeriWidth")
                yeniUstDr("B2VeriUzunluk") = dr("B2VeriWidth")
                yeniUstDr("B3VeriUzunluk") = dr("B3VeriWidth")
                yeniUstDr("B4VeriUzunluk") = dr("B4VeriWidth")
                yeniUstDr("B5VeriUzunluk") = dr("B5VeriWidth")
                yeniUstDr("B6VeriUzunluk") = dr("B6VeriWidth")
                yeniUstDr("B7VeriUzunluk") = dr("B7VeriWidth")
                yeniUstDr("B8VeriUzunluk") = dr("B8VeriWidth")
                yeniUstDr("B9VeriUzunluk") = dr("B9VeriWidth")
                yeniUstDr("B10VeriUzunluk") = dr("B10VeriWidth")
                yeniUstDr("B11VeriUzunluk") = dr("B11VeriWidth")
                yeniUstDr("B12VeriUzunluk") = dr("B12VeriWidth")
                yeniUstDr("B13VeriUzunluk") = dr("B13VeriWidth")
                yeniUstDr("B14VeriUzunluk") = dr("B14VeriWidth")
                yeniUstDr("B15VeriUzunluk") = dr("B15VeriWidth")
                ' The plus-15 offset applies here too; for example, UstBlok3VeriWidth fills
                ' B18VeriUzunluk.
                yeniUstDr("B16VeriUzunluk") = dr("UstBlok1VeriWidth")
                yeniUstDr("B17VeriUzunluk") = dr("UstBlok2VeriWidth")
                yeniUstDr("B18VeriUzunluk") = dr("UstBlok3VeriWidth")
                yeniUstDr("B19VeriUzunluk") = dr("UstBlok4VeriWidth")
                yeniUstDr("B20VeriUzunluk") = dr("UstBlok5VeriWidth")
                yeniUstDr("B21VeriUzunluk") = dr("UstBlok6VeriWidth")
                yeniUstDr("B22VeriUzunluk") = dr("UstBlok7VeriWidth")
                yeniUstDr("B23VeriUzunluk") = dr("UstBlok8VeriWidth")
                yeniUstDr("B24VeriUzunluk") = dr("UstBlok9VeriWidth")
                yeniUstDr("B25VeriUzunluk") = dr("UstBlok10VeriWidth")
                yeniUstDr("B26VeriUzunluk") = dr("UstBlok11VeriWidth")
                yeniUstDr("B27VeriUzunluk") = dr("UstBlok12VeriWidth")
                yeniUstDr("B28VeriUzunluk") = dr("UstBlok13VeriWidth")
                yeniUstDr("B29VeriUzunluk") = dr("UstBlok14VeriWidth")
                yeniUstDr("B30VeriUzunluk") = dr("UstBlok15VeriWidth")

                ' Three single values are renamed rather than renumbered: UstDetayAraBosluk
                ' becomes BlokArasi and UstBlokAltBosluk becomes UstBlokArasi.
                yeniUstDr("BlokArasi") = dr("UstDetayAraBosluk")
                yeniUstDr("UstBlokArasi") = dr("UstBlokAltBosluk")
                ' The block count comes from SayfaUstBlok and is stored as a value. All 30 slots
                ' above are filled whatever that count is.
                yeniUstDr("UstBlokSayisi") = dr("SayfaUstBlok")

                ' Commits the header row into its table. Until this call, the row is only a
                ' pending edit that CancelEdit would discard.
                yeniUstDr.EndEdit()

                ' The detail row has 11 numbered slots, S1 to S11. Unlike the header and footer
                ' rows, its slot numbers map one to one with no offset.
                Dim yeniDetayDr As DataRowView = TBLYAZICIDETAYTASARIMBindingSource.AddNew
                yeniDetayDr("TasarimNo") = dr("TasarimNo")
                ' Spacing values are copied raw, so DBNull passes through unchanged.
                yeniDetayDr("S1Bosluk") = dr("S1Bosluk")
                yeniDetayDr("S2Bosluk") = dr("S2Bosluk")
                yeniDetayDr("S3Bosluk") = dr("S3Bosluk")
                yeniDetayDr("S4Bosluk") = dr("S4Bosluk")
                yeniDetayDr("S5Bosluk") = dr("S5Bosluk")
                yeniDetayDr("S6Bosluk") = dr("S6Bosluk")
                yeniDetayDr("S7Bosluk") = dr("S7Bosluk")
                yeniDetayDr("S8Bosluk") = dr("S8Bosluk")
                yeniDetayDr("S9Bosluk") = dr("S9Bosluk")
                yeniDetayDr("S10Bosluk") = dr("S10Bosluk")
                yeniDetayDr("S11Bosluk") = dr("S11Bosluk")

                ' The source stores detail titles in SnVeriBaslik, but the target column is
                ' SnBaslik. ToString turns DBNull into an empty string.
                yeniDetayDr("S1Baslik") = dr("S1VeriBaslik").ToString
                yeniDetayDr("S2Baslik") = dr("S2VeriBaslik").ToString
                yeniDetayDr("S3Baslik") = dr("S3VeriBaslik").ToString
                yeniDetayDr("S4Baslik") = dr("S4VeriBaslik").ToString
                yeniDetayDr("S5Baslik") = dr("S5VeriBaslik").ToString
                yeniDetayDr("S6Baslik") = dr("S6VeriBaslik").ToString
                yeniDetayDr("S7Baslik") = dr("S7VeriBaslik").ToString
                yeniDetayDr("S8Baslik") = dr("S8VeriBaslik").ToString
                yeniDetayDr("S9Baslik") = dr("S9VeriBaslik").ToString
                yeniDetayDr("S10Baslik") = dr("S10VeriBaslik").ToString
                yeniDetayDr("S11Baslik") = dr("S11VeriBaslik").ToString

                ' Detail data texts keep their names and become strings, with DBNull turned into
                ' an empty string.
                yeniDetayDr("S1Veri") = dr("S1Veri").ToString
                yeniDetayDr("S2Veri") = dr("S2Veri").ToString
                yeniDetayDr("S3Veri") = dr("S3Veri").ToString
                yeniDetayDr("S4Veri") = dr("S4Veri").ToString
                yeniDetayDr("S5Veri") = dr("S5Veri").ToString
                yeniDetayDr("S6Veri") = dr("S6Veri").ToString
                yeniDetayDr("S7Veri") = dr("S7Veri").ToString
                yeniDetayDr("S8Veri") = dr("S8Veri").ToString
                yeniDetayDr("S9Veri") = dr("S9Veri").ToString
                yeniDetayDr("S10Veri") = dr("S10Veri").ToString
                yeniDetayDr("S11Veri") = dr("S11Veri").ToString

                ' Detail widths come from SnVeriWidth and go into SnUzunluk. The target name drops
                ' both Veri and Width.
                yeniDetayDr("S1Uzunluk") = dr("S1VeriWidth")
                yeniDetayDr("S2Uzunluk") = dr("S2VeriWidth")
                yeniDetayDr("S3Uzunluk") = dr("S3VeriWidth")
                yeniDetayDr("S4Uzunluk") = dr("S4VeriWidth")
                yeniDetayDr("S5Uzunluk") = dr("S5VeriWidth")
                yeniDetayDr("S6Uzunluk") = dr("S6VeriWidth")
                yeniDetayDr("S7Uzunluk") = dr("S7VeriWidth")
                yeniDetayDr("S8Uzunluk") = dr("S8VeriWidth")
                yeniDetayDr("S9Uzunluk") = dr("S9VeriWidth")
                yeniDetayDr("S10Uzunluk") = dr("S10VeriWidth")
                yeniDetayDr("S11Uzunluk") = dr("S11VeriWidth")

                ' KalemSayisi is taken from SayfaSatirSayisi without conversion.
                yeniDetayDr("KalemSayisi") = dr("SayfaSatirSayisi")

                ' Commits the detail row. The header row for the same TasarimNo is already
                ' committed at this point.
                yeniDetayDr.EndEdit()

                ' The footer row has 25 slots. A1 to A10 map directly, and A11 to A25 come from
                ' AltBlok1 to AltBlok15, so the offset here is 10, not the 15 used for the header.
                Dim yeniAltDr As DataRowView = TBLYAZICIALTTASARIMBindingSource.AddNew
                yeniAltDr("TasarimNo") = dr("TasarimNo")
                ' SayfaAltBosluk keeps its name. A1 to A10 spacing values follow with matching
                ' numbers.
                yeniAltDr("SayfaAltBosluk") = dr("SayfaAltBosluk")
                yeniAltDr("A1Bosluk") = dr("A1Bosluk")
                yeniAltDr("A2Bosluk") = dr("A2Bosluk")
                yeniAltDr("A3Bosluk") = dr("A3Bosluk")
                yeniAltDr("A4Bosluk") = dr("A4Bosluk")
                yeniAltDr("A5Bosluk") = dr("A5Bosluk")
                yeniAltDr("A6Bosluk") = dr("A6Bosluk")
                yeniAltDr("A7Bosluk") = dr("A7Bosluk")
                yeniAltDr("A8Bosluk") = dr("A8Bosluk")
                yeniAltDr("A9Bosluk") = dr("A9Bosluk")
                yeniAltDr("A10Bosluk") = dr("A10Bosluk")
                ' The target number is the AltBlok number plus 10; for example, AltBlok4Bosluk
                ' goes into A14Bosluk and AltBlok15Bosluk into A25Bosluk.
                yeniAltDr("A11Bosluk") = dr("AltBlok1Bosluk")
                yeniAltDr("A12Bosluk") = dr("AltBlok2Bosluk")
                yeniAltDr("A13Bosluk") = dr("AltBlok3Bosluk")
                yeniAltDr("A14Bosluk") = dr("AltBlok4Bosluk")
                yeniAltDr("A15Bosluk") = dr("AltBlok5Bosluk")
                yeniAltDr("A16Bosluk") = dr("AltBlok6Bosluk")
                yeniAltDr("A17Bosluk") = dr("AltBlok7Bosluk")
                yeniAltDr("A18Bosluk") = dr("AltBlok8Bosluk")
                yeniAltDr("A19Bosluk") = dr("AltBlok9Bosluk")
                yeniAltDr("A20Bosluk") = dr("AltBlok10Bosluk")
                yeniAltDr("A21Bosluk") = dr("AltBlok11Bosluk")
                yeniAltDr("A22Bosluk") = dr("AltBlok12Bosluk")
                yeniAltDr("A23Bosluk") = dr("AltBlok13Bosluk")
                yeniAltDr("A24Bosluk") = dr("AltBlok14Bosluk")
                yeniAltDr("A25Bosluk") = dr("AltBlok15Bosluk")

                ' Footer titles go through ToString, so DBNull becomes an empty string.
                yeniAltDr("A1Baslik") = dr("A1Baslik").ToString
                yeniAltDr("A2Baslik") = dr("A2Baslik").ToString
                yeniAltDr("A3Baslik") = dr("A3Baslik").ToString
                yeniAltDr("A4Baslik") = dr("A4Baslik").ToString
                yeniAltDr("A5Baslik") = dr("A5Baslik").ToString
                yeniAltDr("A6Baslik") = dr("A6Baslik").ToString
                yeniAltDr("A7Baslik") = dr("A7Baslik").ToString
                yeniAltDr("A8Baslik") = dr("A8Baslik").ToString
                yeniAltDr("A9Baslik") = dr("A9Baslik").ToString
                yeniAltDr("A10Baslik") = dr("A10Baslik").ToString
                ' AltBlok titles fill A11 to A25; for example, AltBlok1Baslik becomes A11Baslik.
                yeniAltDr("A11Baslik") = dr("AltBlok1Baslik").ToString
                yeniAltDr("A12Baslik") = dr("AltBlok2Baslik").ToString
                yeniAltDr("A13Baslik") = dr("AltBlok3Baslik").ToString
                yeniAltDr("A14Baslik") = dr("AltBlok4Baslik").ToString
                yeniAltDr("A15Baslik") = dr("AltBlok5Baslik").ToString
                yeniAltDr("A16Baslik") = dr("AltBlok6Baslik").ToString
                yeniAltDr("A17Baslik") = dr("AltBlok7Baslik").ToString
                yeniAltDr("A18Baslik") = dr("AltBlok8Baslik").ToString
                yeniAltDr("A19Baslik") = dr("AltBlok9Baslik").ToString
                yeniAltDr("A20Baslik") = dr("AltBlok10Baslik").ToString
                yeniAltDr("A21Baslik") = dr("AltBlok11Baslik").ToString
                yeniAltDr("A22Baslik") = dr("AltBlok12Baslik").ToString
                yeniAltDr("A23Baslik") = dr("AltBlok13Baslik").ToString
                yeniAltDr("A24Baslik") = dr("AltBlok14Baslik").ToString
                yeniAltDr("A25Baslik") = dr("AltBlok15Baslik").ToString

                ' Footer title widths are copied raw and renamed from Width to Uzunluk.
                yeniAltDr("A1BaslikUzunluk") = dr("A1BaslikWidth")
                yeniAltDr("A2BaslikUzunluk") = dr("A2BaslikWidth")
                yeniAltDr("A3BaslikUzunluk") = dr("A3BaslikWidth")
                yeniAltDr("A4BaslikUzunluk") = dr("A4BaslikWidth")
                yeniAltDr("A5BaslikUzunluk") = dr("A5BaslikWidth")
                yeniAltDr("A6BaslikUzunluk") = dr("A6BaslikWidth")
                yeniAltDr("A7BaslikUzunluk") = dr("A7BaslikWidth")
                yeniAltDr("A8BaslikUzunluk") = dr("A8BaslikWidth")
                yeniAltDr("A9BaslikUzunluk") = dr("A9BaslikWidth")
                yeniAltDr("A10BaslikUzunluk") = dr("A10BaslikWidth")
                ' The plus-10 offset applies again; for example, AltBlok8BaslikWidth fills
                ' A18BaslikUzunluk.
                yeniAltDr("A11BaslikUzunluk") = dr("AltBlok1BaslikWidth")
                yeniAltDr("A12BaslikUzunluk") = dr("AltBlok2BaslikWidth")
                yeniAltDr("A13BaslikUzunluk") = dr("AltBlok3BaslikWidth")
                yeniAltDr("A14BaslikUzunluk") = dr("AltBlok4BaslikWidth")
                yeniAltDr("A15BaslikUzunluk") = dr("AltBlok5BaslikWidth")
                yeniAltDr("A16BaslikUzunluk") = dr("AltBlok6BaslikWidth")
                yeniAltDr("A17BaslikUzunluk") = dr("AltBlok7BaslikWidth")
                yeniAltDr("A18BaslikUzunluk") = dr("AltBlok8BaslikWidth")
                yeniAltDr("A19BaslikUzunluk") = dr("AltBlok9BaslikWidth")
                yeniAltDr("A20BaslikUzunluk") = dr("AltBlok10BaslikWidth")
                yeniAltDr("A21BaslikUzunluk") = dr("AltBlok11BaslikWidth")
                yeniAltDr("A22BaslikUzunluk") = dr("AltBlok12BaslikWidth")
                yeniAltDr("A23BaslikUzunluk") = dr("AltBlok13BaslikWidth")
                yeniAltDr("A24BaslikUzunluk") = dr("AltBlok14BaslikWidth")
                yeniAltDr("A25BaslikUzunluk") = dr("AltBlok15BaslikWidth")

                ' Footer data texts become strings, with DBNull turned into an empty string.
                yeniAltDr("A1Veri") = dr("A1Veri").ToString
                yeniAltDr("A2Veri") = dr("A2Veri").ToString
                yeniAltDr("A3Veri") = dr("A3Veri").ToString
                yeniAltDr("A4Veri") = dr("A4Veri").ToString
                yeniAltDr("A5Veri") = dr("A5Veri").ToString
                yeniAltDr("A6Veri") = dr("A6Veri").ToString
                yeniAltDr("A7Veri") = dr("A7Veri").ToString
                yeniAltDr("A8Veri") = dr("A8Veri").ToString
                yeniAltDr("A9Veri") = dr("A9Veri").ToString
                yeniAltDr("A10Veri") = dr("A10Veri").ToString
                ' AltBlok data texts fill A11 to A25; for example, AltBlok12Veri becomes A22Veri.
                yeniAltDr("A11Veri") = dr("AltBlok1Veri").ToString
                yeniAltDr("A12Veri") = dr("AltBlok2Veri").ToString
                yeniAltDr("A13Veri") = dr("AltBlok3Veri").ToString
                yeniAltDr("A14Veri") = dr("AltBlok4Veri").ToString
                yeniAltDr("A15Veri") = dr("AltBlok5Veri").ToString
                yeniAltDr("A16Veri") = dr("AltBlok6Veri").ToString
                yeniAltDr("A17Veri") = dr("AltBlok7Veri").ToString
                yeniAltDr("A18Veri") = dr("AltBlok8Veri").ToString
                yeniAltDr("A19Veri") = dr("AltBlok9Veri").ToString
                yeniAltDr("A20Veri") = dr("AltBlok10Veri").ToString
                yeniAltDr("A21Veri") = dr("AltBlok11Veri").ToString
                yeniAltDr("A22Veri") = dr("AltBlok12Veri").ToString
                yeniAltDr("A23Veri") = dr("AltBlok13Veri").ToString
                yeniAltDr("A24Veri") = dr("AltBlok14Veri").ToString
                yeniAltDr("A25Veri") = dr("AltBlok15Veri").ToString

                ' Footer data widths are copied raw, so the target column's type governs the
                ' conversion.
                yeniAltDr("A1VeriUzunluk") = dr("A1VeriWidth")
                yeniAltDr("A2VeriUzunluk") = dr("A2VeriWidth")
                yeniAltDr("A3VeriUzunluk") = dr("A3VeriWidth")
                yeniAltDr("A4VeriUzunluk") = dr("A4VeriWidth")
                yeniAltDr("A5VeriUzunluk") = dr("A5VeriWidth")
                yeniAltDr("A6VeriUzunluk") = dr("A6VeriWidth")
                yeniAltDr("A7VeriUzunluk") = dr("A7VeriWidth")
                yeniAltDr("A8VeriUzunluk") = dr("A8VeriWidth")
                yeniAltDr("A9VeriUzunluk") = dr("A9VeriWidth")
                yeniAltDr("A10VeriUzunluk") = dr("A10VeriWidth")
                ' The last width group uses the same plus-10 offset; for example,
                ' AltBlok5VeriWidth fills A15VeriUzunluk.
                yeniAltDr("A11VeriUzunluk") = dr("AltBlok1VeriWidth")
                yeniAltDr("A12VeriUzunluk") = dr("AltBlok2VeriWidth")
                yeniAltDr("A13VeriUzunluk") = dr("AltBlok3VeriWidth")
                yeniAltDr("A14VeriUzunluk") = dr("AltBlok4VeriWidth")
                yeniAltDr("A15VeriUzunluk") = dr("AltBlok5VeriWidth")
                yeniAltDr("A16VeriUzunluk") = dr("AltBlok6VeriWidth")
                yeniAltDr("A17VeriUzunluk") = dr("AltBlok7VeriWidth")
                yeniAltDr("A18VeriUzunluk") = dr("AltBlok8VeriWidth")
                yeniAltDr("A19VeriUzunluk") = dr("AltBlok9VeriWidth")
                yeniAltDr("A20VeriUzunluk") = dr("AltBlok10VeriWidth")
                yeniAltDr("A21VeriUzunluk") = dr("AltBlok11VeriWidth")
                yeniAltDr("A22VeriUzunluk") = dr("AltBlok12VeriWidth")
                yeniAltDr("A23VeriUzunluk") = dr("AltBlok13VeriWidth")
                yeniAltDr("A24VeriUzunluk") = dr("AltBlok14VeriWidth")
                yeniAltDr("A25VeriUzunluk") = dr("AltBlok15VeriWidth")

                ' AltBlokAltBosluk is renamed to AltBlokBosluk. The block count comes from
                ' SayfaAltBlok, and all 25 slots are filled regardless of that count.
                yeniAltDr("AltBlokBosluk") = dr("AltBlokAltBosluk")
                yeniAltDr("AltBlokSayisi") = dr("SayfaAltBlok")
                ' Commits the footer row. This completes the header, detail and footer rows for
                ' this source row before the loop moves to the next one.
                yeniAltDr.EndEdit()

            Next
        End If

    End Sub

End Class
