Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSABITLERRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLSABITLER As TBLSABITLERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VDovizKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VDovizKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VDovizKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VDovizKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VDovizAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VDovizAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VDovizAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VDovizAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VKasaKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VKasaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VKasaKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VKasaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VKasaAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VKasaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VKasaAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VKasaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VVisaKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VVisaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VVisaKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VVisaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VVisaAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VVisaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VVisaAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VVisaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSeri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.SSeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSeri' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.SSeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.SNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.SNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISeri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.ISeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISeri' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.ISeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.INoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.INoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FSeri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.FSeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FSeri' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.FSeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.FNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.FNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BordroNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.BordroNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BordroNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.BordroNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortfoyNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.PortfoyNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortfoyNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.PortfoyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BelgeNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.BelgeNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BelgeNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.BelgeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YaziciPortu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.YaziciPortuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YaziciPortu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.YaziciPortuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaturaKdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.FaturaKdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaKdv' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.FaturaKdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PetrolSistemi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.PetrolSistemiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PetrolSistemi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.PetrolSistemiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdminSifre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.AdminSifreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdminSifre' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.AdminSifreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocketIslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.PocketIslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketIslemNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.PocketIslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RutKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.RutKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.RutKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RutAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.RutAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.RutAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TevkifatOrani() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.TevkifatOraniColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TevkifatOrani' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.TevkifatOraniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RutBaslangicKm() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.RutBaslangicKmColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutBaslangicKm' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.RutBaslangicKmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RutBitisKm() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.RutBitisKmColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutBitisKm' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.RutBitisKmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AracAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.AracAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AracAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.AracAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AracPlaka() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.AracPlakaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AracPlaka' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.AracPlakaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaturaKalemSayisi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.FaturaKalemSayisiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaKalemSayisi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.FaturaKalemSayisiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PesinIskonto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.PesinIskontoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PesinIskonto' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.PesinIskontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Online() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.OnlineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Online' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.OnlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sunucu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.SunucuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sunucu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.SunucuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firma() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.FirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firma' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.FirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariSonUpdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.CariSonUpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariSonUpdate' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.CariSonUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokSonUpdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.StokSonUpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokSonUpdate' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.StokSonUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrupSonNoid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.GrupSonNoidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrupSonNoid' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.GrupSonNoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepartmanKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.DepartmanKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmanKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.DepartmanKoduColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
