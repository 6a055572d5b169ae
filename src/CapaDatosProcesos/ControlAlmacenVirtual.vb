''' <summary>
''' Holds a DsControl_AlmacenVirtual data set, one of its rows and a Modificado flag.
''' </summary>
Public Class ControlAlmacenVirtual

#Region " Miembros "
  Private _dsControl As CapaDatos.DsControl_AlmacenVirtual
  Private _fila As CapaDatos.DsControl_AlmacenVirtual.Control_AlmacenVirtualRow
  Public Modificado As Boolean
#End Region

End Class
