''' <summary>
''' Sends Marca, Aplicacion and Empresa as a three-slot request and gets back only an error text.
''' Both formats are read by index, so SerializeRequest and DeserializeRequest must keep the string,
''' string, integer order. Execute is empty, so on this side the class only serializes and
''' deserializes.
''' </summary>
Public Class CmdDTO008_ClienteResetearBaseDatos
    Implements ICommandDTO
    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer
    Public CadenaError As String
    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 8
    End Function
    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        ' Stored with a prefix, so SerializeResult returns it as the one result slot.
        CadenaError = "EXCEPCIÓN: " + msg
    End Sub
    Public Overridable Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO),
                                   ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute
        'No se ejecuta en el Cliente
    End Sub
    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed

    End Sub

    Public Function SerializeRequest() As List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim values = New List(Of Byte())
        values.Add(BitConverterStringSafe.GetBytes(Marca))
        values.Add(BitConverterStringSafe.GetBytes(Aplicacion))
        values.Add(BitConverterLittleEndianSafe.GetBytes(Empresa))
        Return values
    End Function

    Public Sub DeserializeRequest(values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Marca = BitConverterStringSafe.GetString(values(0))
        Aplicacion = BitConverterStringSafe.GetString(values(1))
        ' Slot 2 is read from offset 0, matching the single integer written by SerializeRequest.
        Empresa = BitConverterLittleEndianSafe.ToInt32(values(2), 0)
    End Sub

    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim values = New List(Of Byte())
        values.Add(BitConverterStringSafe.GetBytes(CadenaError))
        Return values
    End Function

    Public Sub DeserializeResult(values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = BitConverterStringSafe.GetString(values(0))
    End Sub
End Class
