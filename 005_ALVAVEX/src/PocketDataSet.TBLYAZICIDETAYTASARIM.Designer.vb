Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIDETAYTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIDETAYTASARIMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLYAZICIDETAYTASARIM"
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
        Public ReadOnly Property S1BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S2BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S3BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S4BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS4Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S5BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS5Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S6BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS6Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S7BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS7Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S8BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS8Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S9BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS9Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S10BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS10Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S11BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS11Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S1BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S2BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S3BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S4BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS4Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S5BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS5Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S6BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS6Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S7BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS7Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S8BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS8Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S9BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS9Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S10BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS10Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S11BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS11Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S1VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S2VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S3VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S4VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS4Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S5VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS5Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S6VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS6Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S7VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS7Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S8VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS8Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S9VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS9Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S10VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS10Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S11VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS11Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S1UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S2UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S3UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S4UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS4Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S5UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS5Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S6UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS6Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S7UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS7Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S8UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS8Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S9UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS9Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S10UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS10Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S11UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS11Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KalemSayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKalemSayisi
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLYAZICIDETAYTASARIMRow
            Get
                Return CType(Me.Rows(index),TBLYAZICIDETAYTASARIMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBLYAZICIDETAYTASARIMRow(ByVal row As TBLYAZICIDETAYTASARIMRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class TBLYAZICIDETAYTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLYAZICIDETAYTASARIM = CType(Me.Table,TBLYAZICIDETAYTASARIMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TasarimNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.TasarimNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TasarimNo' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.TasarimNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S1BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S1Bosluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S1BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S2UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S2Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S2UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S3Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S3UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S3Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S3UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S4Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S4UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S4Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S4UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S5Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S5UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S5Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S5UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S6Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S6UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S6Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S6UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S7Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S7UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S7Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S7UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S8Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S8UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S8Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S8UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S9Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S9UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S9Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S9UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S10Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S10UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S10Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S10UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S11Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S11UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S11Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S11UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KalemSayisi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.KalemSayisiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KalemSayisi' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.KalemSayisiColumn) = value
            End Set
        End Property
    End Class
    
End Class
