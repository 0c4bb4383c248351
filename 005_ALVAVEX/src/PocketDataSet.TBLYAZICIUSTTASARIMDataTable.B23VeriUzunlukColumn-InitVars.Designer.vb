Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIUSTTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIUSTTASARIMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B23VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB23VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B24VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB24VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B25VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB25VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B26VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB26VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B27VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB27VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B28VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB28VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B29VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB29VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B30VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB30VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UstBlokArasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUstBlokArasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UstBlokSayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUstBlokSayisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLYAZICIUSTTASARIMRow
            Get
                Return CType(Me.Rows(index),TBLYAZICIUSTTASARIMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYAZICIUSTTASARIMRowChanging As TBLYAZICIUSTTASARIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYAZICIUSTTASARIMRowChanged As TBLYAZICIUSTTASARIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYAZICIUSTTASARIMRowDeleting As TBLYAZICIUSTTASARIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYAZICIUSTTASARIMRowDeleted As TBLYAZICIUSTTASARIMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBLYAZICIUSTTASARIMRow(ByVal row As TBLYAZICIUSTTASARIMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBLYAZICIUSTTASARIMRow( _
                    ByVal TasarimNo As Integer,  _
                    ByVal SayfaUstBosluk As Integer,  _
                    ByVal B1Bosluk As Integer,  _
                    ByVal B2Bosluk As Integer,  _
                    ByVal B3Bosluk As Integer,  _
                    ByVal B4Bosluk As Integer,  _
                    ByVal B5Bosluk As Integer,  _
                    ByVal B6Bosluk As Integer,  _
                    ByVal B7Bosluk As Integer,  _
                    ByVal B8Bosluk As Integer,  _
                    ByVal B9Bosluk As Integer,  _
                    ByVal B10Bosluk As Integer,  _
                    ByVal B11Bosluk As Integer,  _
                    ByVal B12Bosluk As Integer,  _
                    ByVal B13Bosluk As Integer,  _
                    ByVal B14Bosluk As Integer,  _
                    ByVal B15Bosluk As Integer,  _
                    ByVal B1Baslik As String,  _
                    ByVal B2Baslik As String,  _
                    ByVal B3Baslik As String,  _
                    ByVal B4Baslik As String,  _
                    ByVal B5Baslik As String,  _
                    ByVal B6Baslik As String,  _
                    ByVal B7Baslik As String,  _
                    ByVal B8Baslik As String,  _
                    ByVal B9Baslik As String,  _
                    ByVal B10Baslik As String,  _
                    ByVal B11Baslik As String,  _
                    ByVal B12Baslik As String,  _
                    ByVal B13Baslik As String,  _
                    ByVal B14Baslik As String,  _
                    ByVal B15Baslik As String,  _
                    ByVal B1BaslikUzunluk As Integer,  _
                    ByVal B2BaslikUzunluk As Integer,  _
                    ByVal B3BaslikUzunluk As Integer,  _
                    ByVal B4BaslikUzunluk As Integer,  _
                    ByVal B5BaslikUzunluk As Integer,  _
                    ByVal B6BaslikUzunluk As Integer,  _
                    ByVal B7BaslikUzunluk As Integer,  _
                    ByVal B8BaslikUzunluk As Integer,  _
                    ByVal B9BaslikUzunluk As Integer,  _
                    ByVal B10BaslikUzunluk As Integer,  _
                    ByVal B11BaslikUzunluk As Integer,  _
                    ByVal B12BaslikUzunluk As Integer,  _
                    ByVal B13BaslikUzunluk As Integer,  _
                    ByVal B14BaslikUzunluk As Integer,  _
                    ByVal B15BaslikUzunluk As Integer,  _
                    ByVal B1Veri As String,  _
                    ByVal B2Veri As String,  _
                    ByVal B3Veri As String,  _
                    ByVal B4Veri As String,  _
                    ByVal B5Veri As String,  _
                    ByVal B6Veri As String,  _
                    ByVal B7Veri As String,  _
                    ByVal B8Veri As String,  _
                    ByVal B9Veri As String,  _
                    ByVal B10Veri As String,  _
                    ByVal B11Veri As String,  _
                    ByVal B12Veri As String,  _
                    ByVal B13Veri As String,  _
                    ByVal B14Veri As String,  _
                    ByVal B15Veri As String,  _
                    ByVal B1VeriUzunluk As Integer,  _
                    ByVal B2VeriUzunluk As Integer,  _
                    ByVal B3VeriUzunluk As Integer,  _
                    ByVal B4VeriUzunluk As Integer,  _
                    ByVal B5VeriUzunluk As Integer,  _
                    ByVal B6VeriUzunluk As Integer,  _
                    ByVal B7VeriUzunluk As Integer,  _
                    ByVal B8VeriUzunluk As Integer,  _
                    ByVal B9VeriUzunluk As Integer,  _
                    ByVal B10VeriUzunluk As Integer,  _
                    ByVal B11VeriUzunluk As Integer,  _
                    ByVal B12VeriUzunluk As Integer,  _
                    ByVal B13VeriUzunluk As Integer,  _
                    ByVal B14VeriUzunluk As Integer,  _
                    ByVal B15VeriUzunluk As Integer,  _
                    ByVal BlokArasi As Integer,  _
                    ByVal B16Bosluk As Integer,  _
                    ByVal B17Bosluk As Integer,  _
                    ByVal B18Bosluk As Integer,  _
                    ByVal B19Bosluk As Integer,  _
                    ByVal B20Bosluk As Integer,  _
                    ByVal B21Bosluk As Integer,  _
                    ByVal B22Bosluk As Integer,  _
                    ByVal B23Bosluk As Integer,  _
                    ByVal B24Bosluk As Integer,  _
                    ByVal B25Bosluk As Integer,  _
                    ByVal B26Bosluk As Integer,  _
                    ByVal B27Bosluk As Integer,  _
                    ByVal B28Bosluk As Integer,  _
                    ByVal B29Bosluk As Integer,  _
                    ByVal B30Bosluk As Integer,  _
                    ByVal B16Baslik As String,  _
                    ByVal B17Baslik As String,  _
                    ByVal B18Baslik As String,  _
                    ByVal B19Baslik As String,  _
                    ByVal B20Baslik As String,  _
                    ByVal B21Baslik As String,  _
                    ByVal B22Baslik As String,  _
                    ByVal B23Baslik As String,  _
                    ByVal B24Baslik As String,  _
                    ByVal B25Baslik As String,  _
                    ByVal B26Baslik As String,  _
                    ByVal B27Baslik As String,  _
                    ByVal B28Baslik As String,  _
                    ByVal B29Baslik As String,  _
                    ByVal B30Baslik As String,  _
                    ByVal B16BaslikUzunluk As Integer,  _
                    ByVal B17BaslikUzunluk As Integer,  _
                    ByVal B18BaslikUzunluk As Integer,  _
                    ByVal B19BaslikUzunluk As Integer,  _
                    ByVal B20BaslikUzunluk As Integer,  _
                    ByVal B21BaslikUzunluk As Integer,  _
                    ByVal B22BaslikUzunluk As Integer,  _
                    ByVal B23BaslikUzunluk As Integer,  _
                    ByVal B24BaslikUzunluk As Integer,  _
                    ByVal B25BaslikUzunluk As Integer,  _
                    ByVal B26BaslikUzunluk As Integer,  _
                    ByVal B27BaslikUzunluk As Integer,  _
                    ByVal B28BaslikUzunluk As Integer,  _
                    ByVal B29BaslikUzunluk As Integer,  _
                    ByVal B30BaslikUzunluk As Integer,  _
                    ByVal B16Veri As String,  _
                    ByVal B17Veri As String,  _
                    ByVal B18Veri As String,  _
                    ByVal B19Veri As String,  _
                    ByVal B20Veri As String,  _
                    ByVal B21Veri As String,  _
                    ByVal B22Veri As String,  _
                    ByVal B23Veri As String,  _
                    ByVal B24Veri As String,  _
                    ByVal B25Veri As String,  _
                    ByVal B26Veri As String,  _
                    ByVal B27Veri As String,  _
                    ByVal B28Veri As String,  _
                    ByVal B29Veri As String,  _
                    ByVal B30Veri As String,  _
                    ByVal B16VeriUzunluk As Integer,  _
                    ByVal B17VeriUzunluk As Integer,  _
                    ByVal B18VeriUzunluk As Integer,  _
                    ByVal B19VeriUzunluk As Integer,  _
                    ByVal B20VeriUzunluk As Integer,  _
                    ByVal B21VeriUzunluk As Integer,  _
                    ByVal B22VeriUzunluk As Integer,  _
                    ByVal B23VeriUzunluk As Integer,  _
                    ByVal B24VeriUzunluk As Integer,  _
                    ByVal B25VeriUzunluk As Integer,  _
                    ByVal B26VeriUzunluk As Integer,  _
                    ByVal B27VeriUzunluk As Integer,  _
                    ByVal B28VeriUzunluk As Integer,  _
                    ByVal B29VeriUzunluk As Integer,  _
                    ByVal B30VeriUzunluk As Integer,  _
                    ByVal UstBlokArasi As Integer,  _
                    ByVal UstBlokSayisi As Integer) As TBLYAZICIUSTTASARIMRow
            Dim rowTBLYAZICIUSTTASARIMRow As TBLYAZICIUSTTASARIMRow = CType(Me.NewRow,TBLYAZICIUSTTASARIMRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TasarimNo, SayfaUstBosluk, B1Bosluk, B2Bosluk, B3Bosluk, B4Bosluk, B5Bosluk, B6Bosluk, B7Bosluk, B8Bosluk, B9Bosluk, B10Bosluk, B11Bosluk, B12Bosluk, B13Bosluk, B14Bosluk, B15Bosluk, B1Baslik, B2Baslik, B3Baslik, B4Baslik, B5Baslik, B6Baslik, B7Baslik, B8Baslik, B9Baslik, B10Baslik, B11Baslik, B12Baslik, B13Baslik, B14Baslik, B15Baslik, B1BaslikUzunluk, B2BaslikUzunluk, B3BaslikUzunluk, B4BaslikUzunluk, B5BaslikUzunluk, B6BaslikUzunluk, B7BaslikUzunluk, B8BaslikUzunluk, B9BaslikUzunluk, B10BaslikUzunluk, B11BaslikUzunluk, B12BaslikUzunluk, B13BaslikUzunluk, B14BaslikUzunluk, B15BaslikUzunluk, B1Veri, B2Veri, B3Veri, B4Veri, B5Veri, B6Veri, B7Veri, B8Veri, B9Veri, B10Veri, B11Veri, B12Veri, B13Veri, B14Veri, B15Veri, B1VeriUzunluk, B2VeriUzunluk, B3VeriUzunluk, B4VeriUzunluk, B5VeriUzunluk, B6VeriUzunluk, B7VeriUzunluk, B8VeriUzunluk, B9VeriUzunluk, B10VeriUzunluk, B11VeriUzunluk, B12VeriUzunluk, B13VeriUzunluk, B14VeriUzunluk, B15VeriUzunluk, BlokArasi, B16Bosluk, B17Bosluk, B18Bosluk, B19Bosluk, B20Bosluk, B21Bosluk, B22Bosluk, B23Bosluk, B24Bosluk, B25Bosluk, B26Bosluk, B27Bosluk, B28Bosluk, B29Bosluk, B30Bosluk, B16Baslik, B17Baslik, B18Baslik, B19Baslik, B20Baslik, B21Baslik, B22Baslik, B23Baslik, B24Baslik, B25Baslik, B26Baslik, B27Baslik, B28Baslik, B29Baslik, B30Baslik, B16BaslikUzunluk, B17BaslikUzunluk, B18BaslikUzunluk, B19BaslikUzunluk, B20BaslikUzunluk, B21BaslikUzunluk, B22BaslikUzunluk, B23BaslikUzunluk, B24BaslikUzunluk, B25BaslikUzunluk, B26BaslikUzunluk, B27BaslikUzunluk, B28BaslikUzunluk, B29BaslikUzunluk, B30BaslikUzunluk, B16Veri, B17Veri, B18Veri, B19Veri, B20Veri, B21Veri, B22Veri, B23Veri, B24Veri, B25Veri, B26Veri, B27Veri, B28Veri, B29Veri, B30Veri, B16VeriUzunluk, B17VeriUzunluk, B18VeriUzunluk, B19VeriUzunluk, B20VeriUzunluk, B21VeriUzunluk, B22VeriUzunluk, B23VeriUzunluk, B24VeriUzunluk, B25VeriUzunluk, B26VeriUzunluk, B27VeriUzunluk, B28VeriUzunluk, B29VeriUzunluk, B30VeriUzunluk, UstBlokArasi, UstBlokSayisi}
            rowTBLYAZICIUSTTASARIMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLYAZICIUSTTASARIMRow)
            Return rowTBLYAZICIUSTTASARIMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLYAZICIUSTTASARIMRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLYAZICIUSTTASARIMRow)
        End Function
        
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
            Me.columnB16Bosluk = MyBase.Columns("B16Bosluk")
            Me.columnB17Bosluk = MyBase.Columns("B17Bosluk")
            Me.columnB18Bosluk = MyBase.Columns("B18Bosluk")
            Me.columnB19Bosluk = MyBase.Columns("B19Bosluk")
            Me.columnB20Bosluk = MyBase.Columns("B20Bosluk")
            Me.columnB21Bosluk = MyBase.Columns("B21Bosluk")
            Me.columnB22Bosluk = MyBase.Columns("B22Bosluk")
            Me.columnB23Bosluk = MyBase.Columns("B23Bosluk")
            Me.columnB24Bosluk = MyBase.Columns("B24Bosluk")
            Me.columnB25Bosluk = MyBase.Columns("B25Bosluk")
            Me.columnB26Bosluk = MyBase.Columns("B26Bosluk")
            Me.columnB27Bosluk = MyBase.Columns("B27Bosluk")
            Me.columnB28Bosluk = MyBase.Columns("B28Bosluk")
            Me.columnB29Bosluk = MyBase.Columns("B29Bosluk")
            Me.columnB30Bosluk = MyBase.Columns("B30Bosluk")
            Me.columnB16Baslik = MyBase.Columns("B16Baslik")
            Me.columnB17Baslik = MyBase.Columns("B17Baslik")
            Me.columnB18Baslik = MyBase.Columns("B18Baslik")
            Me.columnB19Baslik = MyBase.Columns("B19Baslik")
            Me.columnB20Baslik = MyBase.Columns("B20Baslik")
            Me.columnB21Baslik = MyBase.Columns("B21Baslik")
            Me.columnB22Baslik = MyBase.Columns("B22Baslik")
            Me.columnB23Baslik = MyBase.Columns("B23Baslik")
            Me.columnB24Baslik = MyBase.Columns("B24Baslik")
            Me.columnB25Baslik = MyBase.Columns("B25Baslik")
            Me.columnB26Baslik = MyBase.Columns("B26Baslik")
            Me.columnB27Baslik = MyBase.Columns("B27Baslik")
            Me.columnB28Baslik = MyBase.Columns("B28Baslik")
            Me.columnB29Baslik = MyBase.Columns("B29Baslik")
            Me.columnB30Baslik = MyBase.Columns("B30Baslik")
            Me.columnB16BaslikUzunluk = MyBase.Columns("B16BaslikUzunluk")
            Me.columnB17BaslikUzunluk = MyBase.Columns("B17BaslikUzunluk")
            Me.columnB18BaslikUzunluk = MyBase.Columns("B18BaslikUzunluk")
            Me.columnB19BaslikUzunluk = MyBase.Columns("B19BaslikUzunluk")
            Me.columnB20BaslikUzunluk = MyBase.Columns("B20BaslikUzunluk")
            Me.columnB21BaslikUzunluk = MyBase.Columns("B21BaslikUzunluk")
            Me.columnB22BaslikUzunluk = MyBase.Columns("B22BaslikUzunluk")
            Me.columnB23BaslikUzunluk = MyBase.Columns("B23BaslikUzunluk")
            Me.columnB24BaslikUzunluk = MyBase.Columns("B24BaslikUzunluk")
            Me.columnB25BaslikUzunluk = MyBase.Columns("B25BaslikUzunluk")
            Me.columnB26BaslikUzunluk = MyBase.Columns("B26BaslikUzunluk")
            Me.columnB27BaslikUzunluk = MyBase.Columns("B27BaslikUzunluk")
            Me.columnB28BaslikUzunluk = MyBase.Columns("B28BaslikUzunluk")
            Me.columnB29BaslikUzunluk = MyBase.Columns("B29BaslikUzunluk")
            Me.columnB30BaslikUzunluk = MyBase.Columns("B30BaslikUzunluk")
            Me.columnB16Veri = MyBase.Columns("B16Veri")
            Me.columnB17Veri = MyBase.Columns("B17Veri")
            Me.columnB18Veri = MyBase.Columns("B18Veri")
            Me.columnB19Veri = MyBase.Columns("B19Veri")
            Me.columnB20Veri = MyBase.Columns("B20Veri")
            Me.columnB21Veri = MyBase.Columns("B21Veri")
            Me.columnB22Veri = MyBase.Columns("B22Veri")
            Me.columnB23Veri = MyBase.Columns("B23Veri")
            Me.columnB24Veri = MyBase.Columns("B24Veri")
            Me.columnB25Veri = MyBase.Columns("B25Veri")
            Me.columnB26Veri = MyBase.Columns("B26Veri")
            Me.columnB27Veri = MyBase.Columns("B27Veri")
            Me.columnB28Veri = MyBase.Columns("B28Veri")
            Me.columnB29Veri = MyBase.Columns("B29Veri")
            Me.columnB30Veri = MyBase.Columns("B30Veri")
            Me.columnB16VeriUzunluk = MyBase.Columns("B16VeriUzunluk")
            Me.columnB17VeriUzunluk = MyBase.Columns("B17VeriUzunluk")
            Me.columnB18VeriUzunluk = MyBase.Columns("B18VeriUzunluk")
            Me.columnB19VeriUzunluk = MyBase.Columns("B19VeriUzunluk")
            Me.columnB20VeriUzunluk = MyBase.Columns("B20VeriUzunluk")
            Me.columnB21VeriUzunluk = MyBase.Columns("B21VeriUzunluk")
            Me.columnB22VeriUzunluk = MyBase.Columns("B22VeriUzunluk")
            Me.columnB23VeriUzunluk = MyBase.Columns("B23VeriUzunluk")
            Me.columnB24VeriUzunluk = MyBase.Columns("B24VeriUzunluk")
            Me.columnB25VeriUzunluk = MyBase.Columns("B25VeriUzunluk")
            Me.columnB26VeriUzunluk = MyBase.Columns("B26VeriUzunluk")
            Me.columnB27VeriUzunluk = MyBase.Columns("B27VeriUzunluk")
            Me.columnB28VeriUzunluk = MyBase.Columns("B28VeriUzunluk")
            Me.columnB29VeriUzunluk = MyBase.Columns("B29VeriUzunluk")
            Me.columnB30VeriUzunluk = MyBase.Columns("B30VeriUzunluk")
            Me.columnUstBlokArasi = MyBase.Columns("UstBlokArasi")
            Me.columnUstBlokSayisi = MyBase.Columns("UstBlokSayisi")
        End Sub
        
    End Class
    
End Class
