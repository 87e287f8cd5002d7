' A stand-in for Microsoft SQL Server, for running and testing this library: TDS data types, read from
' RPC parameters, written in COLMETADATA and ROW tokens, and their storage form in SQLite.
Imports System.Globalization
Imports System.Numerics

''' <summary>One result column and its TDS type.</summary>
Friend Class Column
    Public Name As String
    Public Type As Byte
    Public Length As Integer ' byte length; -1 for (max), sent as PLP
    Public Precision As Byte
    Public Scale As Byte
    Public Padded As Boolean ' char(n), nchar(n)
End Class

Friend Module TdsTypes
    Public Const GUIDN As Byte = &H24, INTN As Byte = &H26, BITN As Byte = &H68, FLTN As Byte = &H6D, MONEYN As Byte = &H6E
    Public Const DATETIMN As Byte = &H6F, DECIMALN As Byte = &H6A, NUMERICN As Byte = &H6C, DATEN As Byte = &H28
    Public Const TIMEN As Byte = &H29, DATETIME2N As Byte = &H2A, DATETIMEOFFSETN As Byte = &H2B
    Public Const BIGVARCHAR As Byte = &HA7, BIGCHAR As Byte = &HAF, NVARCHAR As Byte = &HE7, NCHAR As Byte = &HEF
    Public Const BIGVARBINARY As Byte = &HA5, BIGBINARY As Byte = &HAD, TEXT As Byte = &H23, NTEXT As Byte = &H63, IMAGE As Byte = &H22

    ''' <summary>SQL_Latin1_General_CP1_CI_AS.</summary>
    Public ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public ReadOnly Ansi As Encoding = GetAnsi()
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private ReadOnly Base1900 As New DateTime(1900, 1, 1)

    Private Function GetAnsi() As Encoding
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Return Encoding.GetEncoding(1252)
    End Function

    ''' <summary>The form a parameter value is stored and compared in: GUIDs as upper-case text, dates as ISO text, bits as 0/1.</summary>
    Function ToStorage(value As Object) As Object
        If value Is Nothing Then Return DBNull.Value
        If TypeOf value Is Guid Then Return DirectCast(value, Guid).ToString("D").ToUpperInvariant()
        If TypeOf value Is Boolean Then Return If(CBool(value), 1L, 0L)
        If TypeOf value Is DateTime Then Return DirectCast(value, DateTime).ToString("yyyy-MM-dd HH:mm:ss.FFF", Inv)
        If TypeOf value Is DateTimeOffset Then
            Dim d = DirectCast(value, DateTimeOffset)
            ' Zero offset is left out, so that values compare equal to the data files' 'yyyy-MM-dd HH:mm:ss'.
            Return d.ToString("yyyy-MM-dd HH:mm:ss.FFFFFFF", Inv) & If(d.Offset = TimeSpan.Zero, "", d.ToString(" zzz", Inv))
        End If
        If TypeOf value Is Decimal Then
            Dim m = DirectCast(value, Decimal)
            ' A whole number that fits 64 bits (a card number) stays exact; other decimals go as REAL.
            If m = Decimal.Truncate(m) AndAlso m >= Long.MinValue AndAlso m <= Long.MaxValue Then Return CLng(m)
            Return CDbl(m)
        End If
        If TypeOf value Is TimeSpan Then Return DirectCast(value, TimeSpan).ToString("c", Inv)
        Return value
    End Function

    ''' <summary>The TDS type a declared schema type gives (as SqlText writes it: varchar_10, decimal_18_2); Nothing if none.</summary>
    Function FromDeclared(declared As String) As Column
        If declared Is Nothing OrElse {"INTEGER", "REAL", "TEXT", "BLOB"}.Contains(declared) Then Return Nothing
        Dim parts = declared.ToLowerInvariant().Split("_"c)
        Dim size = If(parts.Length > 1, If(parts(1) = "max", -1, Integer.Parse(parts(1))), 0)
        Select Case parts(0)
            Case "uniqueidentifier" : Return New Column With {.Type = GUIDN, .Length = 16}
            Case "bit" : Return New Column With {.Type = BITN, .Length = 1}
            Case "tinyint" : Return New Column With {.Type = INTN, .Length = 1}
            Case "smallint" : Return New Column With {.Type = INTN, .Length = 2}
            Case "int" : Return New Column With {.Type = INTN, .Length = 4}
            Case "bigint" : Return New Column With {.Type = INTN, .Length = 8}
            ' date and smalldatetime both go as 8-byte datetime. SQL Server sends date as its own
            ' type and smalldatetime in 4 bytes.
            Case "datetime", "smalldatetime", "date" : Return New Column With {.Type = DATETIMN, .Length = 8}
            ' The scale is always 7 here, unlike SQL Server, which sends the column's declared
            ' scale.
            Case "datetimeoffset" : Return New Column With {.Type = DATETIMEOFFSETN, .Scale = 7}
            Case "money", "smallmoney" : Return New Column With {.Type = MONEYN, .Length = 8}
            ' real goes as an 8-byte float, so the client reads a Double where SQL Server's 4-byte
            ' real gives a Single.
            Case "float", "real" : Return New Column With {.Type = FLTN, .Length = 8}
            Case "decimal", "numeric"
                Dim precision = If(parts.Length > 1, size, 18)
                Dim scale = If(parts.Length > 2, Integer.Parse(parts(2)), 0)
                Return New Column With {.Type = DECIMALN, .Precision = CByte(precision), .Scale = CByte(scale),
                    .Length = If(precision <= 9, 5, If(precision <= 19, 9, If(precision <= 28, 13, 17)))}
            Case "char" : Return New Column With {.Type = BIGCHAR, .Length = size, .Padded = True}
            ' A varchar with no size is reported as 8000 bytes here; in a SQL Server table
            ' definition it means varchar(1).
            Case "varchar" : Return New Column With {.Type = BIGVARCHAR, .Length = If(parts.Length > 1, size, 8000)}
            Case "nchar" : Return New Column With {.Type = NCHAR, .Length = size * 2, .Padded = True}
            Case "nvarchar" : Return New Column With {.Type = NVARCHAR, .Length = If(size < 0, -1, If(parts.Length > 1, size * 2, 8000))}
            Case "text" : Return New Column With {.Type = BIGVARCHAR, .Length = -1}
            ' binary(n) goes as varbinary and is never zero-padded to n bytes, as SQL Server pads
            ' it.
            Case "varbinary", "binary" : Return New Column With {.Type = BIGVARBINARY, .Length = If(size < 0 OrElse parts.Length = 1, -1, size)}
        End Select
        ' Other declared types, such as datetime2 or time, get no type here and are typed by
        ' FromValues. A column stored as text then reaches the client as nvarchar rather than its
        ' SQL Server type.
        Return Nothing
    End Function

    ''' <summary>The TDS type for a column with no declared type (an expression), from its values.</summary>
    Function FromValues(values As IEnumerable(Of Object)) As Column
        Dim hasText = False, hasBlob = False, hasReal = False, hasLong = False, longest = 0
        For Each v In values
            If TypeOf v Is String Then
                hasText = True
                longest = Math.Max(longest, CStr(v).Length)
            ElseIf TypeOf v Is Byte() Then
                hasBlob = True
            ElseIf TypeOf v Is Double Then
                hasReal = True
            ElseIf TypeOf v Is Long AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then
                hasLong = True
            End If
        Next
        If hasText Then Return New Column With {.Type = NVARCHAR, .Length = If(longest > 4000, -1, 8000)}
        If hasBlob Then Return New Column With {.Type = BIGVARBINARY, .Length = -1}
        If hasReal Then Return New Column With {.Type = FLTN, .Length = 8}
        Return New Column With {.Type = INTN, .Length = If(hasLong, 8, 4)}
    End Function

    Sub WriteTypeInfo(o As TdsBuffer, c As Column)
        o.U8(c.Type)
        Select Case c.Type
            Case DECIMALN
                o.U8(c.Length) : o.U8(c.Precision) : o.U8(c.Scale)
            Case DATETIMEOFFSETN
                o.U8(c.Scale)
            Case BIGVARCHAR, BIGCHAR, NVARCHAR, NCHAR
                o.U16(If(c.Length < 0, &HFFFF, c.Length))
                o.Bytes(Collation)
            Case BIGVARBINARY
                o.U16(If(c.Length < 0, &HFFFF, c.Length))
            Case Else
                o.U8(c.Length)
        End Select
    End Sub

    ''' <summary>One value of a ROW token, converted from its SQLite form to the column's type.</summary>
    Sub WriteValue(o As TdsBuffer, c As Column, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.Type
            Case BIGVARCHAR, BIGCHAR, NVARCHAR, NCHAR, BIGVARBINARY
                Dim data As Byte() = Nothing
                If Not isNull Then
                    If c.Type = BIGVARBINARY Then
                        data = If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.UTF8.GetBytes(Convert.ToString(v, Inv)))
                    Else
                        Dim s = Convert.ToString(v, Inv)
                        Dim unicode = c.Type = NVARCHAR OrElse c.Type = NCHAR
                        If c.Padded Then s = s.PadRight(If(unicode, c.Length \ 2, c.Length))
                        data = If(unicode, Encoding.Unicode.GetBytes(s), Ansi.GetBytes(s))
                    End If
                End If
                If c.Length < 0 Then
                    o.Plp(data)
                ElseIf data Is Nothing Then
                    o.U16(&HFFFF)
                Else
                    o.U16(data.Length) : o.Bytes(data)
                End If
                Return
        End Select
        If isNull Then
            o.U8(0)
            Return
        End If
        Select Case c.Type
            Case GUIDN
                o.U8(16)
                o.Bytes(If(TypeOf v Is Byte(), New Guid(DirectCast(v, Byte())), Guid.Parse(CStr(v))).ToByteArray())
            Case INTN
                o.U8(c.Length)
                o.Int(Convert.ToInt64(v, Inv), c.Length)
            Case BITN
                o.U8(1)
                o.U8(If(TypeOf v Is String, If(CStr(v).Equals("true", StringComparison.OrdinalIgnoreCase) OrElse CStr(v) = "1", 1, 0), If(Convert.ToInt64(v, Inv) <> 0, 1, 0)))
            Case FLTN
                o.U8(8)
                o.Bytes(BitConverter.GetBytes(Convert.ToDouble(v, Inv)))
            Case MONEYN
                Dim m = CLng(Math.Round(Convert.ToDecimal(v, Inv) * 10000D))
                o.U8(8)
                o.Int(m >> 32, 4)
                o.Int(m, 4)
            Case DATETIMN
                Dim d = If(TypeOf v Is String, DateTime.Parse(CStr(v), Inv), Convert.ToDateTime(v, Inv))
                ' Time is rounded to 1/300 s and capped at the day's last tick. For 23:59:59.999,
                ' 863999990000 ticks give 25919999.7, which rounds to 25920000 and is held at
                ' 25919999 (23:59:59.997). SQL Server instead rounds that value up to midnight of
                ' the next day.
                Dim t = Math.Min(CLng(Math.Round(d.TimeOfDay.Ticks * 3 / 100000.0)), 25919999L)
                o.U8(8)
                o.Int((d.Date - Base1900).Days, 4)
                o.Int(t, 4)
            Case DATETIMEOFFSETN
                Dim d = DateTimeOffset.Parse(CStr(v), Inv, DateTimeStyles.AssumeUniversal)
                Dim u = d.UtcDateTime
                o.U8(10)
                o.Int(u.TimeOfDay.Ticks, 5)
                o.Int((u.Date - DateTime.MinValue).Days, 3)
                o.Int(CLng(d.Offset.TotalMinutes), 2)
            Case DECIMALN
                Dim d = Math.Round(Convert.ToDecimal(v, Inv), c.Scale)
                Dim magnitude = New BigInteger(Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, c.Scale)))).ToByteArray()
                o.U8(c.Length)
                o.U8(If(d < 0, 0, 1))
                For k = 0 To c.Length - 2
                    o.U8(If(k < magnitude.Length, magnitude(k), 0))
                Next
        End Select
    End Sub

    ''' <summary>Reads one RPC parameter's TYPE_INFO and value into a CLR value (DBNull for NULL).</summary>
    Function ReadValue(r As TdsReader) As Object
        Dim type = r.U8()
        Select Case type
            Case GUIDN, INTN, BITN, FLTN, MONEYN, DATETIMN
                r.U8()
                Dim n = r.U8()
                If n = 0 Then Return DBNull.Value
                Select Case type
                    Case GUIDN : Return New Guid(r.Bytes(16))
                    Case BITN : Return r.U8() <> 0
                    Case INTN
                        Dim i = r.Int(n)
                        Return If(n = 1, CObj(CByte(i)), If(n = 2, CObj(CShort(If(i >= &H8000, i - &H10000, i))), If(n = 4, CObj(CInt(i)), CObj(i))))
                    Case FLTN : Return If(n = 4, CDbl(BitConverter.ToSingle(r.Bytes(4), 0)), BitConverter.ToDouble(r.Bytes(8), 0))
                    Case MONEYN
                        If n = 4 Then Return CDec(r.Int(4)) / 10000D
                        Dim hi = r.Int(4)
                        Dim lo = r.Int(4) And &HFFFFFFFFL
                        Return CDec((hi << 32) Or lo) / 10000D
                    Case Else ' DATETIMN
                        If n = 4 Then Return Base1900.AddDays(r.Int(2) And &HFFFF).AddMinutes(r.Int(2) And &HFFFF)
                        Dim days = r.Int(4)
                        Dim t = r.Int(4) And &HFFFFFFFFL
                        Return Base1900.AddDays(days).AddMilliseconds(Math.Round(t * 10 / 3.0))
                End Select
            Case DECIMALN, NUMERICN
                r.U8()
                r.U8()
                Dim scale = r.U8()
                Dim n = r.U8()
                If n = 0 Then Return DBNull.Value
                Dim positive = r.U8() = 1
                Dim magnitude = New BigInteger(r.Bytes(n - 1).Concat({CByte(0)}).ToArray())
                Dim d = CDec(magnitude) / CDec(Math.Pow(10, scale))
                Return If(positive, d, -d)
            Case DATEN
                Dim n = r.U8()
                If n = 0 Then Return DBNull.Value
                Return DateTime.MinValue.AddDays(r.Int(3))
            Case TIMEN, DATETIME2N, DATETIMEOFFSETN
                Dim scale = r.U8()
                Dim n = r.U8()
                If n = 0 Then Return DBNull.Value
                Dim timeLength = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim ticks = r.Int(timeLength) * CLng(Math.Pow(10, 7 - scale))
                If type = TIMEN Then Return New TimeSpan(ticks)
                Dim value = DateTime.MinValue.AddDays(r.Int(3)).AddTicks(ticks)
                If type = DATETIME2N Then Return value
                Dim minutes = r.Int(2)
                Dim offset = TimeSpan.FromMinutes(If(minutes >= &H8000, minutes - &H10000, minutes))
                Return New DateTimeOffset(value + offset, offset)
            Case BIGVARCHAR, BIGCHAR, NVARCHAR, NCHAR, BIGVARBINARY, BIGBINARY
                Dim maxLength = r.U16()
                ' The client's collation is skipped, and varchar values are always decoded with
                ' code page 1252, where SQL Server uses the code page of the sent collation.
                If type <> BIGVARBINARY AndAlso type <> BIGBINARY Then r.Bytes(5)
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = r.Plp()
                Else
                    Dim n = r.U16()
                    data = If(n = &HFFFF, Nothing, r.Bytes(n))
                End If
                Return Decode(type, data)
            Case TEXT, NTEXT, IMAGE
                r.Int(4)
                If type <> IMAGE Then r.Bytes(5)
                Dim n = r.Int(4)
                Return Decode(type, If(n < 0, Nothing, r.Bytes(CInt(n))))
        End Select
        ' Parameters of other types, such as xml or table-valued parameters, fail the request
        ' here, though SQL Server accepts them.
        Throw New NotSupportedException($"The stand-in does not read parameters of TDS type 0x{type:X2}.")
    End Function

    Private Function Decode(type As Byte, data As Byte()) As Object
        If data Is Nothing Then Return DBNull.Value
        Select Case type
            Case NVARCHAR, NCHAR, NTEXT : Return Encoding.Unicode.GetString(data)
            Case BIGVARCHAR, BIGCHAR, TEXT : Return Ansi.GetString(data)
        End Select
        Return data
    End Function
End Module

''' <summary>Builds a token stream (little-endian).</summary>
Friend Class TdsBuffer
    Public ReadOnly Data As New IO.MemoryStream()

    Sub U8(value As Integer)
        Data.WriteByte(CByte(value And &HFF))
    End Sub
    Sub U16(value As Integer)
        Int(value, 2)
    End Sub
    Sub Int(value As Long, length As Integer)
        For k = 0 To length - 1
            Data.WriteByte(CByte((value >> (8 * k)) And &HFF))
        Next
    End Sub
    Sub Bytes(value As Byte())
        Data.Write(value, 0, value.Length)
    End Sub
    Sub BVarChar(value As String)
        U8(value.Length)
        Bytes(Encoding.Unicode.GetBytes(value))
    End Sub
    Sub UsVarChar(value As String)
        U16(value.Length)
        Bytes(Encoding.Unicode.GetBytes(value))
    End Sub
    ''' <summary>A PLP value: total length, one chunk, terminator; Nothing is PLP NULL.</summary>
    Sub Plp(value As Byte())
        If value Is Nothing Then
            Int(-1, 8)
            Return
        End If
        Int(value.Length, 8)
        If value.Length > 0 Then
            Int(value.Length, 4)
            Bytes(value)
        End If
        Int(0, 4)
    End Sub
End Class

''' <summary>Reads a client message (little-endian).</summary>
Friend Class TdsReader
    Private ReadOnly data As Byte()
    Public Position As Integer

    Sub New(data As Byte())
        Me.data = data
    End Sub
    ReadOnly Property AtEnd As Boolean
        Get
            Return Position >= data.Length
        End Get
    End Property
    Function Peek() As Integer
        Return data(Position)
    End Function
    Function U8() As Integer
        Position += 1
        Return data(Position - 1)
    End Function
    Function U16() As Integer
        Return CInt(Int(2) And &HFFFF)
    End Function
    ''' <summary>A little-endian integer of 1 to 8 bytes, sign-extended from 4 and 8 bytes.</summary>
    Function Int(length As Integer) As Long
        Dim value As Long = 0
        For k = 0 To length - 1
            value = value Or (CLng(data(Position + k)) << (8 * k))
        Next
        Position += length
        If length = 4 AndAlso value >= &H80000000L Then Return value - &H100000000L
        Return value
    End Function
    Function Bytes(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(data, Position, result, 0, count)
        Position += count
        Return result
    End Function
    Function BVarChar() As String
        Dim n = U8()
        Return Encoding.Unicode.GetString(Bytes(n * 2))
    End Function
    ''' <summary>A PLP value (chunks up to a zero-length terminator); Nothing for PLP NULL.</summary>
    Function Plp() As Byte()
        If Int(8) = -1 Then Return Nothing
        Dim result As New IO.MemoryStream()
        Do
            Dim n = CInt(Int(4))
            If n = 0 Then Exit Do
            result.Write(Bytes(n), 0, n)
        Loop
        Return result.ToArray()
    End Function
End Class
