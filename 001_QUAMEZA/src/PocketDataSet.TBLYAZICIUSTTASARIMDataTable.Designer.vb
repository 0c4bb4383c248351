Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIUSTTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIUSTTASARIMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLYAZICIUSTTASARIMDataTable = CType(MyBase.Clone,TBLYAZICIUSTTASARIMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLYAZICIUSTTASARIMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnTasarimNo = MyBase.Columns("TasarimNo")
            Me.columnSayfaUstBosluk = MyBase.Columns("SayfaUstBosluk")
            Me.columnB1Bosluk = MyBase.Columns("B1Bosluk")
            Me.columnB2Bosluk = MyBase.Columns("B2Bosluk")
            Me.columnB3Bosluk = MyBase.Columns("B3Bosluk")
            Me.columnB4Bosluk = MyBase.Columns("B4Bosluk")
            Me.columnB5Bosluk = MyBase.Columns("B5Bosluk")
            Me.columnB6Bosluk = MyBase.Columns("B6Bosluk")
            Me.columnB7Bosluk = MyBase.Columns("B7Bosluk")
            Me.columnB8Bosluk = MyBase.Columns("B8Bosluk")
            Me.columnB9Bosluk = MyBase.Columns("B9Bosluk")
            Me.columnB10Bosluk = MyBase.Columns("B10Bosluk")
            Me.columnB11Bosluk = MyBase.Columns("B11Bosluk")
            Me.columnB12Bosluk = MyBase.Columns("B12Bosluk")
            Me.columnB13Bosluk = MyBase.Columns("B13Bosluk")
            Me.columnB14Bosluk = MyBase.Columns("B14Bosluk")
            Me.columnB15Bosluk = MyBase.Columns("B15Bosluk")
            Me.columnB1Baslik = MyBase.Columns("B1Baslik")
            Me.columnB2Baslik = MyBase.Columns("B2Baslik")
            Me.columnB3Baslik = MyBase.Columns("B3Baslik")
            Me.columnB4Baslik = MyBase.Columns("B4Baslik")
            Me.columnB5Baslik = MyBase.Columns("B5Baslik")
            Me.columnB6Baslik = MyBase.Columns("B6Baslik")
            Me.columnB7Baslik = MyBase.Columns("B7Baslik")
            Me.columnB8Baslik = MyBase.Columns("B8Baslik")
            Me.columnB9Baslik = MyBase.Columns("B9Baslik")
            Me.columnB10Baslik = MyBase.Columns("B10Baslik")
            Me.columnB11Baslik = MyBase.Columns("B11Baslik")
            Me.columnB12Baslik = MyBase.Columns("B12Baslik")
            Me.columnB13Baslik = MyBase.Columns("B13Baslik")
            Me.columnB14Baslik = MyBase.Columns("B14Baslik")
            Me.columnB15Baslik = MyBase.Columns("B15Baslik")
            Me.columnB1BaslikUzunluk = MyBase.Columns("B1BaslikUzunluk")
            Me.columnB2BaslikUzunluk = MyBase.Columns("B2BaslikUzunluk")
            Me.columnB3BaslikUzunluk = MyBase.Columns("B3BaslikUzunluk")
            Me.columnB4BaslikUzunluk = MyBase.Columns("B4BaslikUzunluk")
            Me.columnB5BaslikUzunluk = MyBase.Columns("B5BaslikUzunluk")
            Me.columnB6BaslikUzunluk = MyBase.Columns("B6BaslikUzunluk")
            Me.columnB7BaslikUzunluk = MyBase.Columns("B7BaslikUzunluk")
            Me.columnB8BaslikUzunluk = MyBase.Columns("B8BaslikUzunluk")
            Me.columnB9BaslikUzunluk = MyBase.Columns("B9BaslikUzunluk")
            Me.columnB10BaslikUzunluk = MyBase.Columns("B10BaslikUzunluk")
            Me.columnB11BaslikUzunluk = MyBase.Columns("B11BaslikUzunluk")
            Me.columnB12BaslikUzunluk = MyBase.Columns("B12BaslikUzunluk")
            Me.columnB13BaslikUzunluk = MyBase.Columns("B13BaslikUzunluk")
            Me.columnB14BaslikUzunluk = MyBase.Columns("B14BaslikUzunluk")
            Me.columnB15BaslikUzunluk = MyBase.Columns("B15BaslikUzunluk")
            Me.columnB1Veri = MyBase.Columns("B1Veri")
            Me.columnB2Veri = MyBase.Columns("B2Veri")
            Me.columnB3Veri = MyBase.Columns("B3Veri")
            Me.columnB4Veri = MyBase.Columns("B4Veri")
            Me.columnB5Veri = MyBase.Columns("B5Veri")
            Me.columnB6Veri = MyBase.Columns("B6Veri")
            Me.columnB7Veri = MyBase.Columns("B7Veri")
            Me.columnB8Veri = MyBase.Columns("B8Veri")
            Me.columnB9Veri = MyBase.Columns("B9Veri")
            Me.columnB10Veri = MyBase.Columns("B10Veri")
            Me.columnB11Veri = MyBase.Columns("B11Veri")
            Me.columnB12Veri = MyBase.Columns("B12Veri")
            Me.columnB13Veri = MyBase.Columns("B13Veri")
            Me.columnB14Veri = MyBase.Columns("B14Veri")
            Me.columnB15Veri = MyBase.Columns("B15Veri")
            Me.columnB1VeriUzunluk = MyBase.Columns("B1VeriUzunluk")
            Me.columnB2VeriUzunluk = MyBase.Columns("B2VeriUzunluk")
            Me.columnB3VeriUzunluk = MyBase.Columns("B3VeriUzunluk")
            Me.columnB4VeriUzunluk = MyBase.Columns("B4VeriUzunluk")
            Me.columnB5VeriUzunluk = MyBase.Columns("B5VeriUzunluk")
            Me.columnB6VeriUzunluk = MyBase.Columns("B6VeriUzunluk")
            Me.columnB7VeriUzunluk = MyBase.Columns("B7VeriUzunluk")
            Me.columnB8VeriUzunluk = MyBase.Columns("B8VeriUzunluk")
            Me.columnB9VeriUzunluk = MyBase.Columns("B9VeriUzunluk")
            Me.columnB10VeriUzunluk = MyBase.Columns("B10VeriUzunluk")
            Me.columnB11VeriUzunluk = MyBase.Columns("B11VeriUzunluk")
            Me.columnB12VeriUzunluk = MyBase.Columns("B12VeriUzunluk")
            Me.columnB13VeriUzunluk = MyBase.Columns("B13VeriUzunluk")
            Me.columnB14VeriUzunluk = MyBase.Columns("B14VeriUzunluk")
            Me.columnB15VeriUzunluk = MyBase.Columns("B15VeriUzunluk")
            Me.columnBlokArasi = MyBase.Columns("BlokArasi")
        End Sub
        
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTBLYAZICIUSTTASARIMRow() As TBLYAZICIUSTTASARIMRow
            Return CType(Me.NewRow,TBLYAZICIUSTTASARIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLYAZICIUSTTASARIMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLYAZICIUSTTASARIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLYAZICIUSTTASARIMRowChanged(Me, New TBLYAZICIUSTTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIUSTTASARIMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLYAZICIUSTTASARIMRowChanging(Me, New TBLYAZICIUSTTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIUSTTASARIMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLYAZICIUSTTASARIMRowDeleted(Me, New TBLYAZICIUSTTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIUSTTASARIMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLYAZICIUSTTASARIMRowDeleting(Me, New TBLYAZICIUSTTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIUSTTASARIMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBLYAZICIUSTTASARIMRow(ByVal row As TBLYAZICIUSTTASARIMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
