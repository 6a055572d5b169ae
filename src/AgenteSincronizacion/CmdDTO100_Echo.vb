''' <summary>
''' Command 100 carries two lists of strings. The caller fills CadenasEntrada, SerializeRequest
''' turns each string into one UTF-8 byte array, and the receiving side rebuilds the list in
''' DeserializeRequest; the result travels back the same way through CadenasSalida. Each list
''' element maps to exactly one byte-array entry, so order and count are kept, and a Nothing element
''' arrives as an empty string. Both Deserialize methods clear their list first, so a reused
''' instance is replaced, not appended to. Execute and onSessionClosed are empty Overridable hooks
''' for a derived class, and onException ignores its message.
''' </summary>
Public Class CmdDTO100_Echo
    Implements ICommandDTO

    Public CadenasEntrada As New List(Of String)
    Public CadenasSalida As New List(Of String)

    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 100
    End Function

    Public Sub onException(msg As String) Implements ICommandDTO.onException
        'NO LANZO EXCEPCIÓN PORQUE AUN NO SE IMPLEMENTA LA HERENCIA
    End Sub

    Public Overridable Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute
        'VACIO - IMPLEMENTAR EN LA CLASE QUE HACE HERENCIA
    End Sub

    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed
        'VACIO - IMPLEMENTAR EN LA CLASE QUE HACE HERENCIA
    End Sub

    Public Function SerializeRequest() As System.Collections.Generic.List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim res As New List(Of Byte())
        For Each cad As String In Me.CadenasEntrada
            res.Add(BitConverterStringSafe.GetBytes(cad))
        Next
        Return res
    End Function

    Public Sub DeserializeRequest(values As System.Collections.Generic.List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        CadenasEntrada.Clear()
        For Each data As Byte() In values
            CadenasEntrada.Add(BitConverterStringSafe.GetString(data))
        Next
    End Sub

    Public Function SerializeResult() As System.Collections.Generic.List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim res As New List(Of Byte())
        For Each cad As String In Me.CadenasSalida
            res.Add(BitConverterStringSafe.GetBytes(cad))
        Next
        Return res
    End Function

    Public Sub DeserializeResult(values As System.Collections.Generic.List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenasSalida.Clear()
        For Each data As Byte() In values
            CadenasSalida.Add(BitConverterStringSafe.GetString(data))
        Next
    End Sub
End Class
