' Stand-in for SQL Server: the TDS types it reads from parameters and writes in results.

''' <summary>A TDS TYPE_INFO: the type byte, its length, precision, scale and collation.</summary>
Public Class TdsType
    Public Const GuidType As Byte = &H24
    Public Const IntN As Byte = &H26
    Public Const DateN As Byte = &H28
    Public Const DateTime2N As Byte = &H2A
    Public Const DateTimeOffsetN As Byte = &H2B
    Public Const BitN As Byte = &H68
    Public Const DecimalN As Byte = &H6A
    Public Const NumericN As Byte = &H6C
    Public Const FltN As Byte = &H6D
    Public Const DateTimeN As Byte = &H6F
    Public Const BigVarBinary As Byte = &HA5
    Public Const BigVarChar As Byte = &HA7
    Public Const BigBinary As Byte = &HAD
    Public Const BigChar As Byte = &HAF
    Public Const NVarChar As Byte = &HE7
    Public Const NChar As Byte = &HEF
    Public Const Text As Byte = &H23
    Public Const PlpLength As Integer = &HFFFF

    ''' <summary>SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case-insensitive, sort id 52.</summary>
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private Shared ReadOnly FixedLengths As New Dictionary(Of Byte, Integer) From {
        {&H1F, 0}, {&H30, 1}, {&H32, 1}, {&H34, 2}, {&H38, 4}, {&H7F, 8}, {&H3A, 4},
        {&H3B, 4}, {&H3C, 8}, {&H3D, 8}, {&H3E, 8}, {&H7A, 4}}

    Private Shared ReadOnly DateBase As New DateTime(1, 1, 1)
    Private Shared ReadOnly SqlDateBase As New DateTime(1900, 1, 1)

    Public TypeId As Byte
    Public Length As Integer
    Public Precision As Byte
    Public Scale As Byte

    Public Sub New(typeId As Byte, Optional length As Integer = 0, Optional precision As Byte = 0, Optional scale As Byte = 0)
        Me.TypeId = typeId
        Me.Length = length
        Me.Precision = precision
        Me.Scale = scale
    End Sub

    Public Shared Function ForString(isLong As Boolean) As TdsType
        Return New TdsType(NVarChar, If(isLong, PlpLength, 8000))
    End Function

    Public Shared Function ForBinary(isLong As Boolean) As TdsType
        Return New TdsType(BigVarBinary, If(isLong, PlpLength, 8000))
    End Function

    ''' <summary>The type this stand-in writes back for a type a client declared.</summary>
    Public Function Canonical() As TdsType
        ' Output parameters come back widened, such as money as decimal(19,4), datetime as
        ' datetime2(7) and varchar as nvarchar, whereas SQL Server returns each in the type the
        ' client declared.
        Select Case TypeId
            Case &H30 : Return New TdsType(IntN, 1)
            Case &H34 : Return New TdsType(IntN, 2)
            Case &H38 : Return New TdsType(IntN, 4)
            Case &H7F : Return New TdsType(IntN, 8)
            Case &H32 : Return New TdsType(BitN, 1)
            Case &H3B, &H3E : Return New TdsType(FltN, 8)
            Case &H3C, &H7A : Return New TdsType(DecimalN, 17, 19, 4)
            Case &H3A, &H3D, DateTimeN : Return New TdsType(DateTime2N, 0, 0, 7)
            Case IntN, BitN, GuidType, DateN : Return New TdsType(TypeId, Length)
            Case FltN : Return New TdsType(FltN, 8)
            Case DecimalN, NumericN : Return New TdsType(DecimalN, 17, Precision, Scale)
            Case DateTime2N, DateTimeOffsetN : Return New TdsType(TypeId, 0, 0, 7)
            Case BigVarBinary, BigBinary : Return ForBinary(Length = PlpLength OrElse Length > 8000)
            Case Else : Return ForString(Length = PlpLength OrElse Length > 8000)
        End Select
    End Function

    ''' <summary>Reads a TYPE_INFO as it stands in an RPC parameter.</summary>
    Public Shared Function Read(r As TdsReader) As TdsType
        Dim t As New TdsType(r.ReadByte())
        If FixedLengths.ContainsKey(t.TypeId) Then
            t.Length = FixedLengths(t.TypeId)
            Return t
        End If
        Select Case t.TypeId
            Case IntN, BitN, FltN, DateTimeN, GuidType
                t.Length = r.ReadByte()
            Case DecimalN, NumericN
                t.Length = r.ReadByte()
                t.Precision = r.ReadByte()
                t.Scale = r.ReadByte()
            Case DateN
                t.Length = 3
            Case DateTime2N, DateTimeOffsetN
                t.Scale = r.ReadByte()
            Case BigVarChar, BigChar, NVarChar, NChar
                t.Length = r.ReadUInt16()
                r.ReadBytes(5)
            Case BigVarBinary, BigBinary
                t.Length = r.ReadUInt16()
            Case Text
                t.Length = r.ReadInt32()
                r.ReadBytes(5)
            Case Else
                ' Time, ntext, image, xml, sql_variant, user-defined and table-valued parameters
                ' throw here, though SQL Server accepts them.
                Throw New NotSupportedException("TDS type 0x" & t.TypeId.ToString("X2") & " is not supported by the stand-in.")
        End Select
        Return t
    End Function

    Private ReadOnly Property IsUnicode As Boolean
        Get
            Return TypeId = NVarChar OrElse TypeId = NChar
        End Get
    End Property

    Private ReadOnly Property IsCharacter As Boolean
        Get
            Return IsUnicode OrElse TypeId = BigVarChar OrElse TypeId = BigChar OrElse TypeId = Text
        End Get
    End Property

    ''' <summary>Reads one value of this type; NULL gives DBNull.</summary>
    Public Function ReadValue(r As TdsReader) As Object
        Dim bytes As Byte()
        If FixedLengths.ContainsKey(TypeId) Then
            bytes = r.ReadBytes(Length)
            Return If(TypeId = &H1F, DBNull.Value, Decode(TypeId, bytes))
        End If
        Select Case TypeId
            Case BigVarChar, BigChar, NVarChar, NChar, BigVarBinary, BigBinary
                If Length = PlpLength Then
                    bytes = ReadPlp(r)
                Else
                    Dim size As Integer = r.ReadUInt16()
                    bytes = If(size = &HFFFF, Nothing, r.ReadBytes(size))
                End If
            Case Text
                Dim size As Integer = r.ReadInt32()
                bytes = If(size = -1, Nothing, r.ReadBytes(size))
            Case Else
                Dim size As Integer = r.ReadByte()
                bytes = If(size = 0, Nothing, r.ReadBytes(size))
        End Select
        If bytes Is Nothing Then Return DBNull.Value
        If IsCharacter Then
            ' Non-Unicode text is always decoded as code page 1252, ignoring the collation bytes
            ' that Read skips, whereas SQL Server uses the code page of the parameter's collation.
            Return If(IsUnicode, Encoding.Unicode.GetString(bytes), Encoding.GetEncoding(1252).GetString(bytes))
        End If
        If TypeId = BigVarBinary OrElse TypeId = BigBinary Then Return bytes
        Return Decode(TypeId, bytes)
    End Function

    Private Shared Function ReadPlp(r As TdsReader) As Byte()
        If r.ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim result As New MemoryStream()
        Do
            Dim chunk As Integer = r.ReadInt32()
            If chunk = 0 Then Exit Do
            result.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
        Return result.ToArray()
    End Function

    Private Shared Function ToLong(bytes As Byte(), start As Integer, count As Integer) As Long
        Dim result As Long = 0
        For i As Integer = count - 1 To 0 Step -1
            result = (result << 8) Or bytes(start + i)
        Next
        Return result
    End Function

    Private Function Decode(id As Byte, b As Byte()) As Object
        Select Case id
            Case &H30, &H34, &H38, &H7F, IntN
                Select Case b.Length
                    Case 1 : Return b(0)
                    Case 2 : Return BitConverter.ToInt16(b, 0)
                    Case 4 : Return BitConverter.ToInt32(b, 0)
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case &H32, BitN
                Return b(0) <> 0
            Case &H3B, &H3E, FltN
                Return If(b.Length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case &H3C, &H7A
                Dim money As Long = If(b.Length = 4, BitConverter.ToInt32(b, 0),
                    (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4))
                Return money / 10000D
            Case &H3A, &H3D, DateTimeN
                If b.Length = 4 Then Return SqlDateBase.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Return SqlDateBase.AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3))
            Case GuidType
                Return New Guid(b)
            Case DecimalN, NumericN
                Dim parts(2) As Integer
                For i As Integer = 0 To Math.Min(12, b.Length - 1) \ 4 - 1
                    parts(i) = BitConverter.ToInt32(b, 1 + i * 4)
                Next
                Return New Decimal(parts(0), parts(1), parts(2), b(0) = 0, Scale)
            Case DateN
                Return DateBase.AddDays(ToLong(b, 0, 3))
            Case DateTime2N
                Return DateBase.AddDays(ToLong(b, b.Length - 3, 3)).AddTicks(ScaleTicks(ToLong(b, 0, b.Length - 3)))
            Case Else ' DateTimeOffsetN
                Dim utc As DateTime = DateBase.AddDays(ToLong(b, b.Length - 5, 3)).AddTicks(ScaleTicks(ToLong(b, 0, b.Length - 5)))
                Dim offset As TimeSpan = TimeSpan.FromMinutes(BitConverter.ToInt16(b, b.Length - 2))
                Return New DateTimeOffset(utc.Add(offset).Ticks, offset)
        End Select
    End Function

    Private Function ScaleTicks(value As Long) As Long
        Return value * CLng(Math.Pow(10, 7 - Scale))
    End Function

    ''' <summary>Writes the TYPE_INFO of a column or an output parameter.</summary>
    Public Sub Write(w As TdsWriter)
        w.WriteByte(TypeId)
        Select Case TypeId
            Case IntN, BitN, FltN, GuidType
                w.WriteByte(CByte(Length))
            Case DecimalN
                ' The length byte is always 17 here, whereas SQL Server sends 5, 9, 13 or 17
                ' according to the precision.
                w.WriteByte(17)
                w.WriteByte(Precision)
                w.WriteByte(Scale)
            Case DateTime2N, DateTimeOffsetN
                w.WriteByte(Scale)
            Case NVarChar
                w.WriteUInt16(Length)
                ' Every nvarchar column and output parameter is tagged
                ' SQL_Latin1_General_CP1_CI_AS, whereas SQL Server sends the column's own
                ' collation.
                w.WriteBytes(Collation)
            Case BigVarBinary
                w.WriteUInt16(Length)
        End Select
    End Sub

    ''' <summary>Writes one value of a type made by Canonical or a result column's type.</summary>
    Public Sub WriteValue(w As TdsWriter, value As Object)
        Dim isNull As Boolean = value Is Nothing OrElse IsDBNull(value)
        Select Case TypeId
            Case NVarChar, BigVarBinary
                If isNull Then
                    If Length = PlpLength Then w.WriteUInt64(ULong.MaxValue) Else w.WriteUInt16(&HFFFF)
                    Return
                End If
                Dim bytes As Byte() = If(TypeId = NVarChar, Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)), CType(value, Byte()))
                If Length = PlpLength Then
                    w.WriteUInt64(CULng(bytes.Length))
                    If bytes.Length > 0 Then
                        w.WriteInt32(bytes.Length)
                        w.WriteBytes(bytes)
                    End If
                    w.WriteInt32(0)
                Else
                    w.WriteUInt16(bytes.Length)
                    w.WriteBytes(bytes)
                End If
                Return
        End Select
        If isNull Then
            w.WriteByte(0)
            Return
        End If
        Select Case TypeId
            Case IntN
                w.WriteByte(CByte(Length))
                w.WritePartial(Convert.ToInt64(value), Length)
            Case BitN
                w.WriteByte(1)
                w.WriteByte(If(Convert.ToBoolean(value), CByte(1), CByte(0)))
            Case FltN
                w.WriteByte(8)
                w.WriteBytes(BitConverter.GetBytes(Convert.ToDouble(value)))
            Case GuidType
                w.WriteByte(16)
                w.WriteBytes(CType(value, Guid).ToByteArray())
            Case DecimalN
                Dim rounded As Decimal = Math.Round(Convert.ToDecimal(value), Scale)
                Dim bits As Integer() = Decimal.GetBits(rounded)
                Dim mantissa As BigInteger = (New BigInteger(CUInt(bits(2))) << 64) Or (New BigInteger(CUInt(bits(1))) << 32) Or New BigInteger(CUInt(bits(0)))
                mantissa *= BigInteger.Pow(10, Scale - ((bits(3) >> 16) And &HFF))
                Dim magnitude(15) As Byte
                Dim raw As Byte() = mantissa.ToByteArray()
                Array.Copy(raw, magnitude, Math.Min(raw.Length, 16))
                w.WriteByte(17)
                w.WriteByte(If(rounded < 0, CByte(0), CByte(1)))
                w.WriteBytes(magnitude)
            Case DateN
                w.WriteByte(3)
                w.WritePartial(CType(value, DateTime).Date.Subtract(DateBase).Days, 3)
            Case DateTime2N
                Dim d As DateTime = CType(value, DateTime)
                w.WriteByte(8)
                w.WritePartial(d.TimeOfDay.Ticks, 5)
                w.WritePartial(d.Date.Subtract(DateBase).Days, 3)
            Case DateTimeOffsetN
                Dim o As DateTimeOffset = CType(value, DateTimeOffset)
                Dim utc As DateTime = o.UtcDateTime
                w.WriteByte(10)
                w.WritePartial(utc.TimeOfDay.Ticks, 5)
                w.WritePartial(utc.Date.Subtract(DateBase).Days, 3)
                w.WriteInt16(CShort(o.Offset.TotalMinutes))
        End Select
    End Sub
End Class
