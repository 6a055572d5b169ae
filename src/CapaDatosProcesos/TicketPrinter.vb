Namespace Global

    ''' <summary>
    ''' The fiscal control of a document once it is saved (OrderEntry reaches it as Global.TicketPrinter,
    ''' since its own TicketPrinter field is the CashDrawerJournal). A failure is only reported.
    ''' </summary>
    Public Class TicketPrinter

        ''' <summary>
        ''' True when the sale passes the fiscal control (or no fiscal provider is in use); otherwise
        ''' False with the provider's message in Mensaje.
        ''' </summary>
        Public Shared Function ImprimirComprobante(ByVal Documento As CapaDatosProcesos.DocumentoVenta, ByVal Config As CapaDatosProcesos.PosTerminalConfig, ByRef Mensaje As String) As Boolean
            Mensaje = CapaDatosProcesos.AppSettings.ComprobarControlFiscal(Documento, Nothing)
            Return Mensaje = ""
        End Function

        ''' <summary>
        ''' As ImprimirComprobante for a credit note; the document it rectifies goes to the provider
        ''' with it.
        ''' </summary>
        Public Shared Function ImprimirComprobanteAbono(ByVal Abono As CapaDatosProcesos.DocumentoVenta, ByVal Documento As CapaDatosProcesos.DocumentoVenta, ByVal Config As CapaDatosProcesos.PosTerminalConfig, ByRef Mensaje As String) As Boolean
            Mensaje = CapaDatosProcesos.AppSettings.ComprobarControlFiscal(Abono, Documento)
            Return Mensaje = ""
        End Function

    End Class

End Namespace
