Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLKONTROLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVTSurumNull()
            Me(Me.tableTBLKONTROL.VTSurumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExeSurumNull() As Boolean
            Return Me.IsNull(Me.tableTBLKONTROL.ExeSurumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExeSurumNull()
            Me(Me.tableTBLKONTROL.ExeSurumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLSONSATISFIYATRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLSONSATISFIYAT As TBLSONSATISFIYATDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLSONSATISFIYAT = CType(Me.Table,TBLSONSATISFIYATDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLSONSATISFIYAT.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSONSATISFIYAT.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLSONSATISFIYAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSONSATISFIYAT.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLSONSATISFIYAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSONSATISFIYAT.StokKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKodu' in table 'TBLSONSATISFIYAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.StokKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSONSATISFIYAT.StokAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAdi' in table 'TBLSONSATISFIYAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.StokAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SatisKdvHaric() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSONSATISFIYAT.SatisKdvHaricColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisKdvHaric' in table 'TBLSONSATISFIYAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.SatisKdvHaricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlisKdvHaric() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSONSATISFIYAT.AlisKdvHaricColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisKdvHaric' in table 'TBLSONSATISFIYAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.AlisKdvHaricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSONSATISFIYAT.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLSONSATISFIYAT.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSONSATISFIYAT.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLSONSATISFIYAT.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStokKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSONSATISFIYAT.StokKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStokKoduNull()
            Me(Me.tableTBLSONSATISFIYAT.StokKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStokAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSONSATISFIYAT.StokAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStokAdiNull()
            Me(Me.tableTBLSONSATISFIYAT.StokAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSatisKdvHaricNull() As Boolean
            Return Me.IsNull(Me.tableTBLSONSATISFIYAT.SatisKdvHaricColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSatisKdvHaricNull()
            Me(Me.tableTBLSONSATISFIYAT.SatisKdvHaricColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlisKdvHaricNull() As Boolean
            Return Me.IsNull(Me.tableTBLSONSATISFIYAT.AlisKdvHaricColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlisKdvHaricNull()
            Me(Me.tableTBLSONSATISFIYAT.AlisKdvHaricColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLSTOKHARDETBAGRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLSTOKHARDETBAG As TBLSTOKHARDETBAGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLSTOKHARDETBAG = CType(Me.Table,TBLSTOKHARDETBAGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLSTOKHARDETBAG.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FisNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.FisNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FisNo' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.FisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HareketTuru() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.HareketTuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HareketTuru' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.HareketTuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.CariNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariNo' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.CariNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IslemTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.IslemTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTarihi' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.IslemTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IslemTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.IslemTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTipi' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.IslemTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdvHD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.KdvHDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvHD' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.KdvHDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcikKapali() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.AcikKapaliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcikKapali' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.AcikKapaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VadeGun() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.VadeGunColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VadeGun' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.VadeGunColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
