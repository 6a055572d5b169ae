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

End Class
