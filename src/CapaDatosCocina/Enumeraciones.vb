Imports System.ServiceModel

''' <summary>
''' Cuándo se avisa al T.P.V. Verifica que estos valores
''' son iguales a los definidos en los enumerados propios de la capa de datos del TPV, ya que se hace casting de valores
''' </summary>
Public Enum EnumAvisosTPV
    ''' <summary>
    ''' Values start at 0 and follow declaration order, and they are cast to the TPV's own enum,
    ''' so insert new members only at the end and never reorder.
    ''' </summary>
    Desactivado
    AlServirLinea
    AlServirNivel
    EnSalidaDePlatos
    AlBorrarComanda
    AlServirLineaEstadoPostPasado
    ' The names the kitchen display (Cocina) uses.
    NoNotificar = Desactivado
    NotificarAlPasar = AlServirLinea
    NotificarUltimoPlatoDeNivel = AlServirNivel
    NotificarAlFinalizar = AlBorrarComanda
End Enum

''' <summary>
''' Qué empleado poner en la comanda
''' </summary>
Public Enum EnumEmpleadoDeLaComanda As Integer
    ''' <summary>
    ''' El empleado que la inició
    ''' </summary>
    InicioComanda = 0
    ''' <summary>
    ''' El empleado de la última línea
    ''' </summary>
    UltimaLinea = 1
End Enum

''' <summary>
''' Values are explicit, so they stay stable if members are reordered.
''' </summary>
Public Enum EnumNivelesMostrados As Integer
    Todos = 0
    NoFinalizados = 1
    PrimerNoFinalizado = 2
    ''' <summary>
    ''' El último de los finalizados (al menos) y el primero de los no finalizados (si hay o habrá alguno, ya que se "predice" el próximo si
    ''' no lo hay).
    ''' </summary>
    UltimoFinalizadoYPrimerNoFinalizado = 3
End Enum

''' <summary>
''' Qué comportamiento tiene el Monitor Cocina al reestablecerse (pantallas conversacionales
''' que se van
''' </summary>
Public Enum EnumComportamientoAlReestablecer
    ''' <summary>
    ''' Implicit values from 0, so declaration order fixes the stored number.
    ''' </summary>
    Reestablecer
    NoReestablecer
    ''' <summary>
    ''' Avisa al usuario de qué pantallas se reestablecen y cuáles no
    ''' </summary>
    Avisar
End Enum


''' <summary>
''' Stored as Short, so keep explicit values within that range.
''' </summary>
Public Enum TipoAlturaLinea As Short
    Fija = 0
    FijaGrande = 1
    FijaMuyGrande = 2
    AjustadaSimple = 3
    AjustadaMultilinea = 4
End Enum
