''' <summary>
''' Sends a terminal's identification and database details, together with whether this is a
''' Sincronizacion or a Resincronizacion. It receives an error text, a warning text and a list of
''' integer ids. SerializeRequest writes eleven slots in an order that differs from the field
''' declarations, and DeserializeRequest reads them at the same positions, so a new field needs the
''' same slot on both sides. The result carries the ids as separate Int32 arrays framed together
''' into slot 2. Execute is empty on this side.
''' </summary>
Public Class CmdDTO006_ClientePublicacionesParaTerminal
    Implements ICommandDTO
    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer
    Public Accion As TipoAccion
    Public Terminal As Integer
    Public TerminalDescripcion As String
    Public ID_UsuarioCliente As String
    Public BaseDatosVersion As Integer
    Public BaseDatosAccesoLocal As Boolean
    Public BaseDatosID As String
    Public BaseDatosDescripcion As String
    Public CadenaError As String
    Public CadenaAviso As String
    Public ListaPublicacionesId As New List(Of Integer)

    ''' <summary>
    ''' The values are pinned explicitly to 0 and 1, so the number sent for Accion stays fixed even
    ''' if the members are reordered.
    ''' </summary>
    Public Enum TipoAccion
        Resincronizacion = 0
        Sincronizacion = 1
    End Enum


    Public Function Index() As Integer Implements ICommandDTO.Index
        ' Returns 6, the same number as CmdDTO006_CentralPreparaDescargaPublicacion.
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
        values.Add(BitConverterStringSafe.GetBytes(Marca))
        values.Add(BitConverterStringSafe.GetBytes(Aplicacion))
        values.Add(BitConverterLittleEndianSafe.GetBytes(Empresa))
        values.Add(BitConverterLittleEndianSafe.GetBytes(Accion))
        values.Add(BitConverterLittleEndianSafe.GetBytes(Terminal))
        values.Add(BitConverterLittleEndianSafe.GetBytes(BaseDatosVersion))
        values.Add(BitConverterStringSafe.GetBytes(ID_UsuarioCliente))
        ' The Boolean goes through the standard BitConverter, which gives a single byte, so byte
        ' order does not matter here as it does for the integers.
        values.Add(BitConverter.GetBytes(BaseDatosAccesoLocal))
        values.Add(BitConverterStringSafe.GetBytes(BaseDatosID))
        values.Add(BitConverterStringSafe.GetBytes(BaseDatosDescripcion))
        values.Add(BitConverterStringSafe.GetBytes(TerminalDescripcion))

        Return values
    End Function

    Public Sub DeserializeRequest(values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Marca = BitConverterStringSafe.GetString(values(0))
        Aplicacion = BitConverterStringSafe.GetString(values(1))
        Empresa = BitConverterLittleEndianSafe.ToInt32(values(2), 0)
        ' The Int32 is converted implicitly to TipoAccion: 1 becomes Sincronizacion and 0 becomes
        ' Resincronizacion.
        Accion = BitConverterLittleEndianSafe.ToInt32(values(3), 0)
        Terminal = BitConverterLittleEndianSafe.ToInt32(values(4), 0)
        BaseDatosVersion = BitConverterLittleEndianSafe.ToInt32(values(5), 0)
        ID_UsuarioCliente = BitConverterStringSafe.GetString(values(6))
        ' ToBoolean reads the single byte at offset 0, and any nonzero byte gives True.
        BaseDatosAccesoLocal = BitConverter.ToBoolean(values(7), 0)
        BaseDatosID = BitConverterStringSafe.GetString(values(8))
        BaseDatosDescripcion = BitConverterStringSafe.GetString(values(9))
        TerminalDescripcion = BitConverterStringSafe.GetString(values(10))
    End Sub

    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim values = New List(Of Byte())
        values.Add(BitConverterStringSafe.GetBytes(CadenaError))
        ' Slot 1 holds the warning text, kept separate from the error text in slot 0.
        values.Add(BitConverterStringSafe.GetBytes(CadenaAviso))

        Dim ListaBytes As New List(Of Byte())
        For Each Id In ListaPublicacionesId
            ' Each id becomes its own byte array, so the framed list in slot 2 can be split back
            ' into one Int32 per element.
            ListaBytes.Add(BitConverterLittleEndianSafe.GetBytes(Id))
        Next
        values.Add(StreamByteFraming.ListOfBytesSerialize(ListaBytes))
        Return values
    End Function

    Public Sub DeserializeResult(values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = BitConverterStringSafe.GetString(values(0))
        CadenaAviso = BitConverterStringSafe.GetString(values(1))
        ' Cleared first, so the list reflects only this reply.
        ListaPublicacionesId.Clear()
        Dim buffer = StreamByteFraming.ListOfBytesDeserialize(values(2))
        For Each buff In buffer
            ListaPublicacionesId.Add(BitConverterLittleEndianSafe.ToInt32(buff, 0))
        Next
    End Sub

End Class
