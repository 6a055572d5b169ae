' Windows form that owns a recalculation data table, created with the form, and a zClsFoco field.
Imports System.Windows.Forms
Imports CapaRecursos.Traducs
Imports CapaUtil
Imports CapaDatos
Imports CapaUtil.Utilidades

Public Class RecalcularCajasForm
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' WithEvents lets this form's methods handle the table's events through Handles clauses.
    ''' </summary>
    Private WithEvents RecalcularCajaTable As New CapaDatosProcesos.DsEspecialDos.DtRecalcularCajaDataTable
    Private Foco As zClsFoco


End Class
