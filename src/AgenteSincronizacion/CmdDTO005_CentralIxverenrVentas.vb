''' <summary>
''' Moves a download command with three actions (start, cancel, finish) plus identification fields
''' to the other end, and brings back an error text, a folder and a list of strings.
''' SerializeRequest writes seven slots in a fixed order that DeserializeRequest reads back by
''' index. SerializeResult and DeserializeResult do the same with three slots. The layout follows
''' CmdDTO003_ClienteIxverenrPublicacion, but this class sends an integer IdBaseDatos and an
''' ID_UsuarioCentral string in those positions. Execute is empty here.
''' </summary>
Public Class CmdDTO005_CentralIxverenrVentas
    Implements ICommandDTO
    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer
    Public Accion As TipoAccion
    Public IdBaseDatos As Integer
    Public VersionDatos As Integer
    Public ID_UsuarioCentral As String
    Public CadenaError As String
    Public DownloadFolder As String
    Public ListaDescargas As New List(Of String)

    ''' <summary>
    ''' The default values 0, 1 and 2 are what cross the wire, so both ends must declare the members
    ''' in this order.
    ''' </summary>
    Public Enum TipoAccion
        IniciarDescarga
        CancelarProceso
        FinalizarOk
    End Enum


    Public Function Index() As Integer Implements ICommandDTO.Index
		' Returns 5, the same number as CmdDTO005_ClienteSincronizaConCentral.
		Return 5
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
		values.Add(BitConverterLittleEndianSafe.GetBytes(IdBaseDatos))
		values.Add(BitConverterLittleEndianSafe.GetBytes(VersionDatos))
		values.Add(BitConverterStringSafe.GetBytes(ID_UsuarioCentral))
		Return values
	End Function

	Public Sub DeserializeRequest(values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
		Marca = BitConverterStringSafe.GetString(values(0))
		Aplicacion = BitConverterStringSafe.GetString(values(1))
		Empresa = BitConverterLittleEndianSafe.ToInt32(values(2), 0)
		' Slot 3 is read as an Int32 and converted implicitly to TipoAccion; for example 1 gives
		' CancelarProceso.
		Accion = BitConverterLittleEndianSafe.ToInt32(values(3), 0)
		IdBaseDatos = BitConverterLittleEndianSafe.ToInt32(values(4), 0)
		VersionDatos = BitConverterLittleEndianSafe.ToInt32(values(5), 0)
		ID_UsuarioCentral = BitConverterStringSafe.GetString(values(6))
	End Sub

	Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
		Dim values = New List(Of Byte())
		values.Add(BitConverterStringSafe.GetBytes(CadenaError))
		values.Add(BitConverterStringSafe.GetBytes(DownloadFolder))
		Dim ListaBytes As New List(Of Byte())
		For Each cadena In ListaDescargas
			ListaBytes.Add(BitConverterStringSafe.GetBytes(cadena))
		Next
		' The bytes of the strings are framed into one array, so a variable number of downloads
		' occupies only slot 2.
		values.Add(StreamByteFraming.ListOfBytesSerialize(ListaBytes))
		Return values
	End Function

	Public Sub DeserializeResult(values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
		CadenaError = BitConverterStringSafe.GetString(values(0))
		DownloadFolder = BitConverterStringSafe.GetString(values(1))
		' Cleared before filling, so a reused instance holds only this reply's entries.
		ListaDescargas.Clear()
		Dim buffer = StreamByteFraming.ListOfBytesDeserialize(values(2))
		For Each buff In buffer
			ListaDescargas.Add(BitConverterStringSafe.GetString(buff))
		Next
	End Sub

End Class
