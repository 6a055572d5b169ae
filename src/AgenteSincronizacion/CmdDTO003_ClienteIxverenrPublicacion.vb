''' <summary>
''' Carries one numbered command between the two ends of a connection. The requesting side fills the
''' identification fields and a TipoAccion, SerializeRequest turns them into an ordered list of byte
''' arrays, and the receiving side rebuilds them with DeserializeRequest by position. The reply
''' returns the same way through SerializeResult and DeserializeResult, holding an error text, a
''' folder and a list of strings. Each pair of methods must read the same positions the other
''' writes. Execute is empty here, so on this side an instance only moves data.
''' </summary>
Public Class CmdDTO003_ClienteIxverenrPublicacion
    Implements ICommandDTO
    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer
    Public Accion As TipoAccion
    Public IdPublicacion As Integer
    Public VersionDatos As Integer
    Public ID_BaseDatos As String
    Public CadenaError As String
    Public DownloadFolder As String
    Public ListaDescargas As New List(Of String)

    ''' <summary>
    ''' Members take the default values 0, 1 and 2, and those numbers are what cross the wire, so
    ''' reordering or inserting members changes what a received value means.
    ''' </summary>
    Public Enum TipoAccion
        IniciarDescarga
        CancelarProceso
        FinalizarOk
    End Enum


    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 3
    End Function
    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        ' The prefixed message lands in CadenaError, which SerializeResult sends as slot 0, so an
        ' exception reaches the other side as the reply's error text.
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
        values.Add(BitConverterLittleEndianSafe.GetBytes(IdPublicacion))
        values.Add(BitConverterLittleEndianSafe.GetBytes(VersionDatos))
        values.Add(BitConverterStringSafe.GetBytes(ID_BaseDatos))
        Return values
    End Function

    Public Sub DeserializeRequest(values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Marca = BitConverterStringSafe.GetString(values(0))
        Aplicacion = BitConverterStringSafe.GetString(values(1))
        Empresa = BitConverterLittleEndianSafe.ToInt32(values(2), 0)
        ' The Int32 read at offset 0 is converted implicitly to TipoAccion; for example 2 becomes
        ' FinalizarOk.
        Accion = BitConverterLittleEndianSafe.ToInt32(values(3), 0)
        IdPublicacion = BitConverterLittleEndianSafe.ToInt32(values(4), 0)
        VersionDatos = BitConverterLittleEndianSafe.ToInt32(values(5), 0)
        ID_BaseDatos = BitConverterStringSafe.GetString(values(6))
    End Sub

    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim values = New List(Of Byte())
        values.Add(BitConverterStringSafe.GetBytes(CadenaError))
        values.Add(BitConverterStringSafe.GetBytes(DownloadFolder))
        Dim ListaBytes As New List(Of Byte())
        For Each cadena In ListaDescargas
            ListaBytes.Add(BitConverterStringSafe.GetBytes(cadena))
        Next
        ' The strings are turned into separate arrays, then packed into one array, so a list of
        ' any length fits in slot 2.
        values.Add(StreamByteFraming.ListOfBytesSerialize(ListaBytes))
        Return values
    End Function

    Public Sub DeserializeResult(values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = BitConverterStringSafe.GetString(values(0))
        DownloadFolder = BitConverterStringSafe.GetString(values(1))
        ' Cleared first so a reused instance does not append to downloads left from an earlier
        ' reply.
        ListaDescargas.Clear()
        Dim buffer = StreamByteFraming.ListOfBytesDeserialize(values(2))
        For Each buff In buffer
            ListaDescargas.Add(BitConverterStringSafe.GetString(buff))
        Next
    End Sub

End Class
