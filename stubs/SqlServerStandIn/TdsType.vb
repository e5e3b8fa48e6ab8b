' Part of the SQL Server stand-in (see TdsServer.vb): SQL Server's column types on the wire, and
' how their values are kept in SQLite. A uniqueidentifier is kept as its lower-case text, a
' datetime as "yyyy-MM-dd HH:mm:ss.fffffff", a datetimeoffset as its UTC time in that form
' followed by its offset (so that text order is time order), a decimal as a REAL, a bit as 0 or 1.
Friend Enum TdsKind
    Guid
    Bit
    Int
    [Decimal]
    DateTime
    DateTimeOffset
    [Char]
    VarChar
    NVarChar
End Enum

Friend Class TdsType
    Public Kind As TdsKind
    ' Bytes of an int, characters of a string (-1 for max).
    Public Size As Integer
    Public Precision As Byte
    Public Scale As Byte

    Private Const DateTimeFormat As String = "yyyy-MM-dd HH:mm:ss.fffffff"
    Private Shared ReadOnly SqlBaseDate As New Date(1900, 1, 1)
    ' SQL_Latin1_General_CP1_CI_AS: LCID 1033, case-insensitive, sort order 52 (code page 1252).
    Friend Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)

    Private ReadOnly Property IsString As Boolean
        Get
            Return Kind = TdsKind.Char OrElse Kind = TdsKind.VarChar OrElse Kind = TdsKind.NVarChar
        End Get
    End Property

    ' A column's type from the type it was declared with, e.g. "varchar(40)" or "decimal(4,1)".
    Friend Shared Function Parse(declared As String) As TdsType
        Dim match = Regex.Match(declared.Trim().ToLowerInvariant(), "^(\w+)\s*(?:\(\s*(-?\d+)\s*(?:,\s*(\d+)\s*)?\))?$")
        Dim name = match.Groups(1).Value
        Dim first = If(match.Groups(2).Success, Integer.Parse(match.Groups(2).Value, CultureInfo.InvariantCulture), -1)
        Dim second = If(match.Groups(3).Success, Integer.Parse(match.Groups(3).Value, CultureInfo.InvariantCulture), 0)
        Select Case name
            Case "uniqueidentifier" : Return New TdsType With {.Kind = TdsKind.Guid}
            Case "bit" : Return New TdsType With {.Kind = TdsKind.Bit}
            Case "tinyint" : Return New TdsType With {.Kind = TdsKind.Int, .Size = 1}
            Case "smallint" : Return New TdsType With {.Kind = TdsKind.Int, .Size = 2}
            Case "int" : Return New TdsType With {.Kind = TdsKind.Int, .Size = 4}
            Case "decimal" : Return New TdsType With {.Kind = TdsKind.Decimal, .Precision = CByte(If(first < 0, 18, first)), .Scale = CByte(second)}
            Case "datetime" : Return New TdsType With {.Kind = TdsKind.DateTime}
            Case "datetimeoffset" : Return New TdsType With {.Kind = TdsKind.DateTimeOffset, .Scale = CByte(If(first < 0, 7, first))}
            Case "char" : Return New TdsType With {.Kind = TdsKind.Char, .Size = If(first < 0, 1, first)}
            Case "varchar" : Return New TdsType With {.Kind = TdsKind.VarChar, .Size = If(first < 0 OrElse first > 8000, -1, first)}
            ' Any other declared type, such as float, bigint or date, is reported as nvarchar(max)
            ' here, whereas SQL Server reports the column's own type.
            Case Else : Return New TdsType With {.Kind = TdsKind.NVarChar, .Size = If(first < 0 OrElse first > 4000, -1, first)}
        End Select
    End Function

    ' The type of a computed column, from the values SQLite gave for it (COUNT gives an int).
    Friend Shared Function FromValues(values As IEnumerable(Of Object)) As TdsType
        Dim present = values.Where(Function(v) Not TypeOf v Is DBNull).ToList()
        If present.All(Function(v) TypeOf v Is Long) Then
            Dim fitsInt = present.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue)
            Return New TdsType With {.Kind = TdsKind.Int, .Size = If(fitsInt, 4, 8)}
        End If
        ' A computed column whose values are not all integers comes out as nvarchar(max) here,
        ' whereas SQL Server types it from the expression.
        Return New TdsType With {.Kind = TdsKind.NVarChar, .Size = -1}
    End Function

    ' TYPE_INFO of a COLMETADATA column.
    Friend Sub WriteTypeInfo(w As BinaryWriter)
        Select Case Kind
            Case TdsKind.Guid : w.Write(New Byte() {&H24, 16})
            Case TdsKind.Bit : w.Write(New Byte() {&H68, 1})
            Case TdsKind.Int : w.Write(New Byte() {&H26, CByte(Size)})
            Case TdsKind.Decimal : w.Write(New Byte() {&H6A, 17, Precision, Scale})
            Case TdsKind.DateTime : w.Write(New Byte() {&H6F, 8})
            Case TdsKind.DateTimeOffset : w.Write(New Byte() {&H2B, Scale})
            Case Else
                w.Write(If(Kind = TdsKind.Char, CByte(&HAF), If(Kind = TdsKind.VarChar, CByte(&HA7), CByte(&HE7))))
                w.Write(If(Size < 0, UShort.MaxValue, CUShort(If(Kind = TdsKind.NVarChar, Size * 2, Size))))
                w.Write(Collation)
        End Select
    End Sub

    ' A ROW value of this type, from the value SQLite kept.
    Friend Sub WriteValue(w As BinaryWriter, value As Object)
        If IsString Then
            Dim text = If(TypeOf value Is DBNull, Nothing, If(Kind = TdsKind.NVarChar, Encoding.Unicode, Ansi).GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture)))
            If Size >= 0 Then
                w.Write(If(text Is Nothing, UShort.MaxValue, CUShort(text.Length)))
                If text IsNot Nothing Then w.Write(text)
            ElseIf text Is Nothing Then
                w.Write(ULong.MaxValue)
            Else
                ' PLP: the total length, one chunk, and the zero-length terminator.
                w.Write(CULng(text.Length))
                If text.Length > 0 Then
                    w.Write(text.Length)
                    w.Write(text)
                End If
                w.Write(0)
            End If
            Return
        End If
        If TypeOf value Is DBNull Then
            w.Write(CByte(0))
            Return
        End If
        Dim data As Byte()
        Select Case Kind
            Case TdsKind.Guid : data = Global.System.Guid.Parse(CStr(value)).ToByteArray()
            Case TdsKind.Bit : data = {If(Convert.ToInt64(value) <> 0, CByte(1), CByte(0))}
            Case TdsKind.Int : data = BitConverter.GetBytes(Convert.ToInt64(value)).Take(Size).ToArray()
            Case TdsKind.Decimal : data = DecimalBytes(Convert.ToDecimal(value, CultureInfo.InvariantCulture))
            Case TdsKind.DateTime : data = DateTimeBytes(ParseDateTime(Convert.ToString(value, CultureInfo.InvariantCulture)))
            Case Else : data = DateTimeOffsetBytes(ParseDateTimeOffset(Convert.ToString(value, CultureInfo.InvariantCulture)))
        End Select
        w.Write(CByte(data.Length))
        w.Write(data)
    End Sub

    ' Sign byte and 16-byte magnitude of the value at this type's scale.
    Private Function DecimalBytes(value As Decimal) As Byte()
        Dim scaled = New BigInteger(Math.Round(value * CDec(Math.Pow(10, Scale)), MidpointRounding.AwayFromZero))
        Dim magnitude = BigInteger.Abs(scaled).ToByteArray()
        Dim data(16) As Byte
        data(0) = If(scaled.Sign < 0, CByte(0), CByte(1))
        Array.Copy(magnitude, 0, data, 1, Math.Min(magnitude.Length, 16))
        Return data
    End Function

    ' Days since 1900-01-01 and 1/300 seconds since midnight.
    Private Shared Function DateTimeBytes(value As Date) As Byte()
        Dim ticks300 = CUInt(Math.Round(value.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
        Return BitConverter.GetBytes(CInt((value.Date - SqlBaseDate).TotalDays)).Concat(BitConverter.GetBytes(ticks300)).ToArray()
    End Function

    ' UTC time of day in units of 10^-scale seconds, UTC days since 0001-01-01, offset minutes.
    Private Function DateTimeOffsetBytes(value As DateTimeOffset) As Byte()
        Dim utc = value.UtcDateTime
        Dim units = utc.TimeOfDay.Ticks \ CLng(Math.Pow(10, 7 - Scale))
        Dim timeLength = If(Scale <= 2, 3, If(Scale <= 4, 4, 5))
        Return BitConverter.GetBytes(units).Take(timeLength) _
            .Concat(BitConverter.GetBytes(CInt(utc.Date.Ticks \ TimeSpan.TicksPerDay)).Take(3)) _
            .Concat(BitConverter.GetBytes(CShort(value.Offset.TotalMinutes))).ToArray()
    End Function

    Friend Shared Function ParseDateTime(text As String) As Date
        Return Date.Parse(text, CultureInfo.InvariantCulture)
    End Function

    Friend Shared Function IsStoredDateTimeOffset(text As String) As Boolean
        Return Regex.IsMatch(text, " [+-]\d\d:\d\d$")
    End Function

    Friend Shared Function ParseDateTimeOffset(text As String) As DateTimeOffset
        Dim utc = ParseDateTime(text.Substring(0, text.Length - 7))
        Dim offset = TimeSpan.Parse(text.Substring(text.Length - 5), CultureInfo.InvariantCulture)
        Return New DateTimeOffset(utc, TimeSpan.Zero).ToOffset(If(text(text.Length - 6) = "-"c, offset.Negate(), offset))
    End Function

    Private Shared Function FormatDateTimeOffset(value As DateTimeOffset) As String
        Return value.UtcDateTime.ToString(DateTimeFormat, CultureInfo.InvariantCulture) & " " & value.ToString("zzz", CultureInfo.InvariantCulture)
    End Function

    ' Reads an RPC parameter's TYPE_INFO and value, and gives the value as SQLite keeps it.
    Friend Shared Function ReadParameterValue(r As TdsReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H24, &H6F ' INTN, BITN, GUID, DATETIMN
                r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim data = r.ReadBytes(length)
                Select Case type
                    Case &H24 : Return New Guid(data).ToString("D")
                    Case &H6F
                        Dim ticks = BitConverter.ToUInt32(data, 4) * TimeSpan.TicksPerSecond \ 300
                        Return SqlBaseDate.AddDays(BitConverter.ToInt32(data, 0)).AddTicks(ticks).ToString(DateTimeFormat, CultureInfo.InvariantCulture)
                    Case Else
                        Select Case length
                            Case 1 : Return CLng(data(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(data, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(data, 0))
                            Case Else : Return BitConverter.ToInt64(data, 0)
                        End Select
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                r.ReadByte()
                r.ReadByte()
                Dim scale = r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive = r.ReadByte() = 1
                Dim magnitude = New BigInteger(r.ReadBytes(length - 1).Concat({CByte(0)}).ToArray())
                Dim value = CDec(magnitude) / CDec(Math.Pow(10, scale))
                ' Decimal parameters are kept as Double here, so values past about 15 significant
                ' digits lose digits that SQL Server's exact decimal keeps.
                Return CDbl(If(positive, value, -value))
            Case &H2B ' DATETIMEOFFSETN
                Dim scale = r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim data = r.ReadBytes(length)
                Dim units(7) As Byte
                Array.Copy(data, units, length - 5)
                Dim days(3) As Byte
                Array.Copy(data, length - 5, days, 0, 3)
                Dim utc = New Date(BitConverter.ToInt32(days, 0) * TimeSpan.TicksPerDay + BitConverter.ToInt64(units, 0) * CLng(Math.Pow(10, 7 - scale)))
                Dim offset = TimeSpan.FromMinutes(BitConverter.ToInt16(data, length - 2))
                Return FormatDateTimeOffset(New DateTimeOffset(utc, TimeSpan.Zero).ToOffset(offset))
            Case &HA7, &HAF, &HE7 ' BIGVARCHAR, BIGCHAR, NVARCHAR
                Dim maxLength = r.ReadUInt16()
                r.ReadBytes(5)
                Dim data = If(maxLength = UShort.MaxValue, r.ReadPlp(), r.ReadUShortLengthBytes())
                If data Is Nothing Then Return DBNull.Value
                Return If(type = &HE7, Encoding.Unicode, Ansi).GetString(data)
            Case Else
                ' SQL Server accepts every parameter type. Here float (0x6D), varbinary (0xA5),
                ' and the date and time types other than datetime and datetimeoffset throw
                ' instead.
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2") & " is not supported by the stand-in")
        End Select
    End Function

End Class
