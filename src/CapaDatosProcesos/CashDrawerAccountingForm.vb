Partial Class CashDrawerAccountingForm
    Inherits CapaUtil.FormBaseVisual

    Dim HayIncremento As Boolean = False
    Dim ValorTotalCajon As Decimal
    Dim StrFiltroCobros, StrFiltroPagos As String
    Dim importeAcobrar As Decimal
    Dim importeAretirar As Decimal

    ''' <summary>
    ''' WithEvents lets methods of this class attach to the timer's Tick event through a Handles
    ''' clause.
    ''' </summary>
    Private WithEvents TimerVisual As System.Windows.Forms.Timer

    Dim GuiSalirFormulario As Boolean
    Dim GuiVaciarStackerSalir As Boolean

    Dim ViendoContabilidad As Boolean
    Dim VisorVisible As Boolean
    ''' <summary>
    ''' Holds a parameterless RefreshCallback and stays Nothing until assigned.
    ''' </summary>
    Dim ModoSalir As RefreshCallback

    Private Delegate Sub RefreshCallback()

End Class
