Partial Public Class EntDepoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLDEPOHARRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltinciBirimMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.AltinciBirimMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltinciBirimMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.AltinciBirimMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltinciBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.AltinciBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltinciBirimBarkodu' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.AltinciBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltinciBirimeGoreMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.AltinciBirimeGoreMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltinciBirimeGoreMiktar' in table 'TBLDEPOHAR' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.AltinciBirimeGoreMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YuklenenMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.YuklenenMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YuklenenMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.YuklenenMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KalanMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.KalanMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KalanMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.KalanMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Depo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.DepoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Depo' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.DepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Durumu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.DurumuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Durumu' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.DurumuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableTBLDEPOHAR.idColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.IslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemNoNull()
            Me(Me.tableTBLDEPOHAR.IslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemTarihiNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.IslemTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemTarihiNull()
            Me(Me.tableTBLDEPOHAR.IslemTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.StokKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokKoduNull()
            Me(Me.tableTBLDEPOHAR.StokKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.StokAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokAdiNull()
            Me(Me.tableTBLDEPOHAR.StokAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnaBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.AnaBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnaBirimNull()
            Me(Me.tableTBLDEPOHAR.AnaBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnaBirimMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.AnaBirimMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnaBirimMiktarNull()
            Me(Me.tableTBLDEPOHAR.AnaBirimMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnaBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.AnaBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnaBirimBarkoduNull()
            Me(Me.tableTBLDEPOHAR.AnaBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnaBirimeGoreMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.AnaBirimeGoreMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnaBirimeGoreMiktarNull()
            Me(Me.tableTBLDEPOHAR.AnaBirimeGoreMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIkinciBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.IkinciBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIkinciBirimNull()
            Me(Me.tableTBLDEPOHAR.IkinciBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIkinciBirimMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.IkinciBirimMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIkinciBirimMiktarNull()
            Me(Me.tableTBLDEPOHAR.IkinciBirimMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIkinciBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.IkinciBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIkinciBirimBarkoduNull()
            Me(Me.tableTBLDEPOHAR.IkinciBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIkinciBirimeGoreMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.IkinciBirimeGoreMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIkinciBirimeGoreMiktarNull()
            Me(Me.tableTBLDEPOHAR.IkinciBirimeGoreMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcuncuBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.UcuncuBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcuncuBirimNull()
            Me(Me.tableTBLDEPOHAR.UcuncuBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcuncuBirimMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.UcuncuBirimMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcuncuBirimMiktarNull()
            Me(Me.tableTBLDEPOHAR.UcuncuBirimMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcuncuBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.UcuncuBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcuncuBirimBarkoduNull()
            Me(Me.tableTBLDEPOHAR.UcuncuBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcuncuBirimeGoreMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.UcuncuBirimeGoreMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcuncuBirimeGoreMiktarNull()
            Me(Me.tableTBLDEPOHAR.UcuncuBirimeGoreMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDorduncuBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.DorduncuBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDorduncuBirimNull()
            Me(Me.tableTBLDEPOHAR.DorduncuBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDorduncuBirimMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.DorduncuBirimMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDorduncuBirimMiktarNull()
            Me(Me.tableTBLDEPOHAR.DorduncuBirimMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDorduncuBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.DorduncuBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDorduncuBirimBarkoduNull()
            Me(Me.tableTBLDEPOHAR.DorduncuBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDorduncuBirimeGoreMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.DorduncuBirimeGoreMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDorduncuBirimeGoreMiktarNull()
            Me(Me.tableTBLDEPOHAR.DorduncuBirimeGoreMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBesinciBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.BesinciBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBesinciBirimNull()
            Me(Me.tableTBLDEPOHAR.BesinciBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBesinciBirimMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.BesinciBirimMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBesinciBirimMiktarNull()
            Me(Me.tableTBLDEPOHAR.BesinciBirimMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBesinciBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.BesinciBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBesinciBirimBarkoduNull()
            Me(Me.tableTBLDEPOHAR.BesinciBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBesinciBirimeGoreMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.BesinciBirimeGoreMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBesinciBirimeGoreMiktarNull()
            Me(Me.tableTBLDEPOHAR.BesinciBirimeGoreMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltinciBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.AltinciBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltinciBirimNull()
            Me(Me.tableTBLDEPOHAR.AltinciBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltinciBirimMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.AltinciBirimMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltinciBirimMiktarNull()
            Me(Me.tableTBLDEPOHAR.AltinciBirimMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltinciBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.AltinciBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltinciBirimBarkoduNull()
            Me(Me.tableTBLDEPOHAR.AltinciBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltinciBirimeGoreMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.AltinciBirimeGoreMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltinciBirimeGoreMiktarNull()
            Me(Me.tableTBLDEPOHAR.AltinciBirimeGoreMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYuklenenMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.YuklenenMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYuklenenMiktarNull()
            Me(Me.tableTBLDEPOHAR.YuklenenMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKalanMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.KalanMiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKalanMiktarNull()
            Me(Me.tableTBLDEPOHAR.KalanMiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.DepoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepoNull()
            Me(Me.tableTBLDEPOHAR.DepoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDurumuNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHAR.DurumuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDurumuNull()
            Me(Me.tableTBLDEPOHAR.DurumuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TBLDEPOHARDETBAGRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLDEPOHARDETBAG As TBLDEPOHARDETBAGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLDEPOHARDETBAG = CType(Me.Table,TBLDEPOHARDETBAGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLDEPOHARDETBAG.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.IslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemNo' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.IslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tarih() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.TarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarih' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.TarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YuklenecekDepo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.YuklenecekDepoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YuklenecekDepo' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.YuklenecekDepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Durumu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.DurumuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Durumu' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.DurumuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.IslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemNoNull()
            Me(Me.tableTBLDEPOHARDETBAG.IslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.TarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarihNull()
            Me(Me.tableTBLDEPOHARDETBAG.TarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYuklenecekDepoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.YuklenecekDepoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYuklenecekDepoNull()
            Me(Me.tableTBLDEPOHARDETBAG.YuklenecekDepoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDurumuNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.DurumuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDurumuNull()
            Me(Me.tableTBLDEPOHARDETBAG.DurumuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TBLDEPOLARRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLDEPOLAR As TBLDEPOLARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLDEPOLAR = CType(Me.Table,TBLDEPOLARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLDEPOLAR.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLDEPOLAR.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrupNoid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOLAR.GrupNoidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrupNoid' in table 'TBLDEPOLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOLAR.GrupNoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrupAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOLAR.GrupAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrupAdi' in table 'TBLDEPOLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOLAR.GrupAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrupNoidNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOLAR.GrupNoidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrupNoidNull()
            Me(Me.tableTBLDEPOLAR.GrupNoidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrupAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOLAR.GrupAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrupAdiNull()
            Me(Me.tableTBLDEPOLAR.GrupAdiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TBLFISLERRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLFISLER As TBLFISLERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLFISLER = CType(Me.Table,TBLFISLERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLFISLER.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLFISLER.NoidColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
