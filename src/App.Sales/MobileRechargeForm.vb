' Partial declaration that holds the form's state: a data table, a mobile-recharge configuration
' row, a printer row and a reprint flag, plus three delegate types taking a string, nothing, or a
' message with an icon.
Partial Public Class MobileRechargeForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private tableData As DataTable
    '-Dat. de Rec.Mov.
    Private rechargeConfig As CapaDatos.DsConfigRecargasMovil.Config_RecargasMovilRow
    'Datos de la impresora
    Private printerRow As CapaDatos.DsImpresoras.ImpresorasRow
    Private reprintFlag As Boolean

    Private Delegate Sub TextHandler(ByVal padNumPedido As String)
    Private Delegate Sub ActionHandler()
    Private Delegate Sub MessageHandler(ByVal padMsg As String, ByVal padTipoIcono As MessageBoxIcon)
End Class
