Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLCEKSENETRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHesapNoNull()
            Me(Me.tableTBLCEKSENET.HesapNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBankaNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.BankaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBankaNull()
            Me(Me.tableTBLCEKSENET.BankaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubeNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.SubeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubeNull()
            Me(Me.tableTBLCEKSENET.SubeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDurumNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.DurumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDurumNull()
            Me(Me.tableTBLCEKSENET.DurumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParcaliNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.ParcaliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParcaliNull()
            Me(Me.tableTBLCEKSENET.ParcaliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParcaliBakiyeNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.ParcaliBakiyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParcaliBakiyeNull()
            Me(Me.tableTBLCEKSENET.ParcaliBakiyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.IslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIslemNoNull()
            Me(Me.tableTBLCEKSENET.IslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPocketIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.PocketIslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocketIslemNoNull()
            Me(Me.tableTBLCEKSENET.PocketIslemNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLDEPOHARDETBAGRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLDEPOHARDETBAG As TBLDEPOHARDETBAGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLDEPOHARDETBAG = CType(Me.Table,TBLDEPOHARDETBAGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLDEPOHARDETBAG.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CikisDepo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.CikisDepoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CikisDepo' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.CikisDepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GirisDepo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.GirisDepoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GirisDepo' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.GirisDepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IslemTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.IslemTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTipi' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.IslemTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FisNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.FisNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FisNo' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.FisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocketIslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.PocketIslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketIslemNo' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.PocketIslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.TarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTarihNull()
            Me(Me.tableTBLDEPOHARDETBAG.TarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCikisDepoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.CikisDepoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCikisDepoNull()
            Me(Me.tableTBLDEPOHARDETBAG.CikisDepoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGirisDepoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.GirisDepoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGirisDepoNull()
            Me(Me.tableTBLDEPOHARDETBAG.GirisDepoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIslemTipiNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.IslemTipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIslemTipiNull()
            Me(Me.tableTBLDEPOHARDETBAG.IslemTipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFisNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.FisNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFisNoNull()
            Me(Me.tableTBLDEPOHARDETBAG.FisNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.IslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIslemNoNull()
            Me(Me.tableTBLDEPOHARDETBAG.IslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPocketIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.PocketIslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocketIslemNoNull()
            Me(Me.tableTBLDEPOHARDETBAG.PocketIslemNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLFIYATGRUPRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLFIYATGRUP As TBLFIYATGRUPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLFIYATGRUP = CType(Me.Table,TBLFIYATGRUPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLFIYATGRUP.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLFIYATGRUP.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FiyatGrupAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLFIYATGRUP.FiyatGrupAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiyatGrupAdi' in table 'TBLFIYATGRUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLFIYATGRUP.FiyatGrupAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlisFiyat() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLFIYATGRUP.AlisFiyatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisFiyat' in table 'TBLFIYATGRUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLFIYATGRUP.AlisFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SatisFiyat() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLFIYATGRUP.SatisFiyatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisFiyat' in table 'TBLFIYATGRUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLFIYATGRUP.SatisFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiyatGrupAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLFIYATGRUP.FiyatGrupAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiyatGrupAdiNull()
            Me(Me.tableTBLFIYATGRUP.FiyatGrupAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlisFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLFIYATGRUP.AlisFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlisFiyatNull()
            Me(Me.tableTBLFIYATGRUP.AlisFiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSatisFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLFIYATGRUP.SatisFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSatisFiyatNull()
            Me(Me.tableTBLFIYATGRUP.SatisFiyatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLGELIRGIDERRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLGELIRGIDER As TBLGELIRGIDERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLGELIRGIDER = CType(Me.Table,TBLGELIRGIDERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLGELIRGIDER.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GGKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLGELIRGIDER.GGKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GGKodu' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.GGKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GGAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLGELIRGIDER.GGAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GGAdi' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.GGAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tarih() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLGELIRGIDER.TarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarih' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.TarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IslemTuru() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLGELIRGIDER.IslemTuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTuru' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.IslemTuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLGELIRGIDER.BAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BA' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.BAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Borc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLGELIRGIDER.BorcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Borc' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.BorcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alacak() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLGELIRGIDER.AlacakColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alacak' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.AlacakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KarsiHesap() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLGELIRGIDER.KarsiHesapColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KarsiHesap' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.KarsiHesapColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
