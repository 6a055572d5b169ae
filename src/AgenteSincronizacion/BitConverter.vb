Imports System.Text

Public Class BitConverterLittleEndianSafe
    ''' <summary>
    ''' Byte widths of Int32/UInt32 and Int64. They size the scratch buffer used when the bytes must
    ''' be reversed on a big-endian host.
    ''' </summary>
    Private Shared _IntegerLenght As Integer = 4
    Private Shared _LongLenght As Integer = 8

    ''' <summary>
    ''' The result is always in little-endian order. On a big-endian host the four bytes from
    ''' BitConverter are reversed, so 1 becomes 01 00 00 00 on either platform.
    ''' </summary>
    Public Shared Function GetBytes(value As Int32) As Byte()
        Dim res As Byte() = BitConverter.GetBytes(value)
        If BitConverter.IsLittleEndian = False Then Array.Reverse(res, 0, res.Length)
        Return res
    End Function
    ''' <summary>
    ''' Reads four bytes from startIndex as little-endian. On a big-endian host they are first
    ''' copied to a scratch array and reversed there, so the caller's array is not modified.
    ''' </summary>
    Public Shared Function ToInt32(bytes() As Byte, Optional startIndex As Integer = 0) As Int32
        If BitConverter.IsLittleEndian = True Then
            Return BitConverter.ToInt32(bytes, startIndex)
        Else
            Dim tmp(_IntegerLenght - 1) As Byte
            Array.Copy(bytes, startIndex, tmp, 0, _IntegerLenght)
            Array.Reverse(tmp, 0, tmp.Length)
            Return BitConverter.ToInt32(tmp, 0)
        End If
    End Function

    ''' <summary>
    ''' Same as the Int32 overload, but with eight bytes.
    ''' </summary>
    Public Shared Function GetBytes(value As Int64) As Byte()
        Dim res As Byte() = BitConverter.GetBytes(value)
        If BitConverter.IsLittleEndian = False Then Array.Reverse(res, 0, res.Length)
        Return res
    End Function
    Public Shared Function ToInt64(bytes() As Byte, Optional startIndex As Integer = 0) As Int64
        If BitConverter.IsLittleEndian = True Then
            Return BitConverter.ToInt64(bytes, startIndex)
        Else
            Dim tmp(_LongLenght - 1) As Byte
            Array.Copy(bytes, startIndex, tmp, 0, _LongLenght)
            Array.Reverse(tmp, 0, tmp.Length)
            Return BitConverter.ToInt64(tmp, 0)
        End If
    End Function

    Public Shared Function GetBytes(value As UInt32) As Byte()
        Dim res As Byte() = BitConverter.GetBytes(value)
        If BitConverter.IsLittleEndian = False Then Array.Reverse(res, 0, res.Length)
        Return res
    End Function
    ''' <summary>
    ''' Unsigned counterpart of ToInt32, with the same four-byte copy-and-reverse path on big-endian
    ''' hosts.
    ''' </summary>
    Public Shared Function ToUnsignedInt32(bytes() As Byte, Optional startIndex As Integer = 0) As UInt32
        If BitConverter.IsLittleEndian = True Then
            Return BitConverter.ToUInt32(bytes, startIndex)
        Else
            Dim tmp(_IntegerLenght - 1) As Byte
            Array.Copy(bytes, startIndex, tmp, 0, _IntegerLenght)
            Array.Reverse(tmp, 0, tmp.Length)
            Return BitConverter.ToUInt32(tmp, 0)
        End If
    End Function

    '------------------------------------------------------------------------------------------

    Public Shared Function GetBytes(value As Date) As Byte()
        ' A Date travels as its ToBinary Int64, which keeps the Kind (local or UTC) bits, in
        ' little-endian order. ToDatetime undoes this with FromBinary.
        Dim lval As Int64 = value.ToBinary
        Return BitConverterLittleEndianSafe.GetBytes(lval)
    End Function
    Public Shared Function ToDatetime(bytes() As Byte, Optional startIndex As Integer = 0) As Date
        Dim tmp As Int64 = BitConverterLittleEndianSafe.ToInt64(bytes, startIndex)
        Return Date.FromBinary(tmp)
    End Function
End Class

Public Class BitConverterStringSafe

    ''' <summary>
    ''' Si se le pasa una cadena vacía o un nothing, su valor en Bytes será 0
    ''' </summary>
    Public Shared Function GetBytes(Cadena As String) As Byte()
        ' Substituting an empty string keeps Nothing away from the encoder.
        If Cadena Is Nothing Then Cadena = ""
        Return Encoding.UTF8.GetBytes(Cadena)
    End Function

    ''' <summary>
    ''' A zero-length array decodes to an empty string, so a Nothing that went through GetBytes
    ''' comes back as "" rather than Nothing.
    ''' </summary>
    Public Shared Function GetString(bytes() As Byte) As String
        Return Encoding.UTF8.GetString(bytes)
    End Function

End Class
