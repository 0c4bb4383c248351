Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLCARIKARTLARRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaturaKes() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.FaturaKesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaKes' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.FaturaKesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilitli() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.KilitliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kilitli' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.KilitliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RutIci() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.RutIciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutIci' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.RutIciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RutSira() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.RutSiraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutSira' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.RutSiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Borc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.BorcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Borc' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.BorcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alacak() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.AlacakColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alacak' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.AlacakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bakiye() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.BakiyeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bakiye' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.BakiyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaksitBakiye() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.TaksitBakiyeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaksitBakiye' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.TaksitBakiyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PckCari() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.PckCariColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PckCari' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.PckCariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdresNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.AdresNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdresNo' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.AdresNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OZELKOD4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.OZELKOD4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OZELKOD4' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.OZELKOD4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OZELKOD3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.OZELKOD3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OZELKOD3' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.OZELKOD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OZELKOD2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.OZELKOD2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OZELKOD2' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.OZELKOD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OZELKOD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.OZELKOD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OZELKOD1' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.OZELKOD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SektorGrubu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.SektorGrubuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SektorGrubu' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.SektorGrubuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DemirbasVar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.DemirbasVarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DemirbasVar' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.DemirbasVarColumn) = value
            End Set
        End Property
    End Class
    
End Class
