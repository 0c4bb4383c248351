Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKHARDETBAGRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocketIslemNoNull()
            Me(Me.tableTBLSTOKHARDETBAG.PocketIslemNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLSTOKKARTLARIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLSTOKKARTLARI As TBLSTOKKARTLARIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLSTOKKARTLARI = CType(Me.Table,TBLSTOKKARTLARIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLSTOKKARTLARI.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.StokNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokNo' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.StokNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.StokKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKodu' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.StokKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.StokAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAdi' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.StokAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrupAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.GrupAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrupAdi' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.GrupAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UreticiFirma() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.UreticiFirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UreticiFirma' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.UreticiFirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Barkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.BarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barkodu' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.BarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OzelKod1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.OzelKod1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OzelKod1' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.OzelKod1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OzelKod2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.OzelKod2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OzelKod2' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.OzelKod2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlisKdv() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AlisKdvColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisKdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AlisKdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SatisKdv() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.SatisKdvColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisKdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.SatisKdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlisIndirim1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AlisIndirim1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisIndirim1' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AlisIndirim1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlisIndirim2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AlisIndirim2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisIndirim2' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AlisIndirim2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlisIndirim3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AlisIndirim3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisIndirim3' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AlisIndirim3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlisIndirim4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AlisIndirim4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisIndirim4' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AlisIndirim4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SatisIndirim1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.SatisIndirim1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisIndirim1' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.SatisIndirim1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SatisIndirim2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.SatisIndirim2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisIndirim2' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.SatisIndirim2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SatisIndirim3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.SatisIndirim3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisIndirim3' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.SatisIndirim3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SatisIndirim4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.SatisIndirim4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisIndirim4' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.SatisIndirim4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnaBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AnaBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnaBirim' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AnaBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IkinciBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.IkinciBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IkinciBirim' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.IkinciBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IkinciBirimMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.IkinciBirimMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IkinciBirimMiktari' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.IkinciBirimMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UcuncuBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UcuncuBirim' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UcuncuBirimMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UcuncuBirimMiktari' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DorduncuBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DorduncuBirim' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DorduncuBirimMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DorduncuBirimMiktari' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F1Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F1FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F1FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F2Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F2FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F2FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F3Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F3FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F3Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F3FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F4FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F4FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F5Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F5FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F5Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F5FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F6Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F6FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F6Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F6FiyatColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
