Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKHARRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLSTOKHAR = CType(Me.Table,TBLSTOKHARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FisNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.FisNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FisNo' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.FisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HareketTuru() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.HareketTuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HareketTuru' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.HareketTuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.CariNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariNo' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.CariNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ToplamOkutma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.ToplamOkutmaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToplamOkutma' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.ToplamOkutmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IskliTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IskliTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IskliTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IskliTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IskliFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IskliFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IskliFiyat' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IskliFiyatColumn) = value
            End Set
        End Property
    End Class
    
End Class
