' Holds the private state shared by the other parts of this partial form: the chosen date, room
' and meal, profile data, time-slot arrays and data tables.
#Region "Imports"

Imports CapaDatos
Imports CapaDatos.DsPerfilReservas
Imports CapaDatosProcesos.Seguridad_DatosProcesos
Imports CapaUtil
Imports CapaUtil.zGrid
Imports CapaUtil.zFunciones
Imports CapaUtil.zFormatStr
Imports CapaRecursos.LibBotonesImagenes
Imports CapaUtil.zTraduccion
Imports FormsBasicos
Imports FormsBackOffice

#End Region

Partial Public Class ReservationAvailabilityForm
#Region " Declara Variables y Objetos "

    '   Variables 
    '   ..........
    Private reservationDate As Date            ' Fecha 
    Private roomId As Decimal         ' Salon
    Private mealType As Integer         ' Comida (1,2)   

    Private linesTable As DataTable ' Datatable de las lineas

    Private slotIndex As Integer
    Private slotCount As Integer

    ''' <summary>
    ''' Both arrays are declared without bounds, so they stay Nothing until sized elsewhere in the
    ''' class.
    ''' </summary>
    Private slotStartTimes() As DateTime
    Private slotEndTimes() As DateTime

    Private profileLine As PerfilReservas_LineasRow

    Private profileId As Decimal

    Private reservationsTable As DataTable

#End Region

End Class
