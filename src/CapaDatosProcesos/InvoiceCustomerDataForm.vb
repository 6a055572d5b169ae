' Form state shared across the partial class: a customer record, a WithEvents helper whose events
' the form can handle, and a loaded flag.
Partial Class InvoiceCustomerDataForm

    Private CustomerData As PassThroughClientDocument.DatosClienteDePaso
    Private WithEvents FocusManager As CapaUtil.zClsFoco
    Private Loaded As Boolean

End Class
