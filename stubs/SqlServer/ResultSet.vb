' Stand-in for the ERP's Microsoft SQL Server: a result set read from SQLite and sent as SQL Server would type it.
' A column's type comes from the declared type of its SQLite column or view column (int -> int, bigint, smallint,
' tinyint, float, real, datetime, bit, decimal(p,s)/numeric, money, nvarchar(n)/varchar/text, varbinary); an expression
' column without a declared type takes it from its values: whole numbers -> int (bigint when too large), other numbers
' -> float, text -> nvarchar. So COUNT(*) is int, SUM of int columns int, SUM of float columns float.

Friend Enum ColKind
    Int1
    Int2
    Int4
    Int8
    Float4
    Float8
    DateTime
    Bit
    Dec
    Money
    NVarChar
    VarBinary
    Infer
End Enum

Friend Class ResultColumn
    Public Name As String
    Public Kind As ColKind
    Public Precision As Integer = 18
    Public Scale As Integer = 0
    Public MaxBytes As Integer = 8000
End Class

Friend Class ResultSet
    Public ReadOnly Columns As New List(Of ResultColumn)()
    Public ReadOnly Rows As New List(Of Object())()

    Public Shared Function Read(reader As SqliteDataReader) As ResultSet
        Dim rs As New ResultSet()
        Dim n As Integer = reader.FieldCount
        For i As Integer = 0 To n - 1
            Dim c As New ResultColumn() With {.Name = reader.GetName(i)}
            Dim declared As String = ""
            Try
                declared = reader.GetDataTypeName(i)
            Catch ex As Exception
            End Try
            FromDeclared(c, declared)
            rs.Columns.Add(c)
        Next
        While reader.Read()
            Dim row(n - 1) As Object
            For i As Integer = 0 To n - 1
                row(i) = RawValue(reader, i)
            Next
            rs.Rows.Add(row)
        End While
        For i As Integer = 0 To n - 1
            Dim c As ResultColumn = rs.Columns(i)
            If c.Kind = ColKind.Infer Then Infer(c, rs.Rows, i)
            If c.Kind = ColKind.Int4 Then
                ' an int column that holds a value beyond Int32 goes out as bigint
                For Each row As Object() In rs.Rows
                    ' An int result beyond Int32 is widened to bigint here, whereas SQL Server
                    ' stops with an arithmetic overflow error when an int expression such as a SUM
                    ' of int values passes 2147483647.
                    If TypeOf row(i) Is Long AndAlso (CLng(row(i)) > Integer.MaxValue OrElse CLng(row(i)) < Integer.MinValue) Then
                        c.Kind = ColKind.Int8
                        Exit For
                    End If
                Next
            End If
        Next
        Return rs
    End Function

    Private Shared Function RawValue(reader As SqliteDataReader, i As Integer) As Object
        Try
            Return reader.GetValue(i)
        Catch ex As Exception
        End Try
        Try
            Return reader.GetString(i)
        Catch ex As Exception
        End Try
        Return DBNull.Value
    End Function

    Private Shared Sub FromDeclared(c As ResultColumn, declared As String)
        Dim t As String = If(declared, "").Trim().ToLowerInvariant()
        Dim args As String = ""
        Dim paren As Integer = t.IndexOf("("c)
        If paren >= 0 Then
            args = t.Substring(paren + 1).TrimEnd(")"c, " "c)
            t = t.Substring(0, paren).Trim()
        End If
        Dim words As String() = t.Split(" "c)
        Select Case words(0)
            Case "int", "integer", "mediumint" : c.Kind = ColKind.Int4
            Case "bigint" : c.Kind = ColKind.Int8
            Case "smallint" : c.Kind = ColKind.Int2
            Case "tinyint" : c.Kind = ColKind.Int1
            Case "float", "double" : c.Kind = ColKind.Float8
            Case "real" : c.Kind = ColKind.Float4
            ' date, datetime2 and timestamp all go out as the 8-byte legacy datetime here, while
            ' SQL Server sends date and datetime2 as their own TDS types and treats timestamp as a
            ' binary rowversion.
            Case "datetime", "smalldatetime", "date", "datetime2", "timestamp" : c.Kind = ColKind.DateTime
            Case "bit", "boolean" : c.Kind = ColKind.Bit
            Case "money", "smallmoney" : c.Kind = ColKind.Money
            Case "decimal", "numeric"
                c.Kind = ColKind.Dec
                If args <> "" Then
                    Dim parts As String() = args.Split(","c)
                    Integer.TryParse(parts(0).Trim(), c.Precision)
                    If parts.Length > 1 Then Integer.TryParse(parts(1).Trim(), c.Scale)
                End If
                If c.Precision < 1 OrElse c.Precision > 38 Then c.Precision = 18
                If c.Scale < 0 OrElse c.Scale > c.Precision Then c.Scale = 0
            ' char and varchar are sent as UTF-16 nvarchar and uniqueidentifier as text here,
            ' whereas SQL Server sends varchar as single-byte varchar and uniqueidentifier as a
            ' 16-byte GUID type.
            Case "nvarchar", "varchar", "nchar", "char", "text", "ntext", "uniqueidentifier", "character", "clob"
                c.Kind = ColKind.NVarChar
                Dim length As Integer
                If Integer.TryParse(args, length) AndAlso length > 0 AndAlso length <= 4000 Then c.MaxBytes = length * 2
            Case "varbinary", "binary", "image", "blob" : c.Kind = ColKind.VarBinary
            Case Else : c.Kind = ColKind.Infer
        End Select
    End Sub

    Private Shared Sub Infer(c As ResultColumn, rows As List(Of Object()), i As Integer)
        Dim kind As ColKind = ColKind.Infer
        For Each row As Object() In rows
            Dim v As Object = row(i)
            Dim k As ColKind
            If v Is Nothing OrElse TypeOf v Is DBNull Then
                Continue For
            ElseIf TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                k = ColKind.Int4
            ElseIf TypeOf v Is Double OrElse TypeOf v Is Single Then
                k = ColKind.Float8
            ElseIf TypeOf v Is Decimal Then
                k = ColKind.Float8
            ElseIf TypeOf v Is DateTime Then
                k = ColKind.DateTime
            ElseIf TypeOf v Is Boolean Then
                k = ColKind.Bit
            ElseIf TypeOf v Is Byte() Then
                k = ColKind.VarBinary
            ElseIf RegularExpressions.Regex.IsMatch(v.ToString(), "^\d{4}-\d{2}-\d{2}( \d{2}:\d{2}:\d{2}(\.\d+)?)?$") Then
                k = ColKind.DateTime ' GETDATE(), a date cast or a MAX of dates
            Else
                k = ColKind.NVarChar
            End If
            If kind = ColKind.Infer OrElse kind = k Then
                kind = k
            ElseIf (kind = ColKind.Int4 AndAlso k = ColKind.Float8) OrElse (kind = ColKind.Float8 AndAlso k = ColKind.Int4) Then
                kind = ColKind.Float8
            ElseIf (kind = ColKind.DateTime AndAlso k = ColKind.NVarChar) OrElse (kind = ColKind.NVarChar AndAlso k = ColKind.DateTime) Then
                kind = ColKind.NVarChar
            Else
                kind = ColKind.NVarChar
            End If
        Next
        c.Kind = If(kind = ColKind.Infer, ColKind.Int4, kind)
    End Sub

    Public Sub Write(w As TdsWriter, collation As Byte())
        w.U8(&H81)
        w.U16(Columns.Count)
        For Each c As ResultColumn In Columns
            w.I32(0)
            ' The same flags go out for every column, so each is reported nullable whatever the
            ' schema declares, unlike SQL Server, which clears the nullable flag for NOT NULL
            ' columns.
            w.U16(&H9)
            Select Case c.Kind
                Case ColKind.Int1 : w.U8(&H26) : w.U8(1)
                Case ColKind.Int2 : w.U8(&H26) : w.U8(2)
                Case ColKind.Int4 : w.U8(&H26) : w.U8(4)
                Case ColKind.Int8 : w.U8(&H26) : w.U8(8)
                Case ColKind.Float4 : w.U8(&H6D) : w.U8(4)
                Case ColKind.Float8 : w.U8(&H6D) : w.U8(8)
                Case ColKind.DateTime : w.U8(&H6F) : w.U8(8)
                Case ColKind.Bit : w.U8(&H68) : w.U8(1)
                Case ColKind.Money : w.U8(&H6E) : w.U8(8)
                ' Decimals always declare 17 bytes here, while SQL Server uses 5, 9, 13 or 17
                ' bytes for precisions up to 9, 19, 28 and 38.
                Case ColKind.Dec : w.U8(&H6A) : w.U8(17) : w.U8(c.Precision) : w.U8(c.Scale)
                ' Varbinary always reports a maximum of 8000 bytes here, and text without a length
                ' 8000 too, where SQL Server reports the declared length, or 0xFFFF for max types.
                Case ColKind.VarBinary : w.U8(&HA5) : w.U16(8000)
                Case Else : w.U8(&HE7) : w.U16(c.MaxBytes) : w.Bytes(collation)
            End Select
            w.BVarChar(c.Name)
        Next
        For Each row As Object() In Rows
            w.U8(&HD1)
            For i As Integer = 0 To Columns.Count - 1
                WriteValue(w, Columns(i), row(i))
            Next
        Next
    End Sub

    Private Shared Sub WriteValue(w As TdsWriter, c As ResultColumn, v As Object)
        Dim isNull As Boolean = v Is Nothing OrElse TypeOf v Is DBNull
        Try
            Select Case c.Kind
                Case ColKind.Int1, ColKind.Int2, ColKind.Int4, ColKind.Int8
                    Dim size As Integer = If(c.Kind = ColKind.Int1, 1, If(c.Kind = ColKind.Int2, 2, If(c.Kind = ColKind.Int4, 4, 8)))
                    If isNull Then
                        w.U8(0)
                        Return
                    End If
                    Dim n As Long = ToLong(v)
                    w.U8(size)
                    Select Case size
                        ' A tinyint or smallint value out of range is cut to its low bits here, so
                        ' 300 in a tinyint column goes out as 44, where SQL Server would raise an
                        ' overflow error.
                        Case 1 : w.U8(CInt(n And &HFF))
                        Case 2 : w.U16(CInt(n And &HFFFF))
                        Case 4 : w.I32(CInt(n))
                        Case Else : w.I64(n)
                    End Select
                Case ColKind.Float4, ColKind.Float8
                    If isNull Then
                        w.U8(0)
                        Return
                    End If
                    Dim d As Double = ToDouble(v)
                    If c.Kind = ColKind.Float4 Then
                        w.U8(4) : w.F32(CSng(d))
                    Else
                        w.U8(8) : w.F64(d)
                    End If
                Case ColKind.DateTime
                    Dim d As DateTime
                    If isNull OrElse Not ToDate(v, d) Then
                        w.U8(0)
                        Return
                    End If
                    Dim days As Integer = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                    Dim ticks As Long = CLng(Math.Round(d.TimeOfDay.Ticks * 3.0 / 100000.0))
                    If ticks >= 25920000 Then
                        days += 1
                        ticks = 0
                    End If
                    w.U8(8) : w.I32(days) : w.I32(CInt(CUInt(ticks)))
                Case ColKind.Bit
                    If isNull Then
                        w.U8(0)
                        Return
                    End If
                    w.U8(1) : w.U8(If(ToBool(v), 1, 0))
                Case ColKind.Money
                    If isNull Then
                        w.U8(0)
                        Return
                    End If
                    Dim units As Long = CLng(Decimal.Round(ToDecimal(v) * 10000D))
                    w.U8(8) : w.I32(CInt(units >> 32)) : w.I32(BitConverter.ToInt32(BitConverter.GetBytes(units), 0))
                Case ColKind.Dec
                    If isNull Then
                        w.U8(0)
                        Return
                    End If
                    Dim value As Decimal = Decimal.Round(ToDecimal(v), c.Scale)
                    Dim scaled As Decimal = Decimal.Truncate(Math.Abs(value) * CDec(Math.Pow(10, c.Scale)))
                    Dim bits As Integer() = Decimal.GetBits(scaled)
                    w.U8(17) : w.U8(If(value >= 0, 1, 0))
                    w.I32(bits(0)) : w.I32(bits(1)) : w.I32(bits(2)) : w.I32(0)
                Case ColKind.VarBinary
                    If isNull Then
                        w.U16(&HFFFF)
                        Return
                    End If
                    Dim b As Byte() = If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.UTF8.GetBytes(v.ToString()))
                    w.U16(b.Length) : w.Bytes(b)
                Case Else
                    If isNull Then
                        w.U16(&HFFFF)
                        Return
                    End If
                    Dim s As String
                    If TypeOf v Is DateTime Then
                        s = CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
                    ElseIf TypeOf v Is Double Then
                        s = CDbl(v).ToString("R", Globalization.CultureInfo.InvariantCulture)
                    ElseIf TypeOf v Is Boolean Then
                        s = If(CBool(v), "1", "0")
                    Else
                        s = Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
                    End If
                    Dim b As Byte() = Encoding.Unicode.GetBytes(s)
                    w.U16(b.Length) : w.Bytes(b)
            End Select
        Catch ex As Exception When Not isNull
            ' A value that cannot be converted to the column's type is sent as NULL here, whereas
            ' SQL Server fails the statement with a conversion error.
            WriteValue(w, c, DBNull.Value)
        End Try
    End Sub

    Private Shared ReadOnly Inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

    Private Shared Function ToLong(v As Object) As Long
        If TypeOf v Is String Then Return CLng(Math.Round(Double.Parse(CStr(v), Inv)))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
        Return Convert.ToInt64(v, Inv)
    End Function

    Private Shared Function ToDouble(v As Object) As Double
        If TypeOf v Is String Then Return Double.Parse(CStr(v), Inv)
        Return Convert.ToDouble(v, Inv)
    End Function

    Private Shared Function ToDecimal(v As Object) As Decimal
        If TypeOf v Is String Then Return Decimal.Parse(CStr(v), Globalization.NumberStyles.Float, Inv)
        Return Convert.ToDecimal(v, Inv)
    End Function

    Private Shared Function ToBool(v As Object) As Boolean
        If TypeOf v Is String Then
            Dim s As String = CStr(v).Trim()
            Return s = "1" OrElse s.Equals("true", StringComparison.OrdinalIgnoreCase)
        End If
        Return Convert.ToDouble(v, Inv) <> 0
    End Function

    Private Shared Function ToDate(v As Object, ByRef d As DateTime) As Boolean
        If TypeOf v Is DateTime Then
            d = CDate(v)
            Return True
        End If
        If TypeOf v Is String Then
            Return DateTime.TryParse(CStr(v), Inv, Globalization.DateTimeStyles.None, d)
        End If
        If TypeOf v Is Double OrElse TypeOf v Is Long Then
            ' a Julian day number
            d = New DateTime(1899, 12, 30).AddDays(Convert.ToDouble(v) - 2415018.5)
            Return True
        End If
        Return False
    End Function
End Class
