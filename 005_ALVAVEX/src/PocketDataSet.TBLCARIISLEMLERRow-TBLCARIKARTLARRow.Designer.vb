Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLCARIISLEMLERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIslemTipiNull()
            Me(Me.tableTBLCARIISLEMLER.IslemTipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAciklamaNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.AciklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAciklamaNull()
            Me(Me.tableTBLCARIISLEMLER.AciklamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.BAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBANull()
            Me(Me.tableTBLCARIISLEMLER.BAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBorcNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.BorcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBorcNull()
            Me(Me.tableTBLCARIISLEMLER.BorcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlacakNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.AlacakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlacakNull()
            Me(Me.tableTBLCARIISLEMLER.AlacakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMakbuzNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.MakbuzNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMakbuzNoNull()
            Me(Me.tableTBLCARIISLEMLER.MakbuzNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFaturaNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.FaturaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFaturaNoNull()
            Me(Me.tableTBLCARIISLEMLER.FaturaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasaTipiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.KasaTipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasaTipiNull()
            Me(Me.tableTBLCARIISLEMLER.KasaTipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasaKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.KasaKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasaKoduNull()
            Me(Me.tableTBLCARIISLEMLER.KasaKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasaAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.KasaAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasaAdiNull()
            Me(Me.tableTBLCARIISLEMLER.KasaAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.IslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIslemNoNull()
            Me(Me.tableTBLCARIISLEMLER.IslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPocketIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.PocketIslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocketIslemNoNull()
            Me(Me.tableTBLCARIISLEMLER.PocketIslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBakiyeNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.BakiyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBakiyeNull()
            Me(Me.tableTBLCARIISLEMLER.BakiyeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLCARIKARTLARRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLCARIKARTLAR As TBLCARIKARTLARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLCARIKARTLAR = CType(Me.Table,TBLCARIKARTLARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLCARIKARTLAR.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.CariNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariNo' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.CariNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Yetkili() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.YetkiliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yetkili' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.YetkiliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Adres1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Adres1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adres1' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Adres1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Adres2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Adres2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adres2' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Adres2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Tel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel1' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Tel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel2' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Tel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cep() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.CepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cep' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.CepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Il() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.IlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Il' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.IlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ilce() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.IlceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ilce' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.IlceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RiskLimiti() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.RiskLimitiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskLimiti' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.RiskLimitiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FiyatGrup() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.FiyatGrupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiyatGrup' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.FiyatGrupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.CariTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariTipi' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.CariTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VergiDairesi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.VergiDairesiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VergiDairesi' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.VergiDairesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VergiNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.VergiNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VergiNo' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.VergiNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Aciklama1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama1' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Aciklama1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Aciklama2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama2' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Aciklama2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Aciklama3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama3' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Aciklama3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Iskonto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto1' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Iskonto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Iskonto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto2' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Iskonto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Iskonto3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto3' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Iskonto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VadeGun() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.VadeGunColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VadeGun' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.VadeGunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GunAy() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.GunAyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GunAy' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.GunAyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
