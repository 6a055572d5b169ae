Imports CapaUtil

Partial Public Class WarehouseTransferForm
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' Starts False, as Visual Basic defaults Boolean fields.
    ''' </summary>
    Private mbCarga As Boolean
    ''' <summary>
    ''' Holds Nothing until something assigns it.
    ''' </summary>
    Private moFoco As zClsFoco


End Class
