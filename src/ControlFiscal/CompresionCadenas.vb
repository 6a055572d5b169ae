' Turns text into GZip-compressed UTF-8 bytes and back, and UnzipBytes reverses ZipString, so a
' string survives a round trip through the two calls.
Imports System.IO
Imports System.IO.Compression
Imports System.Text

Public Class CompresionCadenas
    ' Comprimir una cadena
    Public Shared Function ZipString(str As String) As Byte()
        Using ms As New MemoryStream()
            Using gzipStream As New GZipStream(ms, CompressionLevel.Optimal)
                Using writer As New StreamWriter(gzipStream, Encoding.UTF8)
                    writer.Write(str)
                    writer.Flush()
                End Using
            End Using
            ' ToArray runs after the inner Using blocks have closed, because disposing the
            ' GZipStream writes the final compressed block; ToArray still works on the closed
            ' MemoryStream.
            Return ms.ToArray()
        End Using
    End Function

    ' Descomprimir bytes a cadena
    Public Shared Function UnzipBytes(bytes As Byte()) As String
        Using ms As New MemoryStream(bytes)
            Using gzipStream As New GZipStream(ms, CompressionMode.Decompress)
                Using reader As New StreamReader(gzipStream, Encoding.UTF8)
                    Return reader.ReadToEnd()
                End Using
            End Using
        End Using
    End Function
End Class
