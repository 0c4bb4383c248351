Option Strict Off
Option Explicit On

Partial Public Class EntDepoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKKARTLARIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLSTOKKARTLARIRowChanged(Me, New TBLSTOKKARTLARIRowChangeEvent(CType(e.Row,TBLSTOKKARTLARIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLSTOKKARTLARIRowChanging(Me, New TBLSTOKKARTLARIRowChangeEvent(CType(e.Row,TBLSTOKKARTLARIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLSTOKKARTLARIRowDeleted(Me, New TBLSTOKKARTLARIRowChangeEvent(CType(e.Row,TBLSTOKKARTLARIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLSTOKKARTLARIRowDeleting(Me, New TBLSTOKKARTLARIRowChangeEvent(CType(e.Row,TBLSTOKKARTLARIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLSTOKKARTLARIRow(ByVal row As TBLSTOKKARTLARIRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EntDepoDataSet = New EntDepoDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TBLSTOKKARTLARIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TBLCARIKARTLARRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLCARIKARTLAR As TBLCARIKARTLARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLCARIKARTLAR = CType(Me.Table,TBLCARIKARTLARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLCARIKARTLAR.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.CariNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariNoNull()
            Me(Me.tableTBLCARIKARTLAR.CariNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLCARIKARTLAR.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLCARIKARTLAR.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TBLDEPOHARRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLDEPOHAR As TBLDEPOHARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLDEPOHAR = CType(Me.Table,TBLDEPOHARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.IslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemNo' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.IslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.IslemTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTarihi' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.IslemTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.StokKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKodu' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.StokKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.StokAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAdi' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.StokAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnaBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.AnaBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnaBirim' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.AnaBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnaBirimMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.AnaBirimMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnaBirimMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.AnaBirimMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnaBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.AnaBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnaBirimBarkodu' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.AnaBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnaBirimeGoreMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.AnaBirimeGoreMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnaBirimeGoreMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.AnaBirimeGoreMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IkinciBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.IkinciBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IkinciBirim' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.IkinciBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IkinciBirimMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.IkinciBirimMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IkinciBirimMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.IkinciBirimMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IkinciBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.IkinciBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IkinciBirimBarkodu' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.IkinciBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IkinciBirimeGoreMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.IkinciBirimeGoreMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IkinciBirimeGoreMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.IkinciBirimeGoreMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UcuncuBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.UcuncuBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UcuncuBirim' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.UcuncuBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UcuncuBirimMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.UcuncuBirimMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UcuncuBirimMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.UcuncuBirimMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UcuncuBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.UcuncuBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UcuncuBirimBarkodu' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.UcuncuBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UcuncuBirimeGoreMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.UcuncuBirimeGoreMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UcuncuBirimeGoreMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.UcuncuBirimeGoreMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DorduncuBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.DorduncuBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DorduncuBirim' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.DorduncuBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DorduncuBirimMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.DorduncuBirimMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DorduncuBirimMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.DorduncuBirimMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DorduncuBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.DorduncuBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DorduncuBirimBarkodu' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.DorduncuBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DorduncuBirimeGoreMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.DorduncuBirimeGoreMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DorduncuBirimeGoreMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.DorduncuBirimeGoreMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BesinciBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.BesinciBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BesinciBirim' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.BesinciBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BesinciBirimMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.BesinciBirimMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BesinciBirimMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.BesinciBirimMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BesinciBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.BesinciBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BesinciBirimBarkodu' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.BesinciBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BesinciBirimeGoreMiktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.BesinciBirimeGoreMiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BesinciBirimeGoreMiktar' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.BesinciBirimeGoreMiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltinciBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHAR.AltinciBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltinciBirim' in table 'TBLDEPOHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHAR.AltinciBirimColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
