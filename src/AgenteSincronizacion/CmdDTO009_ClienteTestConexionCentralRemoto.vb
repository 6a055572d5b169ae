''' <summary>
''' Sends the Marca, Aplicacion and Empresa along with a remote address and its access token, and
''' gets back only an error text. The five request slots are written and read in the same order, and
''' the result has one slot. Its fields and wire layout match CmdDTO005_ClienteSincronizaConCentral.
''' Execute is empty here.
''' </summary>
Public Class CmdDTO009_ClienteTestConexionCentralRemoto
    Implements ICommandDTO
    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer
    Public AgenteCentralRemotoDireccion As String
    Public TokenAcceso As String
    Public CadenaError As String
    Public Function Index() As Integer Implements ICommandDTO.Index
        ' Returns 9. Because the wire layout matches CmdDTO005_ClienteSincronizaConCentral, this
        ' number is what marks the command as different.
        Return 9
    End Function

    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        ' The prefixed text is carried back as result slot 0.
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
        ' Slots 3 and 4 carry the address and the token as strings, after the integer in slot 2.
        values.Add(BitConverterStringSafe.GetBytes(AgenteCentralRemotoDireccion))
        values.Add(BitConverterStringSafe.GetBytes(TokenAcceso))
        Return values
    End Function

    Public Sub DeserializeRequest(values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Marca = BitConverterStringSafe.GetString(values(0))
        Aplicacion = BitConverterStringSafe.GetString(values(1))
        Empresa = BitConverterLittleEndianSafe.ToInt32(values(2), 0)
        AgenteCentralRemotoDireccion = BitConverterStringSafe.GetString(values(3))
        TokenAcceso = BitConverterStringSafe.GetString(values(4))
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
