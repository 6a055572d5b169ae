' Declares a class that holds a Boolean flag and a zClsFoco field.
Imports CapaUtil
Imports CapaDatos_Stocks

Public Class PurchaseNoteTransferForm
    Private stateFlag As Boolean
    Private focusHandler As zClsFoco
End Class
