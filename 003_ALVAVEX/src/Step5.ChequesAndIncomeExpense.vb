' Copies cheque and promissory-note records and income/expense definitions from a company SQL
' Server database into the form's binding sources. Each reader method opens its own connection,
' built from the server and company text boxes on Step1, streams the query results, maps each
' source column onto a new bound row and commits it, then closes the reader and the connection.
Imports System.Data.SqlClient

Partial Public Class Step5
    Inherits System.Windows.Forms.Form

#Region "CEK-SENET OKU"

    Private Sub CekSenetOku()
        lbladim.Text = "Çek-Senetler Aktarılıyor..."
        Dim baglanti As New SqlConnection
        ' The catalog name is "Ent_" followed by the company text, so company 001 reads from
        ' Ent_001.
        baglanti = New SqlConnection("Data Source=" + Step1.txtsunucu.Text + ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" + Step1.txtsirket.Text + ";")
        Dim reader As SqlDataReader
        Dim komut As New SqlCommand("select * from CEK where DURUM in ('SG','ST','CG') and VADETARIH>=@VADEBASLANGIC and VADETARIH<=@VADEBITIS and ParcaliBakiye>0", baglanti)
        ' The start bound takes only the date, so the whole first day is included; the end bound
        ' keeps the picker's time of day, so a cheque due on the last day counts only up to that
        ' time.
        komut.Parameters.Add("@VADEBASLANGIC", SqlDbType.DateTime).Value = Step3.dtvadebas.Value.Date
        komut.Parameters.Add("@VADEBITIS", SqlDbType.DateTime).Value = Step3.dtvadeson.Value
        baglanti.Open()
        reader = komut.ExecuteReader

        While (reader.Read)
            ' AddNew appends a pending row, and EndEdit commits it to the bound table before the
            ' next read.
            Dim newrow As DataRowView = TBLCEKSENETBindingSource.AddNew
            newrow("BordroNo") = reader("BORDRONO")
            newrow("EvrakNo") = reader("CEKNO")
            newrow("PortfoyNo") = reader("PORTFOYNO")
            newrow("EvrakTuru") = reader("EVRAKTUR")
            newrow("EvrakDurum") = reader("CEKDURUM")
            newrow("Tarih") = reader("TARIH")
            newrow("CariKodu") = reader("MUSKODU")
            newrow("CariAdi") = reader("MUSADI")
            newrow("VadeTarihi") = reader("VADETARIH")
            newrow("Tutar") = reader("TUTAR")
            newrow("Ciro") = reader("CIRO")
            newrow("Borclu") = reader("BORCLU")
            newrow("OdemeYeri") = reader("ODEMEYERI")
            newrow("VergiDairesi") = reader("ODVERDA")
            newrow("VergiNo") = reader("ODNERNO")
            newrow("HesapNo") = reader("HESAPNO")
            newrow("Banka") = reader("BANKA")
            newrow("Sube") = reader("BANKASUBE")
            newrow("Durum") = reader("DURUM")
            newrow("IslemNo") = reader("ISLEMNO")
            ' Imported rows always start with PocketIslemNo at 0 instead of a value read from the
            ' source.
            newrow("PocketIslemNo") = 0
            newrow("Parcali") = reader("Parcali")
            newrow("ParcaliBakiye") = reader("ParcaliBakiye")
            newrow.EndEdit()
        End While
        reader.Close()
        baglanti.Close()
    End Sub
#End Region

#Region "GELIR-GIDER TANIMLARI"
    ''' <summary>
    ''' Loads every GELGIDT row with no filter, keeping the source code, name and KOD type.
    ''' </summary>
    Private Sub GelirGiderTanimOku()
        lbladim.Text = "Gelir Gider Tanımları Aktarılıyor..."
        Dim baglanti As New SqlConnection
        baglanti = New SqlConnection("Data Source=" + Step1.txtsunucu.Text + ";persist security info=True;uid=ENTEGRE;password=" & My.Settings.SqlSifre & ";initial catalog=Ent_" + Step1.txtsirket.Text + ";")
        Dim reader As SqlDataReader
        Dim komut As New SqlCommand("select * from GELGIDT", baglanti)
        baglanti.Open()
        reader = komut.ExecuteReader
        While (reader.Read)
            Dim newrow As DataRowView = TBLGELIRGIDERTANIMBindingSource.AddNew
            newrow("GGKodu") = reader("GELGIDKODU")
            newrow("GGAdi") = reader("GELGIDADI")
            ' Debit, credit and balance are not read from the source; each definition starts at
            ' zero.
            newrow("Borc") = 0
            newrow("Alacak") = 0
            newrow("Bakiye") = 0
            newrow("Turu") = reader("KOD")

            newrow.EndEdit()
        End While
        reader.Close()
        baglanti.Close()

    End Sub
#End Region


End Class
