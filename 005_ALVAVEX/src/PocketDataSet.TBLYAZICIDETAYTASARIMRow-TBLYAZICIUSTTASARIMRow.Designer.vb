Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIDETAYTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS5VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S5VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS6VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S6VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS6VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S6VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS7VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S7VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS7VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S7VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS8VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S8VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS8VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S8VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS9VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S9VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS9VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S9VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS10VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S10VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS10VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S10VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS11VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S11VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS11VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S11VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS1UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S1UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS1UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S1UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS2UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S2UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS2UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S2UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS3UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S3UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS3UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S3UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS4UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S4UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS4UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S4UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS5UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S5UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS5UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S5UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS6UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S6UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS6UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S6UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS7UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S7UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS7UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S7UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS8UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S8UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS8UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S8UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS9UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S9UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS9UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S9UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS10UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S10UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS10UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S10UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS11UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S11UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS11UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S11UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKalemSayisiNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.KalemSayisiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKalemSayisiNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.KalemSayisiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLYAZICIUSTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLYAZICIUSTTASARIM As TBLYAZICIUSTTASARIMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLYAZICIUSTTASARIM = CType(Me.Table,TBLYAZICIUSTTASARIMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TasarimNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.TasarimNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TasarimNo' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.TasarimNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SayfaUstBosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.SayfaUstBoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SayfaUstBosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.SayfaUstBoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B1Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B1BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B1Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B1BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B2Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B2BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B2Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B2BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B3Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B3BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B3Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B3BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B4Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B4BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B4Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B4BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B5Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B5BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B5Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B5BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B6Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B6BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B6Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B6BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B7Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B7BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B7Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B7BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B8Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B8BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B8Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B8BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B9Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B9BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B9Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B9BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B10Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B10BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B10Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B10BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B11Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B11BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B11Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B11BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B12Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B12BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B12Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B12BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B13Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B13BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B13Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B13BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B14Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B14BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B14Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B14BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B15Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B15BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B15Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B15BoslukColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
