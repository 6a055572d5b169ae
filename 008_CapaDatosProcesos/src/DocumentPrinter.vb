Public Class DocumentPrinter

    Private _session As SessionContext
    ''' <summary>
    ''' Of type PrinterSettings2, not the System.Drawing.Printing PrinterSettings class.
    ''' </summary>
    Private _settings As PrinterSettings2

End Class
