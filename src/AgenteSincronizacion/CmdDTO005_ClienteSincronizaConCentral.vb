''' <summary>
''' Sends the other end the Marca, Aplicacion and Empresa along with a remote address and an access
''' token, and receives only an error text back. SerializeRequest writes five slots, strings plus
''' one integer, in the order DeserializeRequest reads them. The result is a single slot. Execute is
''' empty, so on this side the class only carries data.
''' </summary>
Public Class CmdDTO005_ClienteSincronizaConCentral
    Implements ICommandDTO
    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer
    Public AgenteCentralRemotoDireccion As String
    Public TokenAcceso As String
    Public CadenaError As String
    Public Function Index() As Integer Implements ICommandDTO.Index
        ' Returns 5, the same number as CmdDTO005_CentralIxverenrVentas.
        Return 5
    End Function
    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        ' The prefixed text becomes slot 0 of the result, so a failure is reported as the reply's
        ' only content.
        CadenaError = "EXCEPCIÓN: " + msg
    End Sub
    Public Overridable Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO),
                                   ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute
        'No se ejecuta en el cliente
    End Sub

    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed

    End Sub

    Public Function SerializeRequest() As List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim values = New List(Of Byte())
        values.Add(BitConverterStringSafe.GetBytes(Marca))
        values.Add(BitConverterStringSafe.GetBytes(Aplicacion))
        values.Add(BitConverterLittleEndianSafe.GetBytes(Empresa))
        values.Add(BitConverterStringSafe.GetBytes(AgenteCentralRemotoDireccion))
        values.Add(BitConverterStringSafe.GetBytes(TokenAcceso))
        Return values
    End Function

    Public Sub DeserializeRequest(values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Marca = BitConverterStringSafe.GetString(values(0))
        Aplicacion = BitConverterStringSafe.GetString(values(1))
        ' Slot 2 is the only integer and is read from offset 0. Slots 3 and 4 are strings again.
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
