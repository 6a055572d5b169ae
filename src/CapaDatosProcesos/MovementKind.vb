Imports CapaUtil

''' <summary>
''' Numbering starts at 1, so an unassigned MovementKind is 0, which matches no member.
''' </summary>
Public Enum MovementKind As Integer
  Entrada = 1
  Salida = 2
  Traspaso = 3
  Ajuste = 4
  Devolucion = 5
  Merma = 6
  Venta = 7
  Compra = 8
  ''' <summary>
  ''' Initial stock of a warehouse: replaces, adds to or clears its initial units (TipoSI 1, 2, 3).
  ''' </summary>
  CIERRE_CAJA = 9
  FABRICACION = 10
End Enum
