Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIUSTTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIUSTTASARIMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnTasarimNo = New Global.System.Data.DataColumn("TasarimNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasarimNo)
            Me.columnSayfaUstBosluk = New Global.System.Data.DataColumn("SayfaUstBosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSayfaUstBosluk)
            Me.columnB1Bosluk = New Global.System.Data.DataColumn("B1Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB1Bosluk)
            Me.columnB2Bosluk = New Global.System.Data.DataColumn("B2Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB2Bosluk)
            Me.columnB3Bosluk = New Global.System.Data.DataColumn("B3Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB3Bosluk)
            Me.columnB4Bosluk = New Global.System.Data.DataColumn("B4Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB4Bosluk)
            Me.columnB5Bosluk = New Global.System.Data.DataColumn("B5Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB5Bosluk)
            Me.columnB6Bosluk = New Global.System.Data.DataColumn("B6Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB6Bosluk)
            Me.columnB7Bosluk = New Global.System.Data.DataColumn("B7Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB7Bosluk)
            Me.columnB8Bosluk = New Global.System.Data.DataColumn("B8Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB8Bosluk)
            Me.columnB9Bosluk = New Global.System.Data.DataColumn("B9Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB9Bosluk)
            Me.columnB10Bosluk = New Global.System.Data.DataColumn("B10Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB10Bosluk)
            Me.columnB11Bosluk = New Global.System.Data.DataColumn("B11Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB11Bosluk)
            Me.columnB12Bosluk = New Global.System.Data.DataColumn("B12Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB12Bosluk)
            Me.columnB13Bosluk = New Global.System.Data.DataColumn("B13Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB13Bosluk)
            Me.columnB14Bosluk = New Global.System.Data.DataColumn("B14Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB14Bosluk)
            Me.columnB15Bosluk = New Global.System.Data.DataColumn("B15Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB15Bosluk)
            Me.columnB1Baslik = New Global.System.Data.DataColumn("B1Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB1Baslik)
            Me.columnB2Baslik = New Global.System.Data.DataColumn("B2Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB2Baslik)
            Me.columnB3Baslik = New Global.System.Data.DataColumn("B3Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB3Baslik)
            Me.columnB4Baslik = New Global.System.Data.DataColumn("B4Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB4Baslik)
            Me.columnB5Baslik = New Global.System.Data.DataColumn("B5Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB5Baslik)
            Me.columnB6Baslik = New Global.System.Data.DataColumn("B6Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB6Baslik)
            Me.columnB7Baslik = New Global.System.Data.DataColumn("B7Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB7Baslik)
            Me.columnB8Baslik = New Global.System.Data.DataColumn("B8Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB8Baslik)
            Me.columnB9Baslik = New Global.System.Data.DataColumn("B9Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB9Baslik)
            Me.columnB10Baslik = New Global.System.Data.DataColumn("B10Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB10Baslik)
            Me.columnB11Baslik = New Global.System.Data.DataColumn("B11Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB11Baslik)
            Me.columnB12Baslik = New Global.System.Data.DataColumn("B12Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB12Baslik)
            Me.columnB13Baslik = New Global.System.Data.DataColumn("B13Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB13Baslik)
            Me.columnB14Baslik = New Global.System.Data.DataColumn("B14Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB14Baslik)
            Me.columnB15Baslik = New Global.System.Data.DataColumn("B15Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB15Baslik)
            Me.columnB1BaslikUzunluk = New Global.System.Data.DataColumn("B1BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB1BaslikUzunluk)
            Me.columnB2BaslikUzunluk = New Global.System.Data.DataColumn("B2BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB2BaslikUzunluk)
            Me.columnB3BaslikUzunluk = New Global.System.Data.DataColumn("B3BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB3BaslikUzunluk)
            Me.columnB4BaslikUzunluk = New Global.System.Data.DataColumn("B4BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB4BaslikUzunluk)
            Me.columnB5BaslikUzunluk = New Global.System.Data.DataColumn("B5BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB5BaslikUzunluk)
            Me.columnB6BaslikUzunluk = New Global.System.Data.DataColumn("B6BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB6BaslikUzunluk)
            Me.columnB7BaslikUzunluk = New Global.System.Data.DataColumn("B7BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB7BaslikUzunluk)
            Me.columnB8BaslikUzunluk = New Global.System.Data.DataColumn("B8BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB8BaslikUzunluk)
            Me.columnB9BaslikUzunluk = New Global.System.Data.DataColumn("B9BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB9BaslikUzunluk)
            Me.columnB10BaslikUzunluk = New Global.System.Data.DataColumn("B10BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB10BaslikUzunluk)
            Me.columnB11BaslikUzunluk = New Global.System.Data.DataColumn("B11BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB11BaslikUzunluk)
            Me.columnB12BaslikUzunluk = New Global.System.Data.DataColumn("B12BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB12BaslikUzunluk)
            Me.columnB13BaslikUzunluk = New Global.System.Data.DataColumn("B13BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB13BaslikUzunluk)
            Me.columnB14BaslikUzunluk = New Global.System.Data.DataColumn("B14BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB14BaslikUzunluk)
            Me.columnB15BaslikUzunluk = New Global.System.Data.DataColumn("B15BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB15BaslikUzunluk)
            Me.columnB1Veri = New Global.System.Data.DataColumn("B1Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB1Veri)
            Me.columnB2Veri = New Global.System.Data.DataColumn("B2Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB2Veri)
            Me.columnB3Veri = New Global.System.Data.DataColumn("B3Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB3Veri)
            Me.columnB4Veri = New Global.System.Data.DataColumn("B4Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB4Veri)
            Me.columnB5Veri = New Global.System.Data.DataColumn("B5Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB5Veri)
            Me.columnB6Veri = New Global.System.Data.DataColumn("B6Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB6Veri)
            Me.columnB7Veri = New Global.System.Data.DataColumn("B7Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB7Veri)
            Me.columnB8Veri = New Global.System.Data.DataColumn("B8Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB8Veri)
            Me.columnB9Veri = New Global.System.Data.DataColumn("B9Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB9Veri)
            Me.columnB10Veri = New Global.System.Data.DataColumn("B10Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB10Veri)
            Me.columnB11Veri = New Global.System.Data.DataColumn("B11Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB11Veri)
            Me.columnB12Veri = New Global.System.Data.DataColumn("B12Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB12Veri)
            Me.columnB13Veri = New Global.System.Data.DataColumn("B13Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB13Veri)
            Me.columnB14Veri = New Global.System.Data.DataColumn("B14Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB14Veri)
            Me.columnB15Veri = New Global.System.Data.DataColumn("B15Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB15Veri)
            Me.columnB1VeriUzunluk = New Global.System.Data.DataColumn("B1VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB1VeriUzunluk)
            Me.columnB2VeriUzunluk = New Global.System.Data.DataColumn("B2VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB2VeriUzunluk)
            Me.columnB3VeriUzunluk = New Global.System.Data.DataColumn("B3VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB3VeriUzunluk)
            Me.columnB4VeriUzunluk = New Global.System.Data.DataColumn("B4VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB4VeriUzunluk)
            Me.columnB5VeriUzunluk = New Global.System.Data.DataColumn("B5VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB5VeriUzunluk)
            Me.columnB6VeriUzunluk = New Global.System.Data.DataColumn("B6VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB6VeriUzunluk)
            Me.columnB7VeriUzunluk = New Global.System.Data.DataColumn("B7VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB7VeriUzunluk)
            Me.columnB8VeriUzunluk = New Global.System.Data.DataColumn("B8VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB8VeriUzunluk)
            Me.columnB9VeriUzunluk = New Global.System.Data.DataColumn("B9VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB9VeriUzunluk)
            Me.columnB10VeriUzunluk = New Global.System.Data.DataColumn("B10VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB10VeriUzunluk)
            Me.columnB11VeriUzunluk = New Global.System.Data.DataColumn("B11VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB11VeriUzunluk)
            Me.columnB12VeriUzunluk = New Global.System.Data.DataColumn("B12VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB12VeriUzunluk)
            Me.columnB13VeriUzunluk = New Global.System.Data.DataColumn("B13VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB13VeriUzunluk)
            Me.columnB14VeriUzunluk = New Global.System.Data.DataColumn("B14VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB14VeriUzunluk)
            Me.columnB15VeriUzunluk = New Global.System.Data.DataColumn("B15VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB15VeriUzunluk)
            Me.columnBlokArasi = New Global.System.Data.DataColumn("BlokArasi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlokArasi)
            Me.columnB16Bosluk = New Global.System.Data.DataColumn("B16Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB16Bosluk)
            Me.columnB17Bosluk = New Global.System.Data.DataColumn("B17Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB17Bosluk)
            Me.columnB18Bosluk = New Global.System.Data.DataColumn("B18Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB18Bosluk)
            Me.columnB19Bosluk = New Global.System.Data.DataColumn("B19Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB19Bosluk)
            Me.columnB20Bosluk = New Global.System.Data.DataColumn("B20Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB20Bosluk)
            Me.columnB21Bosluk = New Global.System.Data.DataColumn("B21Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB21Bosluk)
            Me.columnB22Bosluk = New Global.System.Data.DataColumn("B22Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB22Bosluk)
            Me.columnB23Bosluk = New Global.System.Data.DataColumn("B23Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB23Bosluk)
            Me.columnB24Bosluk = New Global.System.Data.DataColumn("B24Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB24Bosluk)
            Me.columnB25Bosluk = New Global.System.Data.DataColumn("B25Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB25Bosluk)
            Me.columnB26Bosluk = New Global.System.Data.DataColumn("B26Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB26Bosluk)
            Me.columnB27Bosluk = New Global.System.Data.DataColumn("B27Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB27Bosluk)
            Me.columnB28Bosluk = New Global.System.Data.DataColumn("B28Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB28Bosluk)
            Me.columnB29Bosluk = New Global.System.Data.DataColumn("B29Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB29Bosluk)
            Me.columnB30Bosluk = New Global.System.Data.DataColumn("B30Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB30Bosluk)
            Me.columnB16Baslik = New Global.System.Data.DataColumn("B16Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB16Baslik)
            Me.columnB17Baslik = New Global.System.Data.DataColumn("B17Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB17Baslik)
            Me.columnB18Baslik = New Global.System.Data.DataColumn("B18Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB18Baslik)
            Me.columnB19Baslik = New Global.System.Data.DataColumn("B19Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB19Baslik)
            Me.columnB20Baslik = New Global.System.Data.DataColumn("B20Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB20Baslik)
            Me.columnB21Baslik = New Global.System.Data.DataColumn("B21Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB21Baslik)
            Me.columnB22Baslik = New Global.System.Data.DataColumn("B22Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB22Baslik)
            Me.columnB23Baslik = New Global.System.Data.DataColumn("B23Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB23Baslik)
            Me.columnB24Baslik = New Global.System.Data.DataColumn("B24Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB24Baslik)
            Me.columnB25Baslik = New Global.System.Data.DataColumn("B25Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB25Baslik)
            Me.columnB26Baslik = New Global.System.Data.DataColumn("B26Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB26Baslik)
            Me.columnB27Baslik = New Global.System.Data.DataColumn("B27Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB27Baslik)
            Me.columnB28Baslik = New Global.System.Data.DataColumn("B28Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB28Baslik)
            Me.columnB29Baslik = New Global.System.Data.DataColumn("B29Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB29Baslik)
            Me.columnB30Baslik = New Global.System.Data.DataColumn("B30Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB30Baslik)
            Me.columnB16BaslikUzunluk = New Global.System.Data.DataColumn("B16BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB16BaslikUzunluk)
            Me.columnB17BaslikUzunluk = New Global.System.Data.DataColumn("B17BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB17BaslikUzunluk)
            Me.columnB18BaslikUzunluk = New Global.System.Data.DataColumn("B18BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB18BaslikUzunluk)
            Me.columnB19BaslikUzunluk = New Global.System.Data.DataColumn("B19BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB19BaslikUzunluk)
            Me.columnB20BaslikUzunluk = New Global.System.Data.DataColumn("B20BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB20BaslikUzunluk)
            Me.columnB21BaslikUzunluk = New Global.System.Data.DataColumn("B21BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB21BaslikUzunluk)
            Me.columnB22BaslikUzunluk = New Global.System.Data.DataColumn("B22BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB22BaslikUzunluk)
            Me.columnB23BaslikUzunluk = New Global.System.Data.DataColumn("B23BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB23BaslikUzunluk)
            Me.columnB24BaslikUzunluk = New Global.System.Data.DataColumn("B24BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB24BaslikUzunluk)
            Me.columnB25BaslikUzunluk = New Global.System.Data.DataColumn("B25BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB25BaslikUzunluk)
            Me.columnB26BaslikUzunluk = New Global.System.Data.DataColumn("B26BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB26BaslikUzunluk)
            Me.columnB27BaslikUzunluk = New Global.System.Data.DataColumn("B27BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB27BaslikUzunluk)
            Me.columnB28BaslikUzunluk = New Global.System.Data.DataColumn("B28BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB28BaslikUzunluk)
            Me.columnB29BaslikUzunluk = New Global.System.Data.DataColumn("B29BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB29BaslikUzunluk)
            Me.columnB30BaslikUzunluk = New Global.System.Data.DataColumn("B30BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB30BaslikUzunluk)
            Me.columnB16Veri = New Global.System.Data.DataColumn("B16Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB16Veri)
            Me.columnB17Veri = New Global.System.Data.DataColumn("B17Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB17Veri)
            Me.columnB18Veri = New Global.System.Data.DataColumn("B18Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB18Veri)
            Me.columnB19Veri = New Global.System.Data.DataColumn("B19Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB19Veri)
            Me.columnB20Veri = New Global.System.Data.DataColumn("B20Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB20Veri)
            Me.columnB21Veri = New Global.System.Data.DataColumn("B21Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB21Veri)
            Me.columnB22Veri = New Global.System.Data.DataColumn("B22Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB22Veri)
            Me.columnB23Veri = New Global.System.Data.DataColumn("B23Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB23Veri)
            Me.columnB24Veri = New Global.System.Data.DataColumn("B24Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB24Veri)
            Me.columnB25Veri = New Global.System.Data.DataColumn("B25Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB25Veri)
            Me.columnB26Veri = New Global.System.Data.DataColumn("B26Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB26Veri)
            Me.columnB27Veri = New Global.System.Data.DataColumn("B27Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB27Veri)
            Me.columnB28Veri = New Global.System.Data.DataColumn("B28Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB28Veri)
            Me.columnB29Veri = New Global.System.Data.DataColumn("B29Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB29Veri)
            Me.columnB30Veri = New Global.System.Data.DataColumn("B30Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB30Veri)
            Me.columnB16VeriUzunluk = New Global.System.Data.DataColumn("B16VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB16VeriUzunluk)
            Me.columnB17VeriUzunluk = New Global.System.Data.DataColumn("B17VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB17VeriUzunluk)
            Me.columnB18VeriUzunluk = New Global.System.Data.DataColumn("B18VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB18VeriUzunluk)
            Me.columnB19VeriUzunluk = New Global.System.Data.DataColumn("B19VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB19VeriUzunluk)
            Me.columnB20VeriUzunluk = New Global.System.Data.DataColumn("B20VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB20VeriUzunluk)
            Me.columnB21VeriUzunluk = New Global.System.Data.DataColumn("B21VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB21VeriUzunluk)
            Me.columnB22VeriUzunluk = New Global.System.Data.DataColumn("B22VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB22VeriUzunluk)
            Me.columnB23VeriUzunluk = New Global.System.Data.DataColumn("B23VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB23VeriUzunluk)
            Me.columnB24VeriUzunluk = New Global.System.Data.DataColumn("B24VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB24VeriUzunluk)
            Me.columnB25VeriUzunluk = New Global.System.Data.DataColumn("B25VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB25VeriUzunluk)
            Me.columnB26VeriUzunluk = New Global.System.Data.DataColumn("B26VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB26VeriUzunluk)
            Me.columnB27VeriUzunluk = New Global.System.Data.DataColumn("B27VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB27VeriUzunluk)
            Me.columnB28VeriUzunluk = New Global.System.Data.DataColumn("B28VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB28VeriUzunluk)
            Me.columnB29VeriUzunluk = New Global.System.Data.DataColumn("B29VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB29VeriUzunluk)
            Me.columnB30VeriUzunluk = New Global.System.Data.DataColumn("B30VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB30VeriUzunluk)
            Me.columnUstBlokArasi = New Global.System.Data.DataColumn("UstBlokArasi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUstBlokArasi)
            Me.columnUstBlokSayisi = New Global.System.Data.DataColumn("UstBlokSayisi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUstBlokSayisi)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnB1Baslik.MaxLength = 15
            Me.columnB2Baslik.MaxLength = 15
            Me.columnB3Baslik.MaxLength = 15
            Me.columnB4Baslik.MaxLength = 15
            Me.columnB5Baslik.MaxLength = 15
            Me.columnB6Baslik.MaxLength = 15
            Me.columnB7Baslik.MaxLength = 15
            Me.columnB8Baslik.MaxLength = 15
            Me.columnB9Baslik.MaxLength = 15
            Me.columnB10Baslik.MaxLength = 15
            Me.columnB11Baslik.MaxLength = 15
            Me.columnB12Baslik.MaxLength = 15
            Me.columnB13Baslik.MaxLength = 15
            Me.columnB14Baslik.MaxLength = 15
            Me.columnB15Baslik.MaxLength = 15
            Me.columnB1Veri.MaxLength = 15
            Me.columnB2Veri.MaxLength = 15
            Me.columnB3Veri.MaxLength = 15
            Me.columnB4Veri.MaxLength = 15
            Me.columnB5Veri.MaxLength = 15
            Me.columnB6Veri.MaxLength = 15
            Me.columnB7Veri.MaxLength = 15
            Me.columnB8Veri.MaxLength = 15
            Me.columnB9Veri.MaxLength = 15
            Me.columnB10Veri.MaxLength = 15
            Me.columnB11Veri.MaxLength = 15
            Me.columnB12Veri.MaxLength = 15
            Me.columnB13Veri.MaxLength = 15
            Me.columnB14Veri.MaxLength = 15
            Me.columnB15Veri.MaxLength = 15
            Me.columnB16Baslik.MaxLength = 15
            Me.columnB17Baslik.MaxLength = 15
            Me.columnB18Baslik.MaxLength = 15
            Me.columnB19Baslik.MaxLength = 15
            Me.columnB20Baslik.MaxLength = 15
            Me.columnB21Baslik.MaxLength = 15
            Me.columnB22Baslik.MaxLength = 15
            Me.columnB23Baslik.MaxLength = 15
            Me.columnB24Baslik.MaxLength = 15
            Me.columnB25Baslik.MaxLength = 15
            Me.columnB26Baslik.MaxLength = 15
            Me.columnB27Baslik.MaxLength = 15
            Me.columnB28Baslik.MaxLength = 15
            Me.columnB29Baslik.MaxLength = 15
            Me.columnB30Baslik.MaxLength = 15
            Me.columnB16Veri.MaxLength = 15
            Me.columnB17Veri.MaxLength = 15
            Me.columnB18Veri.MaxLength = 15
            Me.columnB19Veri.MaxLength = 15
            Me.columnB20Veri.MaxLength = 15
            Me.columnB21Veri.MaxLength = 15
            Me.columnB22Veri.MaxLength = 15
            Me.columnB23Veri.MaxLength = 15
            Me.columnB24Veri.MaxLength = 15
            Me.columnB25Veri.MaxLength = 15
            Me.columnB26Veri.MaxLength = 15
            Me.columnB27Veri.MaxLength = 15
            Me.columnB28Veri.MaxLength = 15
            Me.columnB29Veri.MaxLength = 15
            Me.columnB30Veri.MaxLength = 15
        End Sub
        
    End Class
    
End Class
