Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKHARRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLSTOKHAR As TBLSTOKHARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IslemTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IslemTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTipi' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IslemTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.StokNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokNo' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.StokNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.StokKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKodu' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.StokKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.StokAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAdi' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.StokAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Miktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.MiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Miktar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.MiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaturaMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.FaturaMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaMiktari' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.FaturaMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Birim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.BirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birim' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.BirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdvsizBirimFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.KdvsizBirimFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvsizBirimFiyat' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.KdvsizBirimFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdvliBirimFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.KdvliBirimFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvliBirimFiyat' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.KdvliBirimFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Isk1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.Isk1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isk1' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.Isk1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Isk2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.Isk2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isk2' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.Isk2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Isk3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.Isk3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isk3' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.Isk3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Isk4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.Isk4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isk4' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.Isk4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EkIsk1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.EkIsk1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk1' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.EkIsk1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EkIsk2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.EkIsk2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk2' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.EkIsk2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EkIsk3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.EkIsk3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk3' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.EkIsk3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdvOrani() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.KdvOraniColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvOrani' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.KdvOraniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsksizTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IsksizTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsksizTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IsksizTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SatirIskTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.SatirIskTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatirIskTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.SatirIskTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EkIskTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.EkIskTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIskTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.EkIskTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IskTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IskTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IskTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IskTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdvTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.KdvTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.KdvTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GenelTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.GenelTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenelTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.GenelTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Depo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.DepoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Depo' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.DepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.GCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GC' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.GCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdvHD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.KdvHDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvHD' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.KdvHDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemNo' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocketIslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.PocketIslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketIslemNo' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.PocketIslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLSTOKHAR.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tevkifat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.TevkifatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tevkifat' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.TevkifatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TevkifatTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.TevkifatTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TevkifatTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.TevkifatTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IstasyonKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IstasyonKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IstasyonKodu' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IstasyonKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokAgirlik() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.StokAgirlikColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAgirlik' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.StokAgirlikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tarih() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.TarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarih' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.TarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Barkod() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.BarkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barkod' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.BarkodColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
