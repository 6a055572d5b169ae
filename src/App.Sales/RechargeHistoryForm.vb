' A form built on CapaUtil.FormBaseVisualConPie that holds private state for recharge history: an
' amount, three dates, configuration, printer and history rows, and two flags.
Imports CapaDatos

Public Class RechargeHistoryForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region " Declaraciones "

    Private amount As Decimal
    Private startDate As Date
    Private endDate As Date
    Private currentDate As Date
    ''' <summary>
    ''' These typed dataset rows are Nothing until assigned.
    ''' </summary>
    Private rechargeConfig As CapaDatos.DsConfigRecargasMovil.Config_RecargasMovilRow
    Private printer As CapaDatos.DsImpresoras.ImpresorasRow
    Private currentRow As DsRecargasMovilHistorico.RecargasMovil_HistoricoRow
    ''' <summary>
    ''' Both flags start False by default.
    ''' </summary>
    Private loaded As Boolean
    Private busy As Boolean

#End Region

End Class
