''' <summary>
''' Command 102 fetches one chunk of a remote file per round trip. The request holds, in order, the
''' little-endian sequence number, the UTF-8 path and the requested chunk size. The result holds the
''' chunk bytes unchanged, the more-content flag as one BitConverter byte, CadenaError as UTF-8 and
''' the file hash as UTF-8. DeserializeResult reads by those positions and also accepts a
''' three-entry result by leaving HashFichero empty, which CmdFileCaller.HashValido treats as a
''' pass. CmdFileCaller.DownloadFile resets CadenaError before each call and loops while
''' HayMasContenido is true. onException prefixes its message with "EXCEPCIÓN: ".
''' </summary>
Public Class CmdDTO102_DownloadFile
    Implements ICommandDTO

    Public NumeroSecuencia As Integer
    Public PathFichero As String
    Public MaxBytesTransfer As Integer 'INFORMADO POR EL LLAMANTE (intenta transmitir bloques de este tamaño, pero puede ser negociado)

    Public HashFichero As String = ""
    Public BytesContenido As Byte() 'DEVUELTO POR LA FUNCIÓN
    Public HayMasContenido As Boolean 'DEVUELTO POR LA FUNCIÓN

    Public CadenaError As String

    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 102
    End Function

    Public Sub onException(msg As String) Implements ICommandDTO.onException
        CadenaError = "EXCEPCIÓN: " & msg
    End Sub

    Public Overridable Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute
        'VACIO - IMPLEMENTAR EN LA CLASE QUE HACE HERENCIA
    End Sub

    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed
        'VACIO - IMPLEMENTAR EN LA CLASE QUE HACE HERENCIA
    End Sub

    Public Function SerializeRequest() As System.Collections.Generic.List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim listBytes As New List(Of Byte()) From {
            BitConverterLittleEndianSafe.GetBytes(NumeroSecuencia),
            BitConverterStringSafe.GetBytes(PathFichero),
            BitConverterLittleEndianSafe.GetBytes(MaxBytesTransfer)
            }
        Return listBytes
    End Function

    Public Sub DeserializeRequest(values As System.Collections.Generic.List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        NumeroSecuencia = BitConverterLittleEndianSafe.ToInt32(values(0))
        PathFichero = BitConverterStringSafe.GetString(values(1))
        MaxBytesTransfer = BitConverterLittleEndianSafe.ToInt32(values(2))
    End Sub

    Public Function SerializeResult() As System.Collections.Generic.List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim listBytes As New List(Of Byte()) From {
            BytesContenido,
            BitConverter.GetBytes(HayMasContenido),
            BitConverterStringSafe.GetBytes(CadenaError),
            BitConverterStringSafe.GetBytes(HashFichero)
            }
        Return listBytes
    End Function

    Public Sub DeserializeResult(values As System.Collections.Generic.List(Of Byte())) Implements ICommandDTO.DeserializeResult
        BytesContenido = values(0)
        HayMasContenido = BitConverter.ToBoolean(values(1), 0)
        CadenaError = BitConverterStringSafe.GetString(values(2))
        HashFichero = If(values.Count > 3, BitConverterStringSafe.GetString(values(3)), "")
    End Sub
End Class
