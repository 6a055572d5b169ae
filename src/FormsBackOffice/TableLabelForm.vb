Partial Public Class TableLabelForm
    Inherits CapaUtil.FormBaseVisual

#Region " Variables Privadas y Propiedades "

    Private moFoco As CapaUtil.zClsFoco 'Objeto para controlar el paso del foco entre controles
    ''' <summary>
    ''' Starts at 0, the Decimal default, until assigned.
    ''' </summary>
    Private mdValorCantidad As Decimal
    ''' <summary>
    ''' Starts False, the Boolean default, until set.
    ''' </summary>
    Private mbCambiandoValores As Boolean

#End Region

End Class
