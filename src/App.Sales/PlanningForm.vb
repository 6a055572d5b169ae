' Holds this form's shared class-level state: an appointment form, a lock service, the planning's
' code and description, the date range and interval the operator sees, and appointment items.
Imports System.Drawing.Drawing2D

Partial Public Class PlanningForm

#Region " Variables a Nivel de Clase "

    Private appointmentForm As PlanningAppointmentForm
    Private lockService As CapaUtil.zBloqueoWCF
    Private planningCode As Decimal
    Private planningDescription As String

    'Datos de la Planning que ve el operador 
    Private viewStartDate As Date
    Private viewEndDate As Date
    Private viewInterval As Decimal
    Private appointmentItems As CapaDatos.DsPlanning.Planning_Cita_ArticuloDataTable

    Private isInitialized As Boolean

#End Region

End Class
