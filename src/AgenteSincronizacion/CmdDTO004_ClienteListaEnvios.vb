''' <summary>
''' Asks for the BD_Envio records belonging to a Marca, Aplicacion and Empresa and receives them in
''' the result. SerializeRequest writes those three values as two strings and an integer, which
''' DeserializeRequest reads back by index. The result holds the error text in slot 0 and every
''' record in slot 1, framed first per record and then as a whole. Execute does nothing here, so the
''' class only carries data on this side.
''' </summary>
Public Class CmdDTO004_ClienteListaEnvios
    Implements ICommandDTO
    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer
    Public CadenaError As String
    Public ListaEnvios As New List(Of BD_Envio)
    Public Function Index() As Integer Implements ICommandDTO.Index
        ' Returns 4, the same number as CmdDTO004_CentralListaEnvios.
        Return 4
    End Function
    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        CadenaError = "EXCEPCIÓN: " + msg
    End Sub
    Public Overridable Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO),
                                   ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute
        'no se ejecuta en el cliente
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
        Empresa = BitConverterLittleEndianSafe.ToInt32(values(2), 0)
    End Sub
    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim values = New List(Of Byte()) From {
            BitConverterStringSafe.GetBytes(CadenaError)
        }
        Dim ListaBytes As New List(Of Byte())
        For Each envio In ListaEnvios
            ' This is the first of two levels of framing: each record's byte arrays become one
            ' array here, and the list of those arrays is packed into slot 1 below.
            ListaBytes.Add(StreamByteFraming.ListOfBytesSerialize(envio.Serialize()))
        Next
        values.Add(StreamByteFraming.ListOfBytesSerialize(ListaBytes))
        Return values
    End Function
    Public Sub DeserializeResult(values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = BitConverterStringSafe.GetString(values(0))
        ' Cleared before filling, so calling DeserializeResult twice on one instance does not
        ' duplicate records.
        ListaEnvios.Clear()
        Dim buffer = StreamByteFraming.ListOfBytesDeserialize(values(1))
        For Each buff In buffer
            Dim envio = New BD_Envio
            envio.DeserializeRequest(StreamByteFraming.ListOfBytesDeserialize(buff))
            ListaEnvios.Add(envio)
        Next
    End Sub

End Class
