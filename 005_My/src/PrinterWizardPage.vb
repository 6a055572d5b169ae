''' <summary>
''' Wizard page for choosing the ticket printer and two kitchen printers.
''' </summary>
Public Class PrinterWizardPage
    Implements IControlHost

    Private mObjetoPadre As OffsetCalculator

    Private mProgramando As Boolean
    Private mTituloPagina As String
End Class
