Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIUSTTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIUSTTASARIMRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnTasarimNo As Global.System.Data.DataColumn
        
        Private columnSayfaUstBosluk As Global.System.Data.DataColumn
        
        Private columnB1Bosluk As Global.System.Data.DataColumn
        
        Private columnB2Bosluk As Global.System.Data.DataColumn
        
        Private columnB3Bosluk As Global.System.Data.DataColumn
        
        Private columnB4Bosluk As Global.System.Data.DataColumn
        
        Private columnB5Bosluk As Global.System.Data.DataColumn
        
        Private columnB6Bosluk As Global.System.Data.DataColumn
        
        Private columnB7Bosluk As Global.System.Data.DataColumn
        
        Private columnB8Bosluk As Global.System.Data.DataColumn
        
        Private columnB9Bosluk As Global.System.Data.DataColumn
        
        Private columnB10Bosluk As Global.System.Data.DataColumn
        
        Private columnB11Bosluk As Global.System.Data.DataColumn
        
        Private columnB12Bosluk As Global.System.Data.DataColumn
        
        Private columnB13Bosluk As Global.System.Data.DataColumn
        
        Private columnB14Bosluk As Global.System.Data.DataColumn
        
        Private columnB15Bosluk As Global.System.Data.DataColumn
        
        Private columnB1Baslik As Global.System.Data.DataColumn
        
        Private columnB2Baslik As Global.System.Data.DataColumn
        
        Private columnB3Baslik As Global.System.Data.DataColumn
        
        Private columnB4Baslik As Global.System.Data.DataColumn
        
        Private columnB5Baslik As Global.System.Data.DataColumn
        
        Private columnB6Baslik As Global.System.Data.DataColumn
        
        Private columnB7Baslik As Global.System.Data.DataColumn
        
        Private columnB8Baslik As Global.System.Data.DataColumn
        
        Private columnB9Baslik As Global.System.Data.DataColumn
        
        Private columnB10Baslik As Global.System.Data.DataColumn
        
        Private columnB11Baslik As Global.System.Data.DataColumn
        
        Private columnB12Baslik As Global.System.Data.DataColumn
        
        Private columnB13Baslik As Global.System.Data.DataColumn
        
        Private columnB14Baslik As Global.System.Data.DataColumn
        
        Private columnB15Baslik As Global.System.Data.DataColumn
        
        Private columnB1BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB2BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB3BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB4BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB5BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB6BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB7BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB8BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB9BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB10BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB11BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB12BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB13BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB14BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB15BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB1Veri As Global.System.Data.DataColumn
        
        Private columnB2Veri As Global.System.Data.DataColumn
        
        Private columnB3Veri As Global.System.Data.DataColumn
        
        Private columnB4Veri As Global.System.Data.DataColumn
        
        Private columnB5Veri As Global.System.Data.DataColumn
        
        Private columnB6Veri As Global.System.Data.DataColumn
        
        Private columnB7Veri As Global.System.Data.DataColumn
        
        Private columnB8Veri As Global.System.Data.DataColumn
        
        Private columnB9Veri As Global.System.Data.DataColumn
        
        Private columnB10Veri As Global.System.Data.DataColumn
        
        Private columnB11Veri As Global.System.Data.DataColumn
        
        Private columnB12Veri As Global.System.Data.DataColumn
        
        Private columnB13Veri As Global.System.Data.DataColumn
        
        Private columnB14Veri As Global.System.Data.DataColumn
        
        Private columnB15Veri As Global.System.Data.DataColumn
        
        Private columnB1VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB2VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB3VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB4VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB5VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB6VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB7VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB8VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB9VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB10VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB11VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB12VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB13VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB14VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB15VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnBlokArasi As Global.System.Data.DataColumn
        
        Private columnB16Bosluk As Global.System.Data.DataColumn
        
        Private columnB17Bosluk As Global.System.Data.DataColumn
        
        Private columnB18Bosluk As Global.System.Data.DataColumn
        
        Private columnB19Bosluk As Global.System.Data.DataColumn
        
        Private columnB20Bosluk As Global.System.Data.DataColumn
        
        Private columnB21Bosluk As Global.System.Data.DataColumn
        
        Private columnB22Bosluk As Global.System.Data.DataColumn
        
        Private columnB23Bosluk As Global.System.Data.DataColumn
        
        Private columnB24Bosluk As Global.System.Data.DataColumn
        
        Private columnB25Bosluk As Global.System.Data.DataColumn
        
        Private columnB26Bosluk As Global.System.Data.DataColumn
        
        Private columnB27Bosluk As Global.System.Data.DataColumn
        
        Private columnB28Bosluk As Global.System.Data.DataColumn
        
        Private columnB29Bosluk As Global.System.Data.DataColumn
        
        Private columnB30Bosluk As Global.System.Data.DataColumn
        
        Private columnB16Baslik As Global.System.Data.DataColumn
        
        Private columnB17Baslik As Global.System.Data.DataColumn
        
        Private columnB18Baslik As Global.System.Data.DataColumn
        
        Private columnB19Baslik As Global.System.Data.DataColumn
        
        Private columnB20Baslik As Global.System.Data.DataColumn
        
        Private columnB21Baslik As Global.System.Data.DataColumn
        
        Private columnB22Baslik As Global.System.Data.DataColumn
        
        Private columnB23Baslik As Global.System.Data.DataColumn
        
        Private columnB24Baslik As Global.System.Data.DataColumn
        
        Private columnB25Baslik As Global.System.Data.DataColumn
        
        Private columnB26Baslik As Global.System.Data.DataColumn
        
        Private columnB27Baslik As Global.System.Data.DataColumn
        
        Private columnB28Baslik As Global.System.Data.DataColumn
        
        Private columnB29Baslik As Global.System.Data.DataColumn
        
        Private columnB30Baslik As Global.System.Data.DataColumn
        
        Private columnB16BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB17BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB18BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB19BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB20BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB21BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB22BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB23BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB24BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB25BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB26BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB27BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB28BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB29BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB30BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB16Veri As Global.System.Data.DataColumn
        
        Private columnB17Veri As Global.System.Data.DataColumn
        
        Private columnB18Veri As Global.System.Data.DataColumn
        
        Private columnB19Veri As Global.System.Data.DataColumn
        
        Private columnB20Veri As Global.System.Data.DataColumn
        
        Private columnB21Veri As Global.System.Data.DataColumn
        
        Private columnB22Veri As Global.System.Data.DataColumn
        
        Private columnB23Veri As Global.System.Data.DataColumn
        
        Private columnB24Veri As Global.System.Data.DataColumn
        
        Private columnB25Veri As Global.System.Data.DataColumn
        
        Private columnB26Veri As Global.System.Data.DataColumn
        
        Private columnB27Veri As Global.System.Data.DataColumn
        
        Private columnB28Veri As Global.System.Data.DataColumn
        
        Private columnB29Veri As Global.System.Data.DataColumn
        
        Private columnB30Veri As Global.System.Data.DataColumn
        
        Private columnB16VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB17VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB18VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB19VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB20VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB21VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB22VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB23VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB24VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB25VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB26VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB27VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB28VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB29VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB30VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnUstBlokArasi As Global.System.Data.DataColumn
        
        Private columnUstBlokSayisi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLYAZICIUSTTASARIM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TasarimNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasarimNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SayfaUstBoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSayfaUstBosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B1BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB1Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B2BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB2Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B3BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B4BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB4Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B5BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB5Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B6BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB6Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B7BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB7Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B8BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB8Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B9BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB9Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B10BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB10Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B11BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB11Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B12BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB12Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B13BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB13Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B14BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB14Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B15BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB15Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B1BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB1Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B2BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB2Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B3BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B4BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB4Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B5BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB5Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B6BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB6Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B7BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB7Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B8BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB8Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B9BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB9Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B10BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB10Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B11BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB11Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B12BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB12Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B13BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB13Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B14BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB14Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B15BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB15Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B1BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB1BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B2BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB2BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B3BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B4BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB4BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B5BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB5BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B6BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB6BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B7BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB7BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B8BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB8BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B9BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB9BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B10BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB10BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B11BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB11BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B12BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB12BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B13BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB13BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B14BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB14BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B15BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB15BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B1VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB1Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B2VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB2Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B3VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B4VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB4Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B5VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB5Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B6VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB6Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B7VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB7Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B8VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB8Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B9VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB9Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B10VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB10Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B11VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB11Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B12VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB12Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B13VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB13Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B14VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB14Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B15VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB15Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B1VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB1VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B2VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB2VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B3VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B4VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB4VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B5VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB5VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B6VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB6VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B7VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB7VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B8VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB8VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B9VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB9VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B10VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB10VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B11VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB11VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B12VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB12VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B13VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB13VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B14VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB14VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B15VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB15VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BlokArasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlokArasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B16BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB16Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B17BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB17Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B18BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB18Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B19BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB19Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B20BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB20Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B21BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB21Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B22BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB22Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B23BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB23Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B24BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB24Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B25BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB25Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B26BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB26Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B27BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB27Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B28BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB28Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B29BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB29Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B30BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB30Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B16BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB16Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B17BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB17Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B18BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB18Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B19BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB19Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B20BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB20Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B21BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB21Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B22BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB22Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B23BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB23Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B24BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB24Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B25BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB25Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B26BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB26Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B27BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB27Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B28BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB28Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B29BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB29Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B30BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB30Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B16BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB16BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B17BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB17BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B18BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB18BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B19BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB19BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B20BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB20BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B21BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB21BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B22BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB22BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B23BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB23BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B24BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB24BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B25BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB25BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B26BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB26BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B27BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB27BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B28BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB28BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B29BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB29BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B30BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB30BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B16VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB16Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B17VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB17Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B18VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB18Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B19VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB19Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B20VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB20Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B21VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB21Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B22VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB22Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B23VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB23Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B24VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB24Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B25VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB25Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B26VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB26Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B27VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB27Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B28VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB28Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B29VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB29Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B30VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB30Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B16VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB16VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B17VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB17VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B18VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB18VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B19VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB19VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B20VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB20VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B21VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB21VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B22VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB22VeriUzunluk
            End Get
        End Property
    End Class
    
    Partial Public Class TBLYAZICIUSTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B27VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B27VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B27VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B27VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B28VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B28VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B28VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B28VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B29VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B29VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B29VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B29VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B30VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B30VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B30VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B30VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UstBlokArasi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.UstBlokArasiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UstBlokArasi' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.UstBlokArasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UstBlokSayisi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.UstBlokSayisiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UstBlokSayisi' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.UstBlokSayisiColumn) = value
            End Set
        End Property
    End Class
    
End Class
