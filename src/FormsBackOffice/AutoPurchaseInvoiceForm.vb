' Declares a class whose only state is a Boolean flag and a zClsFoco reference.
Imports CapaUtil

Public Class AutoPurchaseInvoiceForm

    Private Cargado As Boolean
    Private Foco As zClsFoco

End Class
