'Parte del proceso de jalsavelnda que gestiona el uso de mesas con 
'_fichero mediante la asignacion/desasignacion
Public Class GestorMesasJalsavelnda

#Region " DataTable "
#Region " Miembros "
  ''' <summary>
  ''' A Public field, so callers can replace or edit the table directly.
  ''' </summary>
  Public SesionesAbiertas As CapaDatos.DsJalsavelnda.SesionesAbiertasDataTable
#End Region
#End Region

End Class
