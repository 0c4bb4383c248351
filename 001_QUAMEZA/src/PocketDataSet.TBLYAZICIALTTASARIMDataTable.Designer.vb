Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIALTTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIALTTASARIMRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnTasarimNo As Global.System.Data.DataColumn
        
        Private columnSayfaAltBosluk As Global.System.Data.DataColumn
        
        Private columnA1Bosluk As Global.System.Data.DataColumn
        
        Private columnA2Bosluk As Global.System.Data.DataColumn
        
        Private columnA3Bosluk As Global.System.Data.DataColumn
        
        Private columnA4Bosluk As Global.System.Data.DataColumn
        
        Private columnA5Bosluk As Global.System.Data.DataColumn
        
        Private columnA6Bosluk As Global.System.Data.DataColumn
        
        Private columnA7Bosluk As Global.System.Data.DataColumn
        
        Private columnA8Bosluk As Global.System.Data.DataColumn
        
        Private columnA9Bosluk As Global.System.Data.DataColumn
        
        Private columnA10Bosluk As Global.System.Data.DataColumn
        
        Private columnA1Baslik As Global.System.Data.DataColumn
        
        Private columnA2Baslik As Global.System.Data.DataColumn
        
        Private columnA3Baslik As Global.System.Data.DataColumn
        
        Private columnA4Baslik As Global.System.Data.DataColumn
        
        Private columnA5Baslik As Global.System.Data.DataColumn
        
        Private columnA6Baslik As Global.System.Data.DataColumn
        
        Private columnA7Baslik As Global.System.Data.DataColumn
        
        Private columnA8Baslik As Global.System.Data.DataColumn
        
        Private columnA9Baslik As Global.System.Data.DataColumn
        
        Private columnA10Baslik As Global.System.Data.DataColumn
        
        Private columnA1BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA2BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA3BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA4BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA5BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA6BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA7BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA8BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA9BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA10BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA1Veri As Global.System.Data.DataColumn
        
        Private columnA2Veri As Global.System.Data.DataColumn
        
        Private columnA3Veri As Global.System.Data.DataColumn
        
        Private columnA4Veri As Global.System.Data.DataColumn
        
        Private columnA5Veri As Global.System.Data.DataColumn
        
        Private columnA6Veri As Global.System.Data.DataColumn
        
        Private columnA7Veri As Global.System.Data.DataColumn
        
        Private columnA8Veri As Global.System.Data.DataColumn
        
        Private columnA9Veri As Global.System.Data.DataColumn
        
        Private columnA10Veri As Global.System.Data.DataColumn
        
        Private columnA1VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA2VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA3VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA4VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA5VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA6VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA7VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA8VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA9VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA10VeriUzunluk As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A6BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA6Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A7BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA7Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A8BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA8Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A9BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA9Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A10BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA10Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A1BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A2BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A3BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA3BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A4BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA4BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A5BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA5BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A6BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA6BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A7BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA7BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A8BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA8BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A9BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA9BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A10BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA10BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A1VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A2VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A3VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA3Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A4VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA4Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A5VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA5Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A6VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA6Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A7VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA7Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A8VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA8Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A9VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA9Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A10VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA10Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A1VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A2VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A3VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA3VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A4VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA4VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A5VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA5VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A6VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA6VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A7VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA7VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A8VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA8VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A9VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA9VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A10VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA10VeriUzunluk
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLYAZICIALTTASARIMRow
            Get
                Return CType(Me.Rows(index),TBLYAZICIALTTASARIMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYAZICIALTTASARIMRowChanging As TBLYAZICIALTTASARIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYAZICIALTTASARIMRowChanged As TBLYAZICIALTTASARIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYAZICIALTTASARIMRowDeleting As TBLYAZICIALTTASARIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYAZICIALTTASARIMRowDeleted As TBLYAZICIALTTASARIMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBLYAZICIALTTASARIMRow(ByVal row As TBLYAZICIALTTASARIMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBLYAZICIALTTASARIMRow( _
                    ByVal TasarimNo As Integer,  _
                    ByVal SayfaAltBosluk As Integer,  _
                    ByVal A1Bosluk As Integer,  _
                    ByVal A2Bosluk As Integer,  _
                    ByVal A3Bosluk As Integer,  _
                    ByVal A4Bosluk As Integer,  _
                    ByVal A5Bosluk As Integer,  _
                    ByVal A6Bosluk As Integer,  _
                    ByVal A7Bosluk As Integer,  _
                    ByVal A8Bosluk As Integer,  _
                    ByVal A9Bosluk As Integer,  _
                    ByVal A10Bosluk As Integer,  _
                    ByVal A1Baslik As String,  _
                    ByVal A2Baslik As String,  _
                    ByVal A3Baslik As String,  _
                    ByVal A4Baslik As String,  _
                    ByVal A5Baslik As String,  _
                    ByVal A6Baslik As String,  _
                    ByVal A7Baslik As String,  _
                    ByVal A8Baslik As String,  _
                    ByVal A9Baslik As String,  _
                    ByVal A10Baslik As String,  _
                    ByVal A1BaslikUzunluk As Integer,  _
                    ByVal A2BaslikUzunluk As Integer,  _
                    ByVal A3BaslikUzunluk As Integer,  _
                    ByVal A4BaslikUzunluk As Integer,  _
                    ByVal A5BaslikUzunluk As Integer,  _
                    ByVal A6BaslikUzunluk As Integer,  _
                    ByVal A7BaslikUzunluk As Integer,  _
                    ByVal A8BaslikUzunluk As Integer,  _
                    ByVal A9BaslikUzunluk As Integer,  _
                    ByVal A10BaslikUzunluk As Integer,  _
                    ByVal A1Veri As String,  _
                    ByVal A2Veri As String,  _
                    ByVal A3Veri As String,  _
                    ByVal A4Veri As String,  _
                    ByVal A5Veri As String,  _
                    ByVal A6Veri As String,  _
                    ByVal A7Veri As String,  _
                    ByVal A8Veri As String,  _
                    ByVal A9Veri As String,  _
                    ByVal A10Veri As String,  _
                    ByVal A1VeriUzunluk As Integer,  _
                    ByVal A2VeriUzunluk As Integer,  _
                    ByVal A3VeriUzunluk As Integer,  _
                    ByVal A4VeriUzunluk As Integer,  _
                    ByVal A5VeriUzunluk As Integer,  _
                    ByVal A6VeriUzunluk As Integer,  _
                    ByVal A7VeriUzunluk As Integer,  _
                    ByVal A8VeriUzunluk As Integer,  _
                    ByVal A9VeriUzunluk As Integer,  _
                    ByVal A10VeriUzunluk As Integer) As TBLYAZICIALTTASARIMRow
            Dim rowTBLYAZICIALTTASARIMRow As TBLYAZICIALTTASARIMRow = CType(Me.NewRow,TBLYAZICIALTTASARIMRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TasarimNo, SayfaAltBosluk, A1Bosluk, A2Bosluk, A3Bosluk, A4Bosluk, A5Bosluk, A6Bosluk, A7Bosluk, A8Bosluk, A9Bosluk, A10Bosluk, A1Baslik, A2Baslik, A3Baslik, A4Baslik, A5Baslik, A6Baslik, A7Baslik, A8Baslik, A9Baslik, A10Baslik, A1BaslikUzunluk, A2BaslikUzunluk, A3BaslikUzunluk, A4BaslikUzunluk, A5BaslikUzunluk, A6BaslikUzunluk, A7BaslikUzunluk, A8BaslikUzunluk, A9BaslikUzunluk, A10BaslikUzunluk, A1Veri, A2Veri, A3Veri, A4Veri, A5Veri, A6Veri, A7Veri, A8Veri, A9Veri, A10Veri, A1VeriUzunluk, A2VeriUzunluk, A3VeriUzunluk, A4VeriUzunluk, A5VeriUzunluk, A6VeriUzunluk, A7VeriUzunluk, A8VeriUzunluk, A9VeriUzunluk, A10VeriUzunluk}
            rowTBLYAZICIALTTASARIMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLYAZICIALTTASARIMRow)
            Return rowTBLYAZICIALTTASARIMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLYAZICIALTTASARIMRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLYAZICIALTTASARIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLYAZICIALTTASARIMDataTable = CType(MyBase.Clone,TBLYAZICIALTTASARIMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLYAZICIALTTASARIMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnTasarimNo = MyBase.Columns("TasarimNo")
            Me.columnSayfaAltBosluk = MyBase.Columns("SayfaAltBosluk")
            Me.columnA1Bosluk = MyBase.Columns("A1Bosluk")
            Me.columnA2Bosluk = MyBase.Columns("A2Bosluk")
            Me.columnA3Bosluk = MyBase.Columns("A3Bosluk")
            Me.columnA4Bosluk = MyBase.Columns("A4Bosluk")
            Me.columnA5Bosluk = MyBase.Columns("A5Bosluk")
            Me.columnA6Bosluk = MyBase.Columns("A6Bosluk")
            Me.columnA7Bosluk = MyBase.Columns("A7Bosluk")
            Me.columnA8Bosluk = MyBase.Columns("A8Bosluk")
            Me.columnA9Bosluk = MyBase.Columns("A9Bosluk")
            Me.columnA10Bosluk = MyBase.Columns("A10Bosluk")
            Me.columnA1Baslik = MyBase.Columns("A1Baslik")
            Me.columnA2Baslik = MyBase.Columns("A2Baslik")
            Me.columnA3Baslik = MyBase.Columns("A3Baslik")
            Me.columnA4Baslik = MyBase.Columns("A4Baslik")
            Me.columnA5Baslik = MyBase.Columns("A5Baslik")
            Me.columnA6Baslik = MyBase.Columns("A6Baslik")
            Me.columnA7Baslik = MyBase.Columns("A7Baslik")
            Me.columnA8Baslik = MyBase.Columns("A8Baslik")
            Me.columnA9Baslik = MyBase.Columns("A9Baslik")
            Me.columnA10Baslik = MyBase.Columns("A10Baslik")
            Me.columnA1BaslikUzunluk = MyBase.Columns("A1BaslikUzunluk")
            Me.columnA2BaslikUzunluk = MyBase.Columns("A2BaslikUzunluk")
            Me.columnA3BaslikUzunluk = MyBase.Columns("A3BaslikUzunluk")
            Me.columnA4BaslikUzunluk = MyBase.Columns("A4BaslikUzunluk")
            Me.columnA5BaslikUzunluk = MyBase.Columns("A5BaslikUzunluk")
            Me.columnA6BaslikUzunluk = MyBase.Columns("A6BaslikUzunluk")
            Me.columnA7BaslikUzunluk = MyBase.Columns("A7BaslikUzunluk")
            Me.columnA8BaslikUzunluk = MyBase.Columns("A8BaslikUzunluk")
            Me.columnA9BaslikUzunluk = MyBase.Columns("A9BaslikUzunluk")
            Me.columnA10BaslikUzunluk = MyBase.Columns("A10BaslikUzunluk")
            Me.columnA1Veri = MyBase.Columns("A1Veri")
            Me.columnA2Veri = MyBase.Columns("A2Veri")
            Me.columnA3Veri = MyBase.Columns("A3Veri")
            Me.columnA4Veri = MyBase.Columns("A4Veri")
            Me.columnA5Veri = MyBase.Columns("A5Veri")
            Me.columnA6Veri = MyBase.Columns("A6Veri")
            Me.columnA7Veri = MyBase.Columns("A7Veri")
            Me.columnA8Veri = MyBase.Columns("A8Veri")
            Me.columnA9Veri = MyBase.Columns("A9Veri")
            Me.columnA10Veri = MyBase.Columns("A10Veri")
            Me.columnA1VeriUzunluk = MyBase.Columns("A1VeriUzunluk")
            Me.columnA2VeriUzunluk = MyBase.Columns("A2VeriUzunluk")
            Me.columnA3VeriUzunluk = MyBase.Columns("A3VeriUzunluk")
            Me.columnA4VeriUzunluk = MyBase.Columns("A4VeriUzunluk")
            Me.columnA5VeriUzunluk = MyBase.Columns("A5VeriUzunluk")
            Me.columnA6VeriUzunluk = MyBase.Columns("A6VeriUzunluk")
            Me.columnA7VeriUzunluk = MyBase.Columns("A7VeriUzunluk")
            Me.columnA8VeriUzunluk = MyBase.Columns("A8VeriUzunluk")
            Me.columnA9VeriUzunluk = MyBase.Columns("A9VeriUzunluk")
            Me.columnA10VeriUzunluk = MyBase.Columns("A10VeriUzunluk")
        End Sub
        
    End Class
    
End Class
