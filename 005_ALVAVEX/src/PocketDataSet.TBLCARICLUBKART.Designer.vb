Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLCARICLUBKARTRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLCARICLUBKART As TBLCARICLUBKARTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLCARICLUBKART = CType(Me.Table,TBLCARICLUBKARTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLCARICLUBKART.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariKartNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.CariKartNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKartNo' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.CariKartNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enlem() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.EnlemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enlem' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.EnlemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Boylam() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.BoylamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Boylam' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.BoylamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EDerece() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.EDereceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDerece' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.EDereceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EDakika() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.EDakikaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDakika' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.EDakikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ESaniye() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.ESaniyeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ESaniye' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.ESaniyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ESalise() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.ESaliseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ESalise' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.ESaliseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BDerece() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.BDereceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDerece' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.BDereceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BDakika() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.BDakikaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDakika' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.BDakikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSaniye() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.BSaniyeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSaniye' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.BSaniyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSalise() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.BSaliseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSalise' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.BSaliseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdresNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.AdresNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdresNo' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.AdresNoColumn) = value
            End Set
        End Property
    End Class
    
End Class
