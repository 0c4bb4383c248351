Option Strict Off
Option Explicit On

Partial Public Class EntDepoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLCARIKARTLARDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLCARIKARTLARRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLCARIKARTLARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLCARIKARTLARRowChanged(Me, New TBLCARIKARTLARRowChangeEvent(CType(e.Row,TBLCARIKARTLARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLCARIKARTLARRowChanging(Me, New TBLCARIKARTLARRowChangeEvent(CType(e.Row,TBLCARIKARTLARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLCARIKARTLARRowDeleted(Me, New TBLCARIKARTLARRowChangeEvent(CType(e.Row,TBLCARIKARTLARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLCARIKARTLARRowDeleting(Me, New TBLCARIKARTLARRowChangeEvent(CType(e.Row,TBLCARIKARTLARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLCARIKARTLARRow(ByVal row As TBLCARIKARTLARRow)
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
            attribute2.FixedValue = "TBLCARIKARTLARDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBLDEPOHARDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIslemNo As Global.System.Data.DataColumn
        
        Private columnIslemTarihi As Global.System.Data.DataColumn
        
        Private columnStokKodu As Global.System.Data.DataColumn
        
        Private columnStokAdi As Global.System.Data.DataColumn
        
        Private columnAnaBirim As Global.System.Data.DataColumn
        
        Private columnAnaBirimMiktar As Global.System.Data.DataColumn
        
        Private columnAnaBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnAnaBirimeGoreMiktar As Global.System.Data.DataColumn
        
        Private columnIkinciBirim As Global.System.Data.DataColumn
        
        Private columnIkinciBirimMiktar As Global.System.Data.DataColumn
        
        Private columnIkinciBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnIkinciBirimeGoreMiktar As Global.System.Data.DataColumn
        
        Private columnUcuncuBirim As Global.System.Data.DataColumn
        
        Private columnUcuncuBirimMiktar As Global.System.Data.DataColumn
        
        Private columnUcuncuBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnUcuncuBirimeGoreMiktar As Global.System.Data.DataColumn
        
        Private columnDorduncuBirim As Global.System.Data.DataColumn
        
        Private columnDorduncuBirimMiktar As Global.System.Data.DataColumn
        
        Private columnDorduncuBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnDorduncuBirimeGoreMiktar As Global.System.Data.DataColumn
        
        Private columnBesinciBirim As Global.System.Data.DataColumn
        
        Private columnBesinciBirimMiktar As Global.System.Data.DataColumn
        
        Private columnBesinciBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnBesinciBirimeGoreMiktar As Global.System.Data.DataColumn
        
        Private columnAltinciBirim As Global.System.Data.DataColumn
        
        Private columnAltinciBirimMiktar As Global.System.Data.DataColumn
        
        Private columnAltinciBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnAltinciBirimeGoreMiktar As Global.System.Data.DataColumn
        
        Private columnYuklenenMiktar As Global.System.Data.DataColumn
        
        Private columnKalanMiktar As Global.System.Data.DataColumn
        
        Private columnDepo As Global.System.Data.DataColumn
        
        Private columnDurumu As Global.System.Data.DataColumn
        
        Private columnid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLDEPOHAR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IslemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IslemTarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemTarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StokKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StokAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnaBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnaBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnaBirimMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnaBirimMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnaBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnaBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnaBirimeGoreMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnaBirimeGoreMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IkinciBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkinciBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IkinciBirimMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkinciBirimMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IkinciBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkinciBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IkinciBirimeGoreMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkinciBirimeGoreMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UcuncuBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcuncuBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UcuncuBirimMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcuncuBirimMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UcuncuBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcuncuBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UcuncuBirimeGoreMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcuncuBirimeGoreMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DorduncuBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorduncuBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DorduncuBirimMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorduncuBirimMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DorduncuBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorduncuBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DorduncuBirimeGoreMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorduncuBirimeGoreMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BesinciBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBesinciBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BesinciBirimMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBesinciBirimMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BesinciBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBesinciBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BesinciBirimeGoreMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBesinciBirimeGoreMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltinciBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltinciBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltinciBirimMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltinciBirimMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltinciBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltinciBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltinciBirimeGoreMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltinciBirimeGoreMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YuklenenMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYuklenenMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KalanMiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKalanMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurumuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDurumu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLDEPOHARRow
            Get
                Return CType(Me.Rows(index),TBLDEPOHARRow)
            End Get
        End Property
        
        Public Event TBLDEPOHARRowChanging As TBLDEPOHARRowChangeEventHandler
        
        Public Event TBLDEPOHARRowChanged As TBLDEPOHARRowChangeEventHandler
        
        Public Event TBLDEPOHARRowDeleting As TBLDEPOHARRowChangeEventHandler
        
        Public Event TBLDEPOHARRowDeleted As TBLDEPOHARRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLDEPOHARRow(ByVal row As TBLDEPOHARRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLDEPOHARRow( _
                    ByVal IslemNo As Integer,  _
                    ByVal IslemTarihi As Date,  _
                    ByVal StokKodu As String,  _
                    ByVal StokAdi As String,  _
                    ByVal AnaBirim As String,  _
                    ByVal AnaBirimMiktar As Double,  _
                    ByVal AnaBirimBarkodu As String,  _
                    ByVal AnaBirimeGoreMiktar As Double,  _
                    ByVal IkinciBirim As String,  _
                    ByVal IkinciBirimMiktar As Double,  _
                    ByVal IkinciBirimBarkodu As String,  _
                    ByVal IkinciBirimeGoreMiktar As Double,  _
                    ByVal UcuncuBirim As String,  _
                    ByVal UcuncuBirimMiktar As Double,  _
                    ByVal UcuncuBirimBarkodu As String,  _
                    ByVal UcuncuBirimeGoreMiktar As Double,  _
                    ByVal DorduncuBirim As String,  _
                    ByVal DorduncuBirimMiktar As Double,  _
                    ByVal DorduncuBirimBarkodu As String,  _
                    ByVal DorduncuBirimeGoreMiktar As Double,  _
                    ByVal BesinciBirim As String,  _
                    ByVal BesinciBirimMiktar As Double,  _
                    ByVal BesinciBirimBarkodu As String,  _
                    ByVal BesinciBirimeGoreMiktar As Double,  _
                    ByVal AltinciBirim As String,  _
                    ByVal AltinciBirimMiktar As Double,  _
                    ByVal AltinciBirimBarkodu As String,  _
                    ByVal AltinciBirimeGoreMiktar As Double,  _
                    ByVal YuklenenMiktar As Double,  _
                    ByVal KalanMiktar As Double,  _
                    ByVal Depo As String,  _
                    ByVal Durumu As String) As TBLDEPOHARRow
            Dim rowTBLDEPOHARRow As TBLDEPOHARRow = CType(Me.NewRow,TBLDEPOHARRow)
            Dim columnValuesArray() As Object = New Object() {IslemNo, IslemTarihi, StokKodu, StokAdi, AnaBirim, AnaBirimMiktar, AnaBirimBarkodu, AnaBirimeGoreMiktar, IkinciBirim, IkinciBirimMiktar, IkinciBirimBarkodu, IkinciBirimeGoreMiktar, UcuncuBirim, UcuncuBirimMiktar, UcuncuBirimBarkodu, UcuncuBirimeGoreMiktar, DorduncuBirim, DorduncuBirimMiktar, DorduncuBirimBarkodu, DorduncuBirimeGoreMiktar, BesinciBirim, BesinciBirimMiktar, BesinciBirimBarkodu, BesinciBirimeGoreMiktar, AltinciBirim, AltinciBirimMiktar, AltinciBirimBarkodu, AltinciBirimeGoreMiktar, YuklenenMiktar, KalanMiktar, Depo, Durumu, Nothing}
            rowTBLDEPOHARRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLDEPOHARRow)
            Return rowTBLDEPOHARRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As TBLDEPOHARRow
            Return CType(Me.Rows.Find(New Object() {id}),TBLDEPOHARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLDEPOHARDataTable = CType(MyBase.Clone,TBLDEPOHARDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLDEPOHARDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIslemNo = MyBase.Columns("IslemNo")
            Me.columnIslemTarihi = MyBase.Columns("IslemTarihi")
            Me.columnStokKodu = MyBase.Columns("StokKodu")
            Me.columnStokAdi = MyBase.Columns("StokAdi")
            Me.columnAnaBirim = MyBase.Columns("AnaBirim")
            Me.columnAnaBirimMiktar = MyBase.Columns("AnaBirimMiktar")
            Me.columnAnaBirimBarkodu = MyBase.Columns("AnaBirimBarkodu")
            Me.columnAnaBirimeGoreMiktar = MyBase.Columns("AnaBirimeGoreMiktar")
            Me.columnIkinciBirim = MyBase.Columns("IkinciBirim")
            Me.columnIkinciBirimMiktar = MyBase.Columns("IkinciBirimMiktar")
            Me.columnIkinciBirimBarkodu = MyBase.Columns("IkinciBirimBarkodu")
            Me.columnIkinciBirimeGoreMiktar = MyBase.Columns("IkinciBirimeGoreMiktar")
            Me.columnUcuncuBirim = MyBase.Columns("UcuncuBirim")
            Me.columnUcuncuBirimMiktar = MyBase.Columns("UcuncuBirimMiktar")
            Me.columnUcuncuBirimBarkodu = MyBase.Columns("UcuncuBirimBarkodu")
            Me.columnUcuncuBirimeGoreMiktar = MyBase.Columns("UcuncuBirimeGoreMiktar")
            Me.columnDorduncuBirim = MyBase.Columns("DorduncuBirim")
            Me.columnDorduncuBirimMiktar = MyBase.Columns("DorduncuBirimMiktar")
            Me.columnDorduncuBirimBarkodu = MyBase.Columns("DorduncuBirimBarkodu")
            Me.columnDorduncuBirimeGoreMiktar = MyBase.Columns("DorduncuBirimeGoreMiktar")
            Me.columnBesinciBirim = MyBase.Columns("BesinciBirim")
            Me.columnBesinciBirimMiktar = MyBase.Columns("BesinciBirimMiktar")
            Me.columnBesinciBirimBarkodu = MyBase.Columns("BesinciBirimBarkodu")
            Me.columnBesinciBirimeGoreMiktar = MyBase.Columns("BesinciBirimeGoreMiktar")
            Me.columnAltinciBirim = MyBase.Columns("AltinciBirim")
            Me.columnAltinciBirimMiktar = MyBase.Columns("AltinciBirimMiktar")
            Me.columnAltinciBirimBarkodu = MyBase.Columns("AltinciBirimBarkodu")
            Me.columnAltinciBirimeGoreMiktar = MyBase.Columns("AltinciBirimeGoreMiktar")
            Me.columnYuklenenMiktar = MyBase.Columns("YuklenenMiktar")
            Me.columnKalanMiktar = MyBase.Columns("KalanMiktar")
            Me.columnDepo = MyBase.Columns("Depo")
            Me.columnDurumu = MyBase.Columns("Durumu")
            Me.columnid = MyBase.Columns("id")
        End Sub
        
    End Class
    
End Class
