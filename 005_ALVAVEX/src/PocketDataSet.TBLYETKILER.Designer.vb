Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLYETKILERRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLYETKILER As TBLYETKILERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLYETKILER = CType(Me.Table,TBLYETKILERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLYETKILER.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLYETKILER.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YeniCariKart() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.YeniCariKartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YeniCariKart' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.YeniCariKartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FiyatDegistir() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.FiyatDegistirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiyatDegistir' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.FiyatDegistirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskontolar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.IskontolarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskontolar' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.IskontolarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RutDisi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.RutDisiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutDisi' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.RutDisiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RiskKontrol() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.RiskKontrolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskKontrol' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.RiskKontrolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FiyatGrup() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.FiyatGrupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiyatGrup' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.FiyatGrupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YazarKasaNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.YazarKasaNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YazarKasaNo' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.YazarKasaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokKontrol() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.StokKontrolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKontrol' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.StokKontrolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokKontrolGec() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.StokKontrolGecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKontrolGec' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.StokKontrolGecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmTakibi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.KmTakibiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KmTakibi' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.KmTakibiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariSec() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.CariSecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariSec' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.CariSecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdvDegistir() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.KdvDegistirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvDegistir' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.KdvDegistirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TahsilatSil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.TahsilatSilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TahsilatSil' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.TahsilatSilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VadeRisk() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.VadeRiskColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VadeRisk' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.VadeRiskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RiskGecebilir() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.RiskGecebilirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskGecebilir' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.RiskGecebilirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlisFiyatiGorsun() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.AlisFiyatiGorsunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisFiyatiGorsun' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.AlisFiyatiGorsunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MusteriKartiAktif() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.MusteriKartiAktifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MusteriKartiAktif' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.MusteriKartiAktifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokSecimiYapabilir() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.StokSecimiYapabilirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokSecimiYapabilir' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.StokSecimiYapabilirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GecmisTarih() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.GecmisTarihColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GecmisTarih' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.GecmisTarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ServerTarih() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.ServerTarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerTarih' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.ServerTarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VirmanYapabilir() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.VirmanYapabilirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VirmanYapabilir' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.VirmanYapabilirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaturaTimeOut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.FaturaTimeOutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaTimeOut' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.FaturaTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaturaMevcutStok() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.FaturaMevcutStokColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaMevcutStok' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.FaturaMevcutStokColumn) = value
            End Set
        End Property
    End Class
    
End Class
