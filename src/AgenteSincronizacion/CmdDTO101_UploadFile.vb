''' <summary>
''' Command 101 carries one chunk of a file upload. The request is a positional list of five byte
''' arrays: the sequence number as a little-endian Int32, the target path as UTF-8, the raw chunk
''' bytes unchanged, the more-content flag as BitConverter's one-byte Boolean, and the file hash as
''' UTF-8. DeserializeRequest reads them by the same indexes and also accepts a four-entry list,
''' leaving the hash empty. The result is a single UTF-8 entry holding CadenaError, which
''' onException fills with an "EXCEPCIÓN: " prefix. CmdFileCaller.UploadFile drives this command and
''' treats any non-empty CadenaError as failure. Execute and onSessionClosed are empty Overridable
''' hooks.
''' </summary>
Public Class CmdDTO101_UploadFile
    Implements ICommandDTO

    Public NumeroSecuencia As Integer
    Public PathFichero As String
    Public BytesContenido As Byte() 'INFORMADO POR EL LLAMANTE
    Public HayMasContenido As Boolean 'INFORMADO POR EL LLAMANTE

    Public HashFichero As String = ""

    Public CadenaError As String 'DEVUELTO POR LA FUNCIÓN

    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 101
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
            BytesContenido,
            BitConverter.GetBytes(HayMasContenido),
            BitConverterStringSafe.GetBytes(HashFichero)
            }
        Return listBytes
    End Function

    Public Sub DeserializeRequest(values As System.Collections.Generic.List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        NumeroSecuencia = BitConverterLittleEndianSafe.ToInt32(values(0))
        PathFichero = BitConverterStringSafe.GetString(values(1))
        BytesContenido = values(2)
        HayMasContenido = BitConverter.ToBoolean(values(3), 0)
        HashFichero = If(values.Count > 4, BitConverterStringSafe.GetString(values(4)), "")
    End Sub

    Public Function SerializeResult() As System.Collections.Generic.List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim listBytes As New List(Of Byte()) From {
            BitConverterStringSafe.GetBytes(CadenaError)
            }
        Return listBytes
    End Function

    Public Sub DeserializeResult(values As System.Collections.Generic.List(Of Byte())) Implements ICommandDTO.DeserializeResult
        Me.CadenaError = BitConverterStringSafe.GetString(values(0))
    End Sub
End Class
