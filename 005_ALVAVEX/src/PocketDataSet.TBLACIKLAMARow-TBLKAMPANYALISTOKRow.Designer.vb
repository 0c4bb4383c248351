Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLACIKLAMARow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLACIKLAMA As TBLACIKLAMADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLACIKLAMA = CType(Me.Table,TBLACIKLAMADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLACIKLAMA.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLACIKLAMA.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Turu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLACIKLAMA.TuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turu' in table 'TBLACIKLAMA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLACIKLAMA.TuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLACIKLAMA.KoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kodu' in table 'TBLACIKLAMA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLACIKLAMA.KoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLACIKLAMA.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'TBLACIKLAMA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLACIKLAMA.AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLACIKLAMA.TuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTuruNull()
            Me(Me.tableTBLACIKLAMA.TuruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLACIKLAMA.KoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoduNull()
            Me(Me.tableTBLACIKLAMA.KoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAciklamaNull() As Boolean
            Return Me.IsNull(Me.tableTBLACIKLAMA.AciklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAciklamaNull()
            Me(Me.tableTBLACIKLAMA.AciklamaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLKAMPANYALISTOKRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLKAMPANYALISTOK As TBLKAMPANYALISTOKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLKAMPANYALISTOK = CType(Me.Table,TBLKAMPANYALISTOKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KampanyaKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.KampanyaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KampanyaKodu' in table 'TBLKAMPANYALISTOK' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.KampanyaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KampanyaAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.KampanyaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KampanyaAdi' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.KampanyaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.StokKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKodu' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.StokKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StokAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.StokAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAdi' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.StokAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdvHaricFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.KdvHaricFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvHaricFiyat' in table 'TBLKAMPANYALISTOK' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.KdvHaricFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KdvDahilFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.KdvDahilFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvDahilFiyat' in table 'TBLKAMPANYALISTOK' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.KdvDahilFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaslangicTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.BaslangicTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaslangicTarihi' in table 'TBLKAMPANYALISTOK' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.BaslangicTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BitisTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.BitisTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BitisTarihi' in table 'TBLKAMPANYALISTOK' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.BitisTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Aciklama1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama1' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Aciklama1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Aciklama2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama2' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Aciklama2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto1' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto2' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto3' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto4' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto5' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto6' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto7' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto8' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto9' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iskonto10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto10' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecilenCariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.SecilenCariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecilenCariKodu' in table 'TBLKAMPANYALISTOK' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.SecilenCariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTBLKAMPANYALISTOK.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CariAlanDegeri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.CariAlanDegeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAlanDegeri' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.CariAlanDegeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampanyaKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.KampanyaKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampanyaKoduNull()
            Me(Me.tableTBLKAMPANYALISTOK.KampanyaKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampanyaAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.KampanyaAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampanyaAdiNull()
            Me(Me.tableTBLKAMPANYALISTOK.KampanyaAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStokKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.StokKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStokKoduNull()
            Me(Me.tableTBLKAMPANYALISTOK.StokKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStokAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.StokAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStokAdiNull()
            Me(Me.tableTBLKAMPANYALISTOK.StokAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKdvHaricFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.KdvHaricFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKdvHaricFiyatNull()
            Me(Me.tableTBLKAMPANYALISTOK.KdvHaricFiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKdvDahilFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.KdvDahilFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKdvDahilFiyatNull()
            Me(Me.tableTBLKAMPANYALISTOK.KdvDahilFiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
