''' <summary>
''' Reservation state: a DsReservas set, its header row, the id, an article table and a process-wide
''' _cargado flag.
''' </summary>
Public Class GestorReservas

#Region " Miembros "
  Private _dsReservas As CapaDatos.DsReservas
  Private _cabecera As CapaDatos.DsReservas.Reservas_CabeceraRow
  Private _idReserva As Integer
  Private _articulos As CapaDatos.DsArticulos.ArticulosDataTable
  Private Shared _cargado As Boolean
#End Region

End Class
