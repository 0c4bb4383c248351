Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLGRUPRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLGRUP As TBLGRUPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGrupAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLGRUP.GrupAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGrupAdiNull()
            Me(Me.tableTBLGRUP.GrupAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLGRUP.TuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTuruNull()
            Me(Me.tableTBLGRUP.TuruColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLKASARow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLKASA As TBLKASADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLKASA = CType(Me.Table,TBLKASADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLKASA.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLKASA.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KasaKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASA.KasaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasaKodu' in table 'TBLKASA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASA.KasaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KasaAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASA.KasaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasaAdi' in table 'TBLKASA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASA.KasaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KasaTuru() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASA.KasaTuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasaTuru' in table 'TBLKASA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASA.KasaTuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Giren() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASA.GirenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Giren' in table 'TBLKASA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASA.GirenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cikan() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASA.CikanColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cikan' in table 'TBLKASA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASA.CikanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bakiye() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASA.BakiyeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bakiye' in table 'TBLKASA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASA.BakiyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasaKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASA.KasaKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasaKoduNull()
            Me(Me.tableTBLKASA.KasaKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasaAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASA.KasaAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasaAdiNull()
            Me(Me.tableTBLKASA.KasaAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasaTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASA.KasaTuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasaTuruNull()
            Me(Me.tableTBLKASA.KasaTuruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGirenNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASA.GirenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGirenNull()
            Me(Me.tableTBLKASA.GirenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCikanNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASA.CikanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCikanNull()
            Me(Me.tableTBLKASA.CikanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBakiyeNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASA.BakiyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBakiyeNull()
            Me(Me.tableTBLKASA.BakiyeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLKASAHAREKETLERIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLKASAHAREKETLERI As TBLKASAHAREKETLERIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLKASAHAREKETLERI = CType(Me.Table,TBLKASAHAREKETLERIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLKASAHAREKETLERI.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KasaKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.KasaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasaKodu' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.KasaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KasaAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.KasaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasaAdi' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.KasaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tarih() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.TarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarih' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.TarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Borc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.BorcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Borc' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.BorcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alacak() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.AlacakColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alacak' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.AlacakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.BAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BA' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.BAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IslemTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.IslemTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTipi' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.IslemTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TahsilatTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.TahsilatTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TahsilatTipi' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.TahsilatTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortfoyNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.PortfoyNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortfoyNo' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.PortfoyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaturaNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.FaturaNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaNo' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.FaturaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.IslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemNo' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.IslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocketIslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.PocketIslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketIslemNo' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.PocketIslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasaKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.KasaKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasaKoduNull()
            Me(Me.tableTBLKASAHAREKETLERI.KasaKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasaAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.KasaAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasaAdiNull()
            Me(Me.tableTBLKASAHAREKETLERI.KasaAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.TarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTarihNull()
            Me(Me.tableTBLKASAHAREKETLERI.TarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLKASAHAREKETLERI.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLKASAHAREKETLERI.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBorcNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.BorcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBorcNull()
            Me(Me.tableTBLKASAHAREKETLERI.BorcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlacakNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.AlacakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlacakNull()
            Me(Me.tableTBLKASAHAREKETLERI.AlacakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.BAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBANull()
            Me(Me.tableTBLKASAHAREKETLERI.BAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIslemTipiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.IslemTipiColumn)
        End Function
        
    End Class
    
End Class
