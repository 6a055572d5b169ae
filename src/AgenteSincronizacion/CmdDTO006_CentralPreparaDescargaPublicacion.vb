''' <summary>
''' Passes a single folder path in the request and returns an error text plus a list of strings. The
''' request is one slot. The result is two slots, with the strings framed together into slot 1 so
''' DeserializeResult can rebuild the list however many entries it has. Unlike the neighbouring
''' commands, it carries no Marca, Aplicacion or Empresa.
''' </summary>
Public Class CmdDTO006_CentralPreparaDescargaPublicacion
    Implements ICommandDTO
    Public CarpetaPublicacion As String
    Public CadenaError As String
    Public ListaDescargas As New List(Of String)


    Public Function Index() As Integer Implements ICommandDTO.Index
        ' Returns 6, the same number as CmdDTO006_ClientePublicacionesParaTerminal.
        Return 6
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
        values.Add(BitConverterStringSafe.GetBytes(CarpetaPublicacion))
        Return values
    End Function

    Public Sub DeserializeRequest(values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        CarpetaPublicacion = BitConverterStringSafe.GetString(values(0))
    End Sub

    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim values = New List(Of Byte())
        values.Add(BitConverterStringSafe.GetBytes(CadenaError))
        Dim ListaBytes As New List(Of Byte())
        For Each cadena In ListaDescargas
            ListaBytes.Add(BitConverterStringSafe.GetBytes(cadena))
        Next
        ' An empty ListaDescargas still produces slot 1, so the reader's fixed index stays valid.
        values.Add(StreamByteFraming.ListOfBytesSerialize(ListaBytes))
        Return values
    End Function

    Public Sub DeserializeResult(values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = BitConverterStringSafe.GetString(values(0))
        ' Cleared first, so repeated calls replace the list rather than extend it.
        ListaDescargas.Clear()
        Dim buffer = StreamByteFraming.ListOfBytesDeserialize(values(1))
        For Each buff In buffer
            ListaDescargas.Add(BitConverterStringSafe.GetString(buff))
        Next
    End Sub
End Class
