Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLCARIBARKODLARIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLCARIBARKODLARI As TBLCARIBARKODLARIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLCARIBARKODLARI = CType(Me.Table,TBLCARIBARKODLARIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTBLCARIBARKODLARI.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLCARIBARKODLARI.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIBARKODLARI.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLCARIBARKODLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIBARKODLARI.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Barkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIBARKODLARI.BarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barkodu' in table 'TBLCARIBARKODLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIBARKODLARI.BarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIBARKODLARI.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'TBLCARIBARKODLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIBARKODLARI.AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontrolTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIBARKODLARI.KontrolTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontrolTarihi' in table 'TBLCARIBARKODLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIBARKODLARI.KontrolTarihiColumn) = value
            End Set
        End Property
    End Class
    
End Class
