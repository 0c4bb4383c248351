Option Strict Off
Option Explicit On

Partial Public Class EntDepoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKKARTLARIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnaBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AnaBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnaBirimBarkodu' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AnaBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IkinciBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.IkinciBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IkinciBirimBarkodu' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.IkinciBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IkinciBirimMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.IkinciBirimMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IkinciBirimMiktari' in table 'TBLSTOKKARTLARI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.IkinciBirimMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UcuncuBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UcuncuBirimBarkodu' in table 'TBLSTOKKARTLARI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UcuncuBirimMiktari() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimMiktariColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UcuncuBirimMiktari' in table 'TBLSTOKKARTLARI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DorduncuBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DorduncuBirimBarkodu' in table 'TBLSTOKKARTLARI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DorduncuBirimMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DorduncuBirimMiktari' in table 'TBLSTOKKARTLARI' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BesinciBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.BesinciBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BesinciBirim' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.BesinciBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BesinciBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.BesinciBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BesinciBirimBarkodu' in table 'TBLSTOKKARTLARI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.BesinciBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BesinciBirimMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.BesinciBirimMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BesinciBirimMiktari' in table 'TBLSTOKKARTLARI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.BesinciBirimMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltinciBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AltinciBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltinciBirim' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AltinciBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltinciBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AltinciBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltinciBirimBarkodu' in table 'TBLSTOKKARTLARI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AltinciBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltinciBirimMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AltinciBirimMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltinciBirimMiktari' in table 'TBLSTOKKARTLARI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AltinciBirimMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YuklenenMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.YuklenenMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YuklenenMiktar' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.YuklenenMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.StokNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokNoNull()
            Me(Me.tableTBLSTOKKARTLARI.StokNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.StokKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokKoduNull()
            Me(Me.tableTBLSTOKKARTLARI.StokKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.StokAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokAdiNull()
            Me(Me.tableTBLSTOKKARTLARI.StokAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrupAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.GrupAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrupAdiNull()
            Me(Me.tableTBLSTOKKARTLARI.GrupAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUreticiFirmaNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.UreticiFirmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUreticiFirmaNull()
            Me(Me.tableTBLSTOKKARTLARI.UreticiFirmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOzelKod1Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.OzelKod1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOzelKod1Null()
            Me(Me.tableTBLSTOKKARTLARI.OzelKod1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOzelKod2Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.OzelKod2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOzelKod2Null()
            Me(Me.tableTBLSTOKKARTLARI.OzelKod2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisKdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AlisKdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisKdvNull()
            Me(Me.tableTBLSTOKKARTLARI.AlisKdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatisKdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.SatisKdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatisKdvNull()
            Me(Me.tableTBLSTOKKARTLARI.SatisKdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisIndirim1Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AlisIndirim1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisIndirim1Null()
            Me(Me.tableTBLSTOKKARTLARI.AlisIndirim1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisIndirim2Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AlisIndirim2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisIndirim2Null()
            Me(Me.tableTBLSTOKKARTLARI.AlisIndirim2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisIndirim3Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AlisIndirim3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisIndirim3Null()
            Me(Me.tableTBLSTOKKARTLARI.AlisIndirim3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisIndirim4Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AlisIndirim4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisIndirim4Null()
            Me(Me.tableTBLSTOKKARTLARI.AlisIndirim4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatisIndirim1Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.SatisIndirim1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatisIndirim1Null()
            Me(Me.tableTBLSTOKKARTLARI.SatisIndirim1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatisIndirim2Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.SatisIndirim2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatisIndirim2Null()
            Me(Me.tableTBLSTOKKARTLARI.SatisIndirim2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatisIndirim3Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.SatisIndirim3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatisIndirim3Null()
            Me(Me.tableTBLSTOKKARTLARI.SatisIndirim3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatisIndirim4Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.SatisIndirim4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatisIndirim4Null()
            Me(Me.tableTBLSTOKKARTLARI.SatisIndirim4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklamaNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AciklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklamaNull()
            Me(Me.tableTBLSTOKKARTLARI.AciklamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnaBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AnaBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnaBirimNull()
            Me(Me.tableTBLSTOKKARTLARI.AnaBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnaBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AnaBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnaBirimBarkoduNull()
            Me(Me.tableTBLSTOKKARTLARI.AnaBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIkinciBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.IkinciBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIkinciBirimNull()
            Me(Me.tableTBLSTOKKARTLARI.IkinciBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIkinciBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.IkinciBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIkinciBirimBarkoduNull()
            Me(Me.tableTBLSTOKKARTLARI.IkinciBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIkinciBirimMiktariNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.IkinciBirimMiktariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIkinciBirimMiktariNull()
            Me(Me.tableTBLSTOKKARTLARI.IkinciBirimMiktariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcuncuBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.UcuncuBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcuncuBirimNull()
            Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcuncuBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.UcuncuBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcuncuBirimBarkoduNull()
            Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcuncuBirimMiktariNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.UcuncuBirimMiktariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcuncuBirimMiktariNull()
            Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimMiktariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDorduncuBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.DorduncuBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDorduncuBirimNull()
            Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDorduncuBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.DorduncuBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDorduncuBirimBarkoduNull()
            Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDorduncuBirimMiktariNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.DorduncuBirimMiktariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDorduncuBirimMiktariNull()
            Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimMiktariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBesinciBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.BesinciBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBesinciBirimNull()
            Me(Me.tableTBLSTOKKARTLARI.BesinciBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBesinciBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.BesinciBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBesinciBirimBarkoduNull()
            Me(Me.tableTBLSTOKKARTLARI.BesinciBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBesinciBirimMiktariNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.BesinciBirimMiktariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBesinciBirimMiktariNull()
            Me(Me.tableTBLSTOKKARTLARI.BesinciBirimMiktariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltinciBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AltinciBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltinciBirimNull()
            Me(Me.tableTBLSTOKKARTLARI.AltinciBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltinciBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AltinciBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltinciBirimBarkoduNull()
            Me(Me.tableTBLSTOKKARTLARI.AltinciBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltinciBirimMiktariNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AltinciBirimMiktariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltinciBirimMiktariNull()
            Me(Me.tableTBLSTOKKARTLARI.AltinciBirimMiktariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYuklenenMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.YuklenenMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYuklenenMiktarNull()
            Me(Me.tableTBLSTOKKARTLARI.YuklenenMiktarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
