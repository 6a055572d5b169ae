' Gives this partial form private state: a Boolean flag, a Decimal and an Integer.
Imports CapaUtil

Partial Public Class WifiManualKeyForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "Declaraciones"
    Private mAceptado As Boolean
    Private mImporte As Decimal
    Private mMinutos As Integer
#End Region

End Class
