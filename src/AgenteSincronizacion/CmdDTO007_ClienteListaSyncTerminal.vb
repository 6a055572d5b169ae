''' <summary>
''' Asks for the BD_SyncTerminal records of a Marca, Aplicacion and Empresa and carries them back.
''' The request has three slots. The result has the error text in slot 0 and the records in slot 1,
''' where each record's serialized form is framed into one array and the list of arrays is framed
''' again. DeserializeResult undoes both layers and lets each new BD_SyncTerminal read its own
''' fields. Execute is empty on this side.
''' </summary>
Public Class CmdDTO007_ClienteListaSyncTerminal
    Implements ICommandDTO
    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer
    Public CadenaError As String
    Public ListaSyncTerminal As New List(Of BD_SyncTerminal)
    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 7
    End Function
    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        CadenaError = "EXCEPCIÓN: " + msg
    End Sub
    Public Overridable Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO),
                                   ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute
        'No se usa en el cliente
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
        For Each Terminal In ListaSyncTerminal
            ' Here Terminal is the loop variable over BD_SyncTerminal records, not a terminal
            ' number. Each record's list is packed into one array.
            ListaBytes.Add(StreamByteFraming.ListOfBytesSerialize(Terminal.Serialize()))
        Next
        values.Add(StreamByteFraming.ListOfBytesSerialize(ListaBytes))
        Return values
    End Function

    Public Sub DeserializeResult(values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = BitConverterStringSafe.GetString(values(0))
        ' Cleared before filling, so repeated replies do not accumulate records.
        ListaSyncTerminal.Clear()
        Dim buffer = StreamByteFraming.ListOfBytesDeserialize(values(1))
        For Each buff In buffer
            Dim syncTerminal = New BD_SyncTerminal
            ' The inner framing is removed before Deserialize, so the record sees the same list
            ' its Serialize produced.
            syncTerminal.Deserialize(StreamByteFraming.ListOfBytesDeserialize(buff))
            ListaSyncTerminal.Add(syncTerminal)
        Next
    End Sub

End Class
