Partial Public Class EntDepoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLFISLERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FisNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLFISLER.FisNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FisNo' in table 'TBLFISLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLFISLER.FisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tarih() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLFISLER.TarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarih' in table 'TBLFISLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLFISLER.TarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Turu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLFISLER.TuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turu' in table 'TBLFISLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLFISLER.TuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLFISLER.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLFISLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLFISLER.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLFISLER.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLFISLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLFISLER.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepoAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLFISLER.DepoAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepoAdi' in table 'TBLFISLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLFISLER.DepoAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFisNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLFISLER.FisNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFisNoNull()
            Me(Me.tableTBLFISLER.FisNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLFISLER.TarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarihNull()
            Me(Me.tableTBLFISLER.TarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLFISLER.TuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuruNull()
            Me(Me.tableTBLFISLER.TuruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLFISLER.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLFISLER.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLFISLER.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLFISLER.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepoAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLFISLER.DepoAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepoAdiNull()
            Me(Me.tableTBLFISLER.DepoAdiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TBLHAREKETLERRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLHAREKETLER As TBLHAREKETLERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLHAREKETLER = CType(Me.Table,TBLHAREKETLERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLHAREKETLER.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLHAREKETLER.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FisNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLHAREKETLER.FisNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FisNo' in table 'TBLHAREKETLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLHAREKETLER.FisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLHAREKETLER.StokKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKodu' in table 'TBLHAREKETLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLHAREKETLER.StokKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLHAREKETLER.StokAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAdi' in table 'TBLHAREKETLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLHAREKETLER.StokAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Miktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLHAREKETLER.MiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Miktar' in table 'TBLHAREKETLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLHAREKETLER.MiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLHAREKETLER.BirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birim' in table 'TBLHAREKETLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLHAREKETLER.BirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Turu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLHAREKETLER.TuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turu' in table 'TBLHAREKETLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLHAREKETLER.TuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Depo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLHAREKETLER.DepoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Depo' in table 'TBLHAREKETLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLHAREKETLER.DepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFisNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLHAREKETLER.FisNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFisNoNull()
            Me(Me.tableTBLHAREKETLER.FisNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLHAREKETLER.StokKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokKoduNull()
            Me(Me.tableTBLHAREKETLER.StokKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLHAREKETLER.StokAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokAdiNull()
            Me(Me.tableTBLHAREKETLER.StokAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLHAREKETLER.MiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMiktarNull()
            Me(Me.tableTBLHAREKETLER.MiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLHAREKETLER.BirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirimNull()
            Me(Me.tableTBLHAREKETLER.BirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLHAREKETLER.TuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuruNull()
            Me(Me.tableTBLHAREKETLER.TuruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepoNull() As Boolean
            Return Me.IsNull(Me.tableTBLHAREKETLER.DepoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepoNull()
            Me(Me.tableTBLHAREKETLER.DepoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TBLSTOKKARTLARIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLSTOKKARTLARI As TBLSTOKKARTLARIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLSTOKKARTLARI = CType(Me.Table,TBLSTOKKARTLARIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLSTOKKARTLARI.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
    End Class
    
End Class
