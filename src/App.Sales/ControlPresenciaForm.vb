' Declares the form's shared state: presence tables, the typed employee and supervisor codes,
' flags such as errorMostrado that the write and close routines check, calculator press counters,
' and millisecond timing constants.
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatosPlanificaciones
Imports CapaUtil.zModSystemInfo
Imports CapaUtil
Imports CapaDatos
Imports Infragistics.Win

Public Class ControlPresenciaForm

    Private tablaPresencia As CapaDatos.DsControlPresencia.Control_PresenciaDataTable
    ''' <summary>
    ''' CargarAccionFiltro empties this code, and ProcesarCodigoEmpleado copies it into an empty
    ''' employee box.
    ''' </summary>
    Private codigoEmpleado As String
    Private controlActivo As Boolean
    Private valorActual As Decimal
    Private pendienteGuardar As Boolean
    Private textoComentario As String
    Private entradaRegistrada As Boolean
    Private codigoSupervisor As String
    Private contadorPulsaciones As Decimal
    Private valorAnterior As Decimal
    Private accionActual As String
    Private tablaPresenciaPendiente As CapaDatos.DsControlPresencia.Control_PresenciaDataTable
    Private consultaRealizada As Boolean
    Private errorMostrado As Boolean
    Private ultimoMarcaje As DateTime
    'Timer para control de tiempo minimo entre marcajes de empleado 20140128
    Private Const MinimoEntreMarcajesMs As Integer = 60000 ' 1 minuto en milisegundos
    ''' <summary>
    ''' A 2000 ms wait.
    ''' </summary>
    Private Const EsperaCortaMs As Integer = 2000 ' 2 segundos en milisegundos

End Class
