Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKHARDETBAGRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IrsaliyeNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.IrsaliyeNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IrsaliyeNo' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.IrsaliyeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IrsaliyeTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.IrsaliyeTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IrsaliyeTarihi' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.IrsaliyeTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.Aciklama1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama1' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.Aciklama1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.Aciklama2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama2' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.Aciklama2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.Aciklama3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama3' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.Aciklama3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Yazdir() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.YazdirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yazdir' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.YazdirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YazarKasaNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.YazarKasaNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YazarKasaNo' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.YazarKasaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EkIsk1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIsk1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk1' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIsk1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EkIsk2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIsk2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk2' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIsk2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EkIsk3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIsk3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk3' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIsk3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EkIsk1Tutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIsk1TutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk1Tutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIsk1TutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EkIsk2Tutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIsk2TutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk2Tutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIsk2TutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EkIsk3Tutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIsk3TutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk3Tutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIsk3TutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.TutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.TutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EkIskTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIskTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIskTutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIskTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SatirIskTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.SatirIskTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatirIskTutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.SatirIskTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdvTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.KdvTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvTutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.KdvTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GenelTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.GenelTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenelTutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.GenelTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.IslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemNo' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.IslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocketIslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.PocketIslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketIslemNo' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.PocketIslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tevkifat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.TevkifatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tevkifat' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.TevkifatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TevkifatTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.TevkifatTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TevkifatTutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.TevkifatTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdresNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.AdresNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdresNo' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.AdresNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFisNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.FisNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFisNoNull()
            Me(Me.tableTBLSTOKHARDETBAG.FisNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHareketTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.HareketTuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHareketTuruNull()
            Me(Me.tableTBLSTOKHARDETBAG.HareketTuruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCariNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.CariNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCariNoNull()
            Me(Me.tableTBLSTOKHARDETBAG.CariNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLSTOKHARDETBAG.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLSTOKHARDETBAG.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIslemTarihiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.IslemTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIslemTarihiNull()
            Me(Me.tableTBLSTOKHARDETBAG.IslemTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIslemTipiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.IslemTipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIslemTipiNull()
            Me(Me.tableTBLSTOKHARDETBAG.IslemTipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKdvHDNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.KdvHDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKdvHDNull()
            Me(Me.tableTBLSTOKHARDETBAG.KdvHDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcikKapaliNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.AcikKapaliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcikKapaliNull()
            Me(Me.tableTBLSTOKHARDETBAG.AcikKapaliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVadeGunNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.VadeGunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVadeGunNull()
            Me(Me.tableTBLSTOKHARDETBAG.VadeGunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIrsaliyeNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.IrsaliyeNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIrsaliyeNoNull()
            Me(Me.tableTBLSTOKHARDETBAG.IrsaliyeNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIrsaliyeTarihiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.IrsaliyeTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIrsaliyeTarihiNull()
            Me(Me.tableTBLSTOKHARDETBAG.IrsaliyeTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAciklama1Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.Aciklama1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAciklama1Null()
            Me(Me.tableTBLSTOKHARDETBAG.Aciklama1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAciklama2Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.Aciklama2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAciklama2Null()
            Me(Me.tableTBLSTOKHARDETBAG.Aciklama2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAciklama3Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHARDETBAG.Aciklama3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAciklama3Null()
            Me(Me.tableTBLSTOKHARDETBAG.Aciklama3Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
