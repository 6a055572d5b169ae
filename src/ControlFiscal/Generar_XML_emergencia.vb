''' <summary>
''' Rebuilds and reprocesses one invoice identified by terminal, series and number. It loads the
''' stored document, then picks the fiscal processor and global info for the document's own
''' terminal, falling back to terminal "0". It then builds the invoice data and runs
''' ProcesarFactura. The result is "" when the processor reports no warnings, otherwise the warning
''' or an early error text, and the ResultadoFirma the processor returns is discarded.
''' </summary>
Public Class Generar_XML_emergencia

    Private Shared sErrorPreviaConError As String = "ERROR: LA FACTURA PREVIA TAMBIÉN ES ERRÓNEA"

    Public Shared Function GenerarXML(Terminal As String, Serie As String, Numero As String, BaseDatos As IControlFiscalBaseDatos, ListaConfig As ClsControlFiscal_ConfigLista) As String

        ' Only these three keys are filled in; the object serves just as the lookup key for the
        ' stored document.
        Dim RF As New ResultadoFirma With {.Terminal = Terminal, .Serie = Serie, .Numero = Numero}
        Dim ObjetoFactura As (DocumentoFiscal As IDocumentoFiscalNativo, auxInfo As Object) = BaseDatos.ObtenerDocumentoFiscalNativo(RF)

        If ObjetoFactura.DocumentoFiscal Is Nothing Then Return "ERROR: NO SE HA PODIDO LEER LA FACTURA A CORREGIR"

        'obtengo los datos específicos relativos al terminal en concreto
        Dim iTerminal As String = ObjetoFactura.DocumentoFiscal.TerminalDeFactura.ToString
        Dim InfoGlobal As InfoGlobalControlFiscal = ListaConfig.InfoGlobal(iTerminal)
        Dim ProcesadorFiscal As ControlFiscal.ProcesadorFiscal = ListaConfig.ProcesadorFiscal(iTerminal)
        If ProcesadorFiscal Is Nothing Then Return "ERROR: NO SE HA ENCONTRADO EL PROCESADOR FISCAL"

        'obtengo todos los datos de la factura
        Dim Factura As FacturaInfo = ObjetoFactura.DocumentoFiscal.ObtenerFacturaInfo(InfoGlobal, ObjetoFactura.auxInfo, False, True)
        If Factura Is Nothing OrElse Factura.ErrorInicializacion <> "" Then Return "ERROR: NO SE HA PODIDO OBTENER LA INFORMACIÓN DE LA FACTURA"

        Dim ProcesarFactura As (Resultado As ResultadoFirma, avisos As String) = ProcesadorFiscal.ProcesarFactura(Factura, InfoGlobal.ConfigUsuario)

        If ProcesarFactura.avisos <> "" Then Return ProcesarFactura.avisos

        Return ""

    End Function

End Class
