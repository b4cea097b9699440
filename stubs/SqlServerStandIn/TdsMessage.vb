' Stand-in for SQL Server: reads the payload of a TDS request and builds the tokens of a reply.

''' <summary>Reads little-endian values from the payload of one TDS message.</summary>
Public Class TdsReader
    Private ReadOnly _data As Byte()
    Public Position As Integer

    Public Sub New(data As Byte())
        _data = data
    End Sub

    Public ReadOnly Property Remaining As Integer
        Get
            Return _data.Length - Position
        End Get
    End Property

    Public Function ReadByte() As Byte
        Position += 1
        Return _data(Position - 1)
    End Function

    Public Function ReadBytes(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(_data, Position, result, 0, count)
        Position += count
        Return result
    End Function

    Public Function ReadUInt16() As Integer
        Return BitConverter.ToUInt16(ReadBytes(2), 0)
    End Function

    Public Function ReadInt32() As Integer
        Return BitConverter.ToInt32(ReadBytes(4), 0)
    End Function

    Public Function ReadUInt64() As ULong
        Return BitConverter.ToUInt64(ReadBytes(8), 0)
    End Function

    ''' <summary>A string of the given number of UTF-16 characters.</summary>
    Public Function ReadUnicode(chars As Integer) As String
        Return Encoding.Unicode.GetString(ReadBytes(chars * 2))
    End Function

    ''' <summary>B_VARCHAR: a one-byte character count, then UTF-16.</summary>
    Public Function ReadBVarChar() As String
        Return ReadUnicode(ReadByte())
    End Function
End Class

''' <summary>Collects the tokens of a reply; the session cuts it into packets.</summary>
Public Class TdsWriter
    Private ReadOnly _stream As New MemoryStream()

    Public Function ToArray() As Byte()
        Return _stream.ToArray()
    End Function

    Public Sub WriteByte(value As Byte)
        _stream.WriteByte(value)
    End Sub

    Public Sub WriteBytes(value As Byte())
        _stream.Write(value, 0, value.Length)
    End Sub

    Public Sub WriteUInt16(value As Integer)
        WriteBytes(BitConverter.GetBytes(CUShort(value)))
    End Sub

    Public Sub WriteInt16(value As Short)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub WriteInt32(value As Integer)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub WriteUInt64(value As ULong)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    ''' <summary>The low bytes of a little-endian integer.</summary>
    Public Sub WritePartial(value As Long, count As Integer)
        Dim bytes As Byte() = BitConverter.GetBytes(value)
        _stream.Write(bytes, 0, count)
    End Sub

    ''' <summary>B_VARCHAR: a one-byte character count, then UTF-16.</summary>
    Public Sub WriteBVarChar(value As String)
        WriteByte(CByte(value.Length))
        WriteBytes(Encoding.Unicode.GetBytes(value))
    End Sub

    ''' <summary>US_VARCHAR: a two-byte character count, then UTF-16.</summary>
    Public Sub WriteUSVarChar(value As String)
        WriteUInt16(value.Length)
        WriteBytes(Encoding.Unicode.GetBytes(value))
    End Sub

    ''' <summary>A token whose body is preceded by its two-byte length.</summary>
    Public Sub WriteToken(token As Byte, body As TdsWriter)
        Dim bytes As Byte() = body.ToArray()
        WriteByte(token)
        WriteUInt16(bytes.Length)
        WriteBytes(bytes)
    End Sub
End Class
