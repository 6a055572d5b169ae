' Models list operations held in a queue. Each ClsSolOperacion carries a generation number and a
' TipoOperacion, and subclasses add the data an operation needs, such as a recordset, a DataTable
' with column names, or a filter text. The queue holder also keeps the active generation, and
' ClsSolResource lists image and list-style codes.
Namespace UseHermes

  Public Class ClsSolColaOperaciones
    Private mOperacion As Queue(Of ClsSolOperacion)
    Private mGeneracionActiva As Long
  End Class

  Public Class ClsSolOp_AsignarRecordset
    Inherits ClsSolOperacion
    Public RS As ClsSolRecordSet
  End Class

  Public Class ClsSolOp_DataTable_AsociarLineas
    Inherits ClsSolOperacion
    Public DT As DataTable
    Public ColumnaLinea As String
  End Class

  Public Class ClsSolOp_DataTable_Filtro
    Inherits ClsSolOperacion
    Public Filtro As String
  End Class

  Public Class ClsSolOp_DataTable_ListaSeleccion
    Inherits ClsSolOperacion
    Public DT As DataTable
    Public ColumnaVisual As String
    Public ForzarMinusculas As Boolean
  End Class

  Public Class ClsSolOperacion
    Public Generacion As Long
    Public Operacion As ClsSolOperacion.TipoOperacion

    ''' <summary>
    ''' NoAsignada = 0 is the default, so a new operation stays unassigned until Operacion is set.
    ''' </summary>
    Public Enum TipoOperacion As Integer
      NoAsignada = 0
      Limpiar = 1
      AsignarRecordset = 2
      PulsarPrimeroDeLaLista = 3
      Scroll_VerPrimeraPagina = 4
      Scroll_VerUltimaPagina = 5
      DataTable_AsociarLineas = 6
      DataTable_AsociarSublineas = 7
      DataTable_ListaSeleccion = 8
      DataTable_Rellenar = 9
      DataTable_Sincronizar = 10
      DataTable_Filtro = 11
    End Enum
  End Class

  Public Class ClsSolResource
    Public Enum Imagen As Integer
      Cancelar = 1
      Aceptar = 2
    End Enum

    Public Enum Lista As Integer
      Comandas = 1
      Simple = 2
      Simple2Botones = 3
      Grande = 4
      Multiseleccion = 5
      ComandasConSubMesas = 6
    End Enum
  End Class

End Namespace
