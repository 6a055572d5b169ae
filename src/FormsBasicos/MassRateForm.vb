Imports CapaUtil

Partial Public Class MassRateForm
    ''' <summary>
    ''' Each of these fields starts as Nothing until something assigns it.
    ''' </summary>
    Private objFoco As zClsFoco
    Private CajasFoco As String
    Private objTeclado As zFormTeclado

End Class
