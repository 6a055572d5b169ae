Imports CapaDatos_Comunicaciones

Public Class ComponentBase

#Region " Miembros "
  ''' <summary>
  ''' Subclasses can reach the package DataSet; the parameters row and path stay private.
  ''' </summary>
  Protected _dsPaquete As DsPaqueteComunicaciones
  Private _parametros As DsPaqueteComunicaciones.ParametrosPaqueteRow
  Private _ruta As String
  Private _log As CapaUtil.ILog
#End Region

  ''' <summary>
  ''' A new, empty package: its one parameters row and a log that keeps the progress messages.
  ''' </summary>
  Public Sub New()
    _dsPaquete = New DsPaqueteComunicaciones
    _parametros = _dsPaquete.ParametrosPaquete.NewParametrosPaqueteRow()
    _parametros.Offline = False
    _parametros.OtrosDatos = False
    _parametros.PaqueteConGestion = False
    _dsPaquete.ParametrosPaquete.AddParametrosPaqueteRow(_parametros)
    _log = New CapaUtil.LogEnListOfString
  End Sub

  ''' <summary>
  ''' The package being built: its parameters, its external files and every table added to it.
  ''' </summary>
  Public ReadOnly Property DsSincronizar As DsPaqueteComunicaciones
    Get
      Return _dsPaquete
    End Get
  End Property

  ''' <summary>
  ''' The package's parameters row (dates, terminals, what it carries, its comment).
  ''' </summary>
  Public ReadOnly Property Parametros As DsPaqueteComunicaciones.ParametrosPaqueteRow
    Get
      Return _parametros
    End Get
  End Property

  ''' <summary>
  ''' The progress messages of the package being built.
  ''' </summary>
  Public Property Mensajes As CapaUtil.ILog
    Get
      Return _log
    End Get
    Set(value As CapaUtil.ILog)
      _log = value
    End Set
  End Property

  ''' <summary>
  ''' The folder the package is written to.
  ''' </summary>
  Public Property Ruta As String
    Get
      Return _ruta
    End Get
    Set(value As String)
      _ruta = value
    End Set
  End Property

  ''' <summary>
  ''' A table adapter on the active connection, the database the package is read from.
  ''' </summary>
  Protected Function ObtenerSincro() As CapaUtil.zTableAdapter
    Return New CapaUtil.zTableAdapter()
  End Function

  ''' <summary>
  ''' Reads every row of the table (its TableName is the database table) and adds it to the
  ''' package, telling the log which section it is.
  ''' </summary>
  Protected Function CrearInfoPaquete(ByVal tabla As DataTable, ByVal descripcion As String) As Boolean
    Return CrearInfoPaquete(New List(Of DataTable) From {tabla}, descripcion)
  End Function

  ''' <summary>
  ''' One section made of several tables, read and added in the list's order. False (and the
  ''' database's message in the log) when a table could not be read.
  ''' </summary>
  Protected Function CrearInfoPaquete(ByVal tablas As List(Of DataTable), ByVal descripcion As String) As Boolean
    _log.AnyadirMensaje(descripcion)
    For Each tabla As DataTable In tablas
      Dim ta As CapaUtil.zTableAdapter = ObtenerSincro()
      ta.Fill(tabla, "*", tabla.TableName)
      If ta.ErrorDescripcion.Length > 0 Then
        _log.AnyadirMensaje(ta.ErrorDescripcion)
        Return False
      End If
      If Not _dsPaquete.Tables.Contains(tabla.TableName) Then _dsPaquete.Tables.Add(tabla)
    Next
    Return True
  End Function

  ''' <summary>
  ''' A management table: added as any other, and the package is marked as carrying management
  ''' data (PaqueteConGestion).
  ''' </summary>
  Protected Function CrearInfoPaqueteGestion(ByVal tabla As DataTable, ByVal descripcion As String) As Boolean
    _parametros.PaqueteConGestion = True
    Return CrearInfoPaquete(tabla, descripcion)
  End Function

  ''' <summary>
  ''' Adds a photograph's file (name and content) to the package's external files.
  ''' </summary>
  Protected Sub CrearFotografiasNuevoPaquete(ByVal ruta As String)
    Dim fila As DsPaqueteComunicaciones.FicherosExternosRow = _dsPaquete.FicherosExternos.NewFicherosExternosRow()
    fila.NombreFichero = IO.Path.GetFileName(ruta)
    fila.Contenido = IO.File.ReadAllBytes(ruta)
    _dsPaquete.FicherosExternos.AddFicherosExternosRow(fila)
  End Sub

End Class
