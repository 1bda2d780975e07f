' SQL Server stand-in over PostgreSQL, written for this program: one column (or output parameter) as SQL Server
' describes it on the wire, and how its values are written: int/bigint (INTN), decimal (DECIMALN), nvarchar,
' datetime (DATETIMN), bit (BITN) and float (FLTN).
Public Class TdsColumn

    Public Enum Kind
        Int
        [Decimal]
        NVarChar
        DateTime
        Bit
        Float
    End Enum

    Public Name As String
    Public Type As Kind
    Public Size As Integer          ' bytes of INTN / FLTN
    Public Scale As Integer         ' DECIMALN
    Public MaxChars As Integer      ' nvarchar; over 4000 is nvarchar(max)

    Private Shared ReadOnly Epoch As New Date(1900, 1, 1)

    ''' <summary>The column for a .NET field type read from PostgreSQL, sized from the values it holds.</summary>
    Public Shared Function ForField(name As String, fieldType As Type, rows As List(Of Object()), index As Integer) As TdsColumn
        Dim c As New TdsColumn With {.Name = name}
        If fieldType Is GetType(Integer) OrElse fieldType Is GetType(Short) OrElse fieldType Is GetType(Byte) Then
            c.Type = Kind.Int : c.Size = 4
        ElseIf fieldType Is GetType(Long) Then
            c.Type = Kind.Int : c.Size = 8
        ElseIf fieldType Is GetType(Decimal) Then
            c.Type = Kind.Decimal
            For Each r In rows
                If TypeOf r(index) Is Decimal Then c.Scale = Math.Max(c.Scale, DecimalScale(CDec(r(index))))
            Next
        ElseIf fieldType Is GetType(Date) OrElse fieldType Is GetType(DateTimeOffset) OrElse fieldType Is GetType(DateOnly) Then
            ' Date-only and offset fields go out as datetime, where SQL Server would send a date
            ' or datetimeoffset type; an offset value is first shifted to local time in
            ' WriteValue.
            c.Type = Kind.DateTime
        ElseIf fieldType Is GetType(Boolean) Then
            c.Type = Kind.Bit
        ElseIf fieldType Is GetType(Double) Then
            c.Type = Kind.Float : c.Size = 8
        ElseIf fieldType Is GetType(Single) Then
            c.Type = Kind.Float : c.Size = 4
        Else
            ' Every field type not matched above is sent as nvarchar text, where SQL Server would
            ' use a matching type of its own.
            c.Type = Kind.NVarChar
            For Each r In rows
                If r(index) IsNot Nothing AndAlso r(index) IsNot DBNull.Value Then
                    c.MaxChars = Math.Max(c.MaxChars, AsText(r(index)).Length)
                End If
            Next
        End If
        Return c
    End Function

    Public Shared Function DecimalScale(d As Decimal) As Integer
        Return (Decimal.GetBits(d)(3) >> 16) And &HFF
    End Function

    Public Shared Function AsText(v As Object) As String
        If TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(Nothing, CultureInfo.InvariantCulture)
        Return v.ToString()
    End Function

    Public Sub WriteTypeInfo(w As TdsWriter)
        Select Case Type
            Case Kind.Int
                w.U8(&H26) : w.U8(Size)
            Case Kind.Decimal
                ' Decimal columns always report precision 38 and the largest scale among the
                ' fetched values, where SQL Server reports the column's declared precision and
                ' scale.
                w.U8(&H6A) : w.U8(17) : w.U8(38) : w.U8(Scale)
            Case Kind.NVarChar
                w.U8(&HE7)
                ' The declared length is always 8000 bytes, or max once some value is longer than
                ' 4000 characters, rather than the declared column length that SQL Server sends.
                w.U16(If(MaxChars > 4000, &HFFFF, 8000))
                w.Bytes(TdsWriter.Collation)
            Case Kind.DateTime
                w.U8(&H6F) : w.U8(8)
            Case Kind.Bit
                w.U8(&H68) : w.U8(1)
            Case Kind.Float
                w.U8(&H6D) : w.U8(Size)
        End Select
    End Sub

    Public Sub WriteValue(w As TdsWriter, v As Object)
        Dim isNull = v Is Nothing OrElse v Is DBNull.Value
        Select Case Type
            Case Kind.Int
                If isNull Then w.U8(0) : Return
                w.U8(Size)
                If Size = 8 Then w.I64(Convert.ToInt64(v, CultureInfo.InvariantCulture)) Else w.I32(Convert.ToInt32(v, CultureInfo.InvariantCulture))
            Case Kind.Decimal
                If isNull Then w.U8(0) : Return
                Dim d = Convert.ToDecimal(v, CultureInfo.InvariantCulture)
                Dim bits = Decimal.GetBits(d)
                Dim mag = (New BigInteger(bits(2) And &HFFFFFFFFL) << 64) + (New BigInteger(bits(1) And &HFFFFFFFFL) << 32) +
                          New BigInteger(bits(0) And &HFFFFFFFFL)
                Dim s = DecimalScale(d)
                If s < Scale Then
                    mag *= BigInteger.Pow(10, Scale - s)
                ElseIf s > Scale Then
                    mag = BigInteger.Divide(mag + BigInteger.Pow(10, s - Scale) / 2, BigInteger.Pow(10, s - Scale))
                End If
                w.U8(17)
                w.U8(If(d < 0, 0, 1))
                Dim b = mag.ToByteArray()
                Dim buf(15) As Byte
                Array.Copy(b, buf, Math.Min(16, b.Length))
                w.Bytes(buf)
            Case Kind.NVarChar
                Dim data = If(isNull, Nothing, Encoding.Unicode.GetBytes(AsText(v)))
                If MaxChars > 4000 Then
                    If isNull Then w.I64(-1) : Return
                    w.I64(data.Length)
                    If data.Length > 0 Then w.I32(data.Length) : w.Bytes(data)
                    w.I32(0)
                Else
                    If isNull Then w.U16(&HFFFF) : Return
                    w.U16(data.Length) : w.Bytes(data)
                End If
            Case Kind.DateTime
                If isNull Then w.U8(0) : Return
                Dim dt As Date
                If TypeOf v Is DateTimeOffset Then
                    dt = DirectCast(v, DateTimeOffset).LocalDateTime
                ElseIf TypeOf v Is DateOnly Then
                    dt = DirectCast(v, DateOnly).ToDateTime(TimeOnly.MinValue)
                ElseIf TypeOf v Is String Then
                    dt = Date.Parse(CStr(v), CultureInfo.InvariantCulture)
                Else
                    dt = CDate(v)
                    If dt.Kind = DateTimeKind.Utc Then dt = dt.ToLocalTime()
                End If
                Dim days = CInt((dt.Date - Epoch).TotalDays)
                Dim ticks = CLng(Math.Round(dt.TimeOfDay.Ticks / 10000D * 0.3D))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                w.U8(8) : w.I32(days) : w.U32(CUInt(ticks))
            Case Kind.Bit
                If isNull Then w.U8(0) : Return
                w.U8(1)
                w.U8(If(ToBool(v), 1, 0))
            Case Kind.Float
                If isNull Then w.U8(0) : Return
                w.U8(Size)
                If Size = 4 Then
                    w.Bytes(BitConverter.GetBytes(Convert.ToSingle(v, CultureInfo.InvariantCulture)))
                Else
                    w.Bytes(BitConverter.GetBytes(Convert.ToDouble(v, CultureInfo.InvariantCulture)))
                End If
        End Select
    End Sub

    Private Shared Function ToBool(v As Object) As Boolean
        If TypeOf v Is Boolean Then Return CBool(v)
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim().ToLowerInvariant()
            Return s = "1" OrElse s = "t" OrElse s = "true" OrElse s = "y"
        End If
        Return Convert.ToDouble(v, CultureInfo.InvariantCulture) <> 0
    End Function

End Class
