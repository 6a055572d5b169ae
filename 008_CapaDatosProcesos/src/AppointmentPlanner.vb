Imports CapaDatos

Public Class AppointmentPlanner

#Region "DECLARACIONES"

    Public Event AppointmentChanged As AppointmentHandler

    Private mCita As DsPlanning.PlanningRow
    Private mFechaCita As Date
    Private mObjetoPlanning As DsPlanning

    Private WithEvents mControlVisorResidente As CapaUtil.IVisorCitas

    Private mDatosCita As DsPlanning.Planning_CitaRow

#End Region

    ''' <summary>
    ''' The handler can set Cancel to True to reject the appointment in mCitaNew.
    ''' </summary>
    Public Delegate Sub AppointmentHandler(mCitaNew As DsPlanning.Planning_CitaRow, ByRef Cancel As Boolean)

End Class
