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
End Enum
