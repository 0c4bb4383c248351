Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIDETAYTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIDETAYTASARIMRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnTasarimNo As Global.System.Data.DataColumn
        
        Private columnS1Bosluk As Global.System.Data.DataColumn
        
        Private columnS2Bosluk As Global.System.Data.DataColumn
        
        Private columnS3Bosluk As Global.System.Data.DataColumn
        
        Private columnS4Bosluk As Global.System.Data.DataColumn
        
        Private columnS5Bosluk As Global.System.Data.DataColumn
        
        Private columnS6Bosluk As Global.System.Data.DataColumn
        
        Private columnS7Bosluk As Global.System.Data.DataColumn
        
        Private columnS8Bosluk As Global.System.Data.DataColumn
        
        Private columnS9Bosluk As Global.System.Data.DataColumn
        
        Private columnS10Bosluk As Global.System.Data.DataColumn
        
        Private columnS11Bosluk As Global.System.Data.DataColumn
        
        Private columnS1Baslik As Global.System.Data.DataColumn
        
        Private columnS2Baslik As Global.System.Data.DataColumn
        
        Private columnS3Baslik As Global.System.Data.DataColumn
        
        Private columnS4Baslik As Global.System.Data.DataColumn
        
        Private columnS5Baslik As Global.System.Data.DataColumn
        
        Private columnS6Baslik As Global.System.Data.DataColumn
        
        Private columnS7Baslik As Global.System.Data.DataColumn
        
        Private columnS8Baslik As Global.System.Data.DataColumn
        
        Private columnS9Baslik As Global.System.Data.DataColumn
        
        Private columnS10Baslik As Global.System.Data.DataColumn
        
        Private columnS11Baslik As Global.System.Data.DataColumn
        
        Private columnS1Veri As Global.System.Data.DataColumn
        
        Private columnS2Veri As Global.System.Data.DataColumn
        
        Private columnS3Veri As Global.System.Data.DataColumn
        
        Private columnS4Veri As Global.System.Data.DataColumn
        
        Private columnS5Veri As Global.System.Data.DataColumn
        
        Private columnS6Veri As Global.System.Data.DataColumn
        
        Private columnS7Veri As Global.System.Data.DataColumn
        
        Private columnS8Veri As Global.System.Data.DataColumn
        
        Private columnS9Veri As Global.System.Data.DataColumn
        
        Private columnS10Veri As Global.System.Data.DataColumn
        
        Private columnS11Veri As Global.System.Data.DataColumn
        
        Private columnS1Uzunluk As Global.System.Data.DataColumn
        
        Private columnS2Uzunluk As Global.System.Data.DataColumn
        
        Private columnS3Uzunluk As Global.System.Data.DataColumn
        
        Private columnS4Uzunluk As Global.System.Data.DataColumn
        
        Private columnS5Uzunluk As Global.System.Data.DataColumn
        
        Private columnS6Uzunluk As Global.System.Data.DataColumn
        
        Private columnS7Uzunluk As Global.System.Data.DataColumn
        
        Private columnS8Uzunluk As Global.System.Data.DataColumn
        
        Private columnS9Uzunluk As Global.System.Data.DataColumn
        
        Private columnS10Uzunluk As Global.System.Data.DataColumn
        
        Private columnS11Uzunluk As Global.System.Data.DataColumn
        
        Private columnKalemSayisi As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYAZICIDETAYTASARIMRowChanging As TBLYAZICIDETAYTASARIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYAZICIDETAYTASARIMRowChanged As TBLYAZICIDETAYTASARIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYAZICIDETAYTASARIMRowDeleting As TBLYAZICIDETAYTASARIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLYAZICIDETAYTASARIMRowDeleted As TBLYAZICIDETAYTASARIMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBLYAZICIDETAYTASARIMRow( _
                    ByVal TasarimNo As Integer,  _
                    ByVal S1Bosluk As Integer,  _
                    ByVal S2Bosluk As Integer,  _
                    ByVal S3Bosluk As Integer,  _
                    ByVal S4Bosluk As Integer,  _
                    ByVal S5Bosluk As Integer,  _
                    ByVal S6Bosluk As Integer,  _
                    ByVal S7Bosluk As Integer,  _
                    ByVal S8Bosluk As Integer,  _
                    ByVal S9Bosluk As Integer,  _
                    ByVal S10Bosluk As Integer,  _
                    ByVal S11Bosluk As Integer,  _
                    ByVal S1Baslik As String,  _
                    ByVal S2Baslik As String,  _
                    ByVal S3Baslik As String,  _
                    ByVal S4Baslik As String,  _
                    ByVal S5Baslik As String,  _
                    ByVal S6Baslik As String,  _
                    ByVal S7Baslik As String,  _
                    ByVal S8Baslik As String,  _
                    ByVal S9Baslik As String,  _
                    ByVal S10Baslik As String,  _
                    ByVal S11Baslik As String,  _
                    ByVal S1Veri As String,  _
                    ByVal S2Veri As String,  _
                    ByVal S3Veri As String,  _
                    ByVal S4Veri As String,  _
                    ByVal S5Veri As String,  _
                    ByVal S6Veri As String,  _
                    ByVal S7Veri As String,  _
                    ByVal S8Veri As String,  _
                    ByVal S9Veri As String,  _
                    ByVal S10Veri As String,  _
                    ByVal S11Veri As String,  _
                    ByVal S1Uzunluk As Integer,  _
                    ByVal S2Uzunluk As Integer,  _
                    ByVal S3Uzunluk As Integer,  _
                    ByVal S4Uzunluk As Integer,  _
                    ByVal S5Uzunluk As Integer,  _
                    ByVal S6Uzunluk As Integer,  _
                    ByVal S7Uzunluk As Integer,  _
                    ByVal S8Uzunluk As Integer,  _
                    ByVal S9Uzunluk As Integer,  _
                    ByVal S10Uzunluk As Integer,  _
                    ByVal S11Uzunluk As Integer,  _
                    ByVal KalemSayisi As Integer) As TBLYAZICIDETAYTASARIMRow
            Dim rowTBLYAZICIDETAYTASARIMRow As TBLYAZICIDETAYTASARIMRow = CType(Me.NewRow,TBLYAZICIDETAYTASARIMRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TasarimNo, S1Bosluk, S2Bosluk, S3Bosluk, S4Bosluk, S5Bosluk, S6Bosluk, S7Bosluk, S8Bosluk, S9Bosluk, S10Bosluk, S11Bosluk, S1Baslik, S2Baslik, S3Baslik, S4Baslik, S5Baslik, S6Baslik, S7Baslik, S8Baslik, S9Baslik, S10Baslik, S11Baslik, S1Veri, S2Veri, S3Veri, S4Veri, S5Veri, S6Veri, S7Veri, S8Veri, S9Veri, S10Veri, S11Veri, S1Uzunluk, S2Uzunluk, S3Uzunluk, S4Uzunluk, S5Uzunluk, S6Uzunluk, S7Uzunluk, S8Uzunluk, S9Uzunluk, S10Uzunluk, S11Uzunluk, KalemSayisi}
            rowTBLYAZICIDETAYTASARIMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLYAZICIDETAYTASARIMRow)
            Return rowTBLYAZICIDETAYTASARIMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLYAZICIDETAYTASARIMRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLYAZICIDETAYTASARIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLYAZICIDETAYTASARIMDataTable = CType(MyBase.Clone,TBLYAZICIDETAYTASARIMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLYAZICIDETAYTASARIMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnTasarimNo = MyBase.Columns("TasarimNo")
            Me.columnS1Bosluk = MyBase.Columns("S1Bosluk")
            Me.columnS2Bosluk = MyBase.Columns("S2Bosluk")
            Me.columnS3Bosluk = MyBase.Columns("S3Bosluk")
            Me.columnS4Bosluk = MyBase.Columns("S4Bosluk")
            Me.columnS5Bosluk = MyBase.Columns("S5Bosluk")
            Me.columnS6Bosluk = MyBase.Columns("S6Bosluk")
            Me.columnS7Bosluk = MyBase.Columns("S7Bosluk")
            Me.columnS8Bosluk = MyBase.Columns("S8Bosluk")
            Me.columnS9Bosluk = MyBase.Columns("S9Bosluk")
            Me.columnS10Bosluk = MyBase.Columns("S10Bosluk")
            Me.columnS11Bosluk = MyBase.Columns("S11Bosluk")
            Me.columnS1Baslik = MyBase.Columns("S1Baslik")
            Me.columnS2Baslik = MyBase.Columns("S2Baslik")
            Me.columnS3Baslik = MyBase.Columns("S3Baslik")
            Me.columnS4Baslik = MyBase.Columns("S4Baslik")
            Me.columnS5Baslik = MyBase.Columns("S5Baslik")
            Me.columnS6Baslik = MyBase.Columns("S6Baslik")
            Me.columnS7Baslik = MyBase.Columns("S7Baslik")
            Me.columnS8Baslik = MyBase.Columns("S8Baslik")
            Me.columnS9Baslik = MyBase.Columns("S9Baslik")
            Me.columnS10Baslik = MyBase.Columns("S10Baslik")
            Me.columnS11Baslik = MyBase.Columns("S11Baslik")
            Me.columnS1Veri = MyBase.Columns("S1Veri")
            Me.columnS2Veri = MyBase.Columns("S2Veri")
            Me.columnS3Veri = MyBase.Columns("S3Veri")
            Me.columnS4Veri = MyBase.Columns("S4Veri")
            Me.columnS5Veri = MyBase.Columns("S5Veri")
            Me.columnS6Veri = MyBase.Columns("S6Veri")
            Me.columnS7Veri = MyBase.Columns("S7Veri")
            Me.columnS8Veri = MyBase.Columns("S8Veri")
            Me.columnS9Veri = MyBase.Columns("S9Veri")
            Me.columnS10Veri = MyBase.Columns("S10Veri")
            Me.columnS11Veri = MyBase.Columns("S11Veri")
            Me.columnS1Uzunluk = MyBase.Columns("S1Uzunluk")
            Me.columnS2Uzunluk = MyBase.Columns("S2Uzunluk")
            Me.columnS3Uzunluk = MyBase.Columns("S3Uzunluk")
            Me.columnS4Uzunluk = MyBase.Columns("S4Uzunluk")
            Me.columnS5Uzunluk = MyBase.Columns("S5Uzunluk")
            Me.columnS6Uzunluk = MyBase.Columns("S6Uzunluk")
            Me.columnS7Uzunluk = MyBase.Columns("S7Uzunluk")
            Me.columnS8Uzunluk = MyBase.Columns("S8Uzunluk")
            Me.columnS9Uzunluk = MyBase.Columns("S9Uzunluk")
            Me.columnS10Uzunluk = MyBase.Columns("S10Uzunluk")
            Me.columnS11Uzunluk = MyBase.Columns("S11Uzunluk")
            Me.columnKalemSayisi = MyBase.Columns("KalemSayisi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnTasarimNo = New Global.System.Data.DataColumn("TasarimNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasarimNo)
            Me.columnS1Bosluk = New Global.System.Data.DataColumn("S1Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1Bosluk)
            Me.columnS2Bosluk = New Global.System.Data.DataColumn("S2Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2Bosluk)
            Me.columnS3Bosluk = New Global.System.Data.DataColumn("S3Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3Bosluk)
            Me.columnS4Bosluk = New Global.System.Data.DataColumn("S4Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS4Bosluk)
            Me.columnS5Bosluk = New Global.System.Data.DataColumn("S5Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS5Bosluk)
            Me.columnS6Bosluk = New Global.System.Data.DataColumn("S6Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS6Bosluk)
            Me.columnS7Bosluk = New Global.System.Data.DataColumn("S7Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS7Bosluk)
            Me.columnS8Bosluk = New Global.System.Data.DataColumn("S8Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS8Bosluk)
            Me.columnS9Bosluk = New Global.System.Data.DataColumn("S9Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS9Bosluk)
            Me.columnS10Bosluk = New Global.System.Data.DataColumn("S10Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS10Bosluk)
            Me.columnS11Bosluk = New Global.System.Data.DataColumn("S11Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS11Bosluk)
            Me.columnS1Baslik = New Global.System.Data.DataColumn("S1Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1Baslik)
            Me.columnS2Baslik = New Global.System.Data.DataColumn("S2Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2Baslik)
            Me.columnS3Baslik = New Global.System.Data.DataColumn("S3Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3Baslik)
            Me.columnS4Baslik = New Global.System.Data.DataColumn("S4Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS4Baslik)
            Me.columnS5Baslik = New Global.System.Data.DataColumn("S5Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS5Baslik)
            Me.columnS6Baslik = New Global.System.Data.DataColumn("S6Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS6Baslik)
            Me.columnS7Baslik = New Global.System.Data.DataColumn("S7Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS7Baslik)
            Me.columnS8Baslik = New Global.System.Data.DataColumn("S8Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS8Baslik)
            Me.columnS9Baslik = New Global.System.Data.DataColumn("S9Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS9Baslik)
            Me.columnS10Baslik = New Global.System.Data.DataColumn("S10Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS10Baslik)
            Me.columnS11Baslik = New Global.System.Data.DataColumn("S11Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS11Baslik)
            Me.columnS1Veri = New Global.System.Data.DataColumn("S1Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1Veri)
            Me.columnS2Veri = New Global.System.Data.DataColumn("S2Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2Veri)
            Me.columnS3Veri = New Global.System.Data.DataColumn("S3Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3Veri)
            Me.columnS4Veri = New Global.System.Data.DataColumn("S4Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS4Veri)
            Me.columnS5Veri = New Global.System.Data.DataColumn("S5Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS5Veri)
            Me.columnS6Veri = New Global.System.Data.DataColumn("S6Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS6Veri)
            Me.columnS7Veri = New Global.System.Data.DataColumn("S7Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS7Veri)
            Me.columnS8Veri = New Global.System.Data.DataColumn("S8Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS8Veri)
            Me.columnS9Veri = New Global.System.Data.DataColumn("S9Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS9Veri)
            Me.columnS10Veri = New Global.System.Data.DataColumn("S10Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS10Veri)
            Me.columnS11Veri = New Global.System.Data.DataColumn("S11Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS11Veri)
            Me.columnS1Uzunluk = New Global.System.Data.DataColumn("S1Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1Uzunluk)
            Me.columnS2Uzunluk = New Global.System.Data.DataColumn("S2Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2Uzunluk)
            Me.columnS3Uzunluk = New Global.System.Data.DataColumn("S3Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3Uzunluk)
            Me.columnS4Uzunluk = New Global.System.Data.DataColumn("S4Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS4Uzunluk)
            Me.columnS5Uzunluk = New Global.System.Data.DataColumn("S5Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS5Uzunluk)
            Me.columnS6Uzunluk = New Global.System.Data.DataColumn("S6Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS6Uzunluk)
            Me.columnS7Uzunluk = New Global.System.Data.DataColumn("S7Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS7Uzunluk)
            Me.columnS8Uzunluk = New Global.System.Data.DataColumn("S8Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS8Uzunluk)
            Me.columnS9Uzunluk = New Global.System.Data.DataColumn("S9Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS9Uzunluk)
            Me.columnS10Uzunluk = New Global.System.Data.DataColumn("S10Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS10Uzunluk)
            Me.columnS11Uzunluk = New Global.System.Data.DataColumn("S11Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS11Uzunluk)
            Me.columnKalemSayisi = New Global.System.Data.DataColumn("KalemSayisi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKalemSayisi)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnS1Baslik.MaxLength = 15
            Me.columnS2Baslik.MaxLength = 15
            Me.columnS3Baslik.MaxLength = 15
            Me.columnS4Baslik.MaxLength = 15
            Me.columnS5Baslik.MaxLength = 15
            Me.columnS6Baslik.MaxLength = 15
            Me.columnS7Baslik.MaxLength = 15
            Me.columnS8Baslik.MaxLength = 15
            Me.columnS9Baslik.MaxLength = 15
            Me.columnS10Baslik.MaxLength = 15
            Me.columnS11Baslik.MaxLength = 15
            Me.columnS1Veri.MaxLength = 18
            Me.columnS2Veri.MaxLength = 18
            Me.columnS3Veri.MaxLength = 18
            Me.columnS4Veri.MaxLength = 18
            Me.columnS5Veri.MaxLength = 18
            Me.columnS6Veri.MaxLength = 18
            Me.columnS7Veri.MaxLength = 18
            Me.columnS8Veri.MaxLength = 18
            Me.columnS9Veri.MaxLength = 18
            Me.columnS10Veri.MaxLength = 18
            Me.columnS11Veri.MaxLength = 18
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTBLYAZICIDETAYTASARIMRow() As TBLYAZICIDETAYTASARIMRow
            Return CType(Me.NewRow,TBLYAZICIDETAYTASARIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLYAZICIDETAYTASARIMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLYAZICIDETAYTASARIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLYAZICIDETAYTASARIMRowChanged(Me, New TBLYAZICIDETAYTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIDETAYTASARIMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLYAZICIDETAYTASARIMRowChanging(Me, New TBLYAZICIDETAYTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIDETAYTASARIMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLYAZICIDETAYTASARIMRowDeleted(Me, New TBLYAZICIDETAYTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIDETAYTASARIMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLYAZICIDETAYTASARIMRowDeleting(Me, New TBLYAZICIDETAYTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIDETAYTASARIMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBLYAZICIDETAYTASARIMRow(ByVal row As TBLYAZICIDETAYTASARIMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PocketDataSet = New PocketDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TBLYAZICIDETAYTASARIMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
