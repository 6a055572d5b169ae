''' <summary>
''' Turns one invoice into a signed TicketBAI document and its fiscal result. It checks for a
''' certificate, builds and checks a FacturaDTO, has the injected generator produce the native
''' object, and signs it with FirmaTicketBai. It then fills ResultadoFirma with the zipped signed
''' document, a truncated signature, the identifier, the QR string and the chaining data. Each
''' Procesar call first resets both outputs, and any failure stops the call with only CadenaError
''' set, leaving ResultadoFirma as Nothing.
''' </summary>
Public Class ProcesadorDocumentoTicketBai(Of T)
    Implements IProcesadorDocumentos

    Private _GeneradorDocsNativos As IGeneradorObjetoFiscalNativo(Of T)
    Public ReadOnly Property ResultadoFirma As ResultadoFirma = Nothing Implements IProcesadorDocumentos.ResultadoFirma
    Public ReadOnly Property CadenaError As String = "" Implements IProcesadorDocumentos.CadenaError

    Public ReadOnly Property CorrectorDocumentos As ICorrectorDocumentos Implements IProcesadorDocumentos.CorrectorDocumentos

    Public Sub New(generadorDocsNativos As IGeneradorObjetoFiscalNativo(Of T), CorrectorDocumentos As ICorrectorDocumentos)
        _GeneradorDocsNativos = generadorDocsNativos
        Me._CorrectorDocumentos = CorrectorDocumentos
    End Sub

    Public Sub Procesar(FactInfo As FacturaInfo, Encadenado As InfoEncadenado, InfoGlobal As InfoGlobalControlFiscal) Implements IProcesadorDocumentos.Procesar
        _ResultadoFirma = Nothing
        _CadenaError = ""

        '0 - EN EL MARCO DE TBAI NO HAY SUBSANACIONES
        If InfoGlobal.Certificado Is Nothing Then
            _CadenaError = $"NO SE DISPONE DE UN CERTIFICADO VÁLIDO"
            Exit Sub
        End If

        '1 - CREAMOS DTO
        'Creamos la DTO y comprobamos errores fiscales
        Dim FacturaDTO As New ControlFiscal.FacturaDTO(InfoGlobal.PlataformaFiscal, FactInfo, InfoGlobal.InfoPresentador)

        If FacturaDTO.ErrorFactura <> "" Then
            _CadenaError = $"ERROR DE VALIDACIÓN FISCAL: {vbCrLf & FacturaDTO.ErrorFactura}"
            Exit Sub
        End If

        Dim Serie = FacturaDTO.CabeceraFactura_Serie
        Dim Numero = FacturaDTO.CabeceraFactura_Numero
        ' Keeps the date part only, so the identifier, the stored date and the LROE comparison all
        ' ignore the time of day.
        Dim Fecha As New Date(FacturaDTO.CabeceraFactura_FechaHora.Year, FacturaDTO.CabeceraFactura_FechaHora.Month, FacturaDTO.CabeceraFactura_FechaHora.Day)
        Dim Terminal = FactInfo.CabeceraFactura_Terminal

        '2 - CREAMOS EL XML DE LA TARJETA DTO
        Dim TupleResultadoXMLcreated = _GeneradorDocsNativos.GeneraObjetoFiscal(FacturaDTO, Encadenado, InfoGlobal)
        If TupleResultadoXMLcreated.Item2 <> "" Then
            _CadenaError = $"ERROR AL GENERAR OBJETO TicketBAI: {TupleResultadoXMLcreated.Item2}"
            Exit Sub
        End If

        '3 - FIRMAMOS EL DOCUMENTO
        Dim FirmaTBAI = New ControlFiscal.FirmaTicketBai(InfoGlobal.PlataformaFiscal)
        FirmaTBAI.Firmar(TupleResultadoXMLcreated.Item1, InfoGlobal.Certificado)

        If FirmaTBAI.CadenaError <> "" Then
            _CadenaError = $"ERROR AL FIRMAR OBJETO TicketBAI: {FirmaTBAI.CadenaError}"
            Exit Sub
        End If

        '4 - TERMINADO - CREAMOS EL RESULTADO FORMACIONDOCUMENTO
        Dim IDfiscalPresentador = InfoGlobal.InfoPresentador.IDFiscal.ValorID
        _ResultadoFirma = New ResultadoFirma(Serie, Numero, Fecha, Terminal, IDfiscalPresentador)
        Me.ResultadoFirma.DocumentoFirmadoZIP = CompresionCadenas.ZipString(FirmaTBAI.DocumentoFirmado)
        ' The signature is cut to at most 100 characters, and the identifier below is computed
        ' from this cut value, so changing the limit changes the identifier.
        Me.ResultadoFirma.Firma = CadenaLongitudMaxima(FirmaTBAI.SignatureValue, 100)

        Dim IDEmisior = FacturaDTO.Emisor_IDFiscal.ValorID
        Me.ResultadoFirma.Identificativo = CalculoIdentificativo_TicketBAI.IdentificativoTBAI(IDEmisior, Fecha, Me.ResultadoFirma.Firma)
        Me.ResultadoFirma.CodigoQR = ControlFiscal.CalculoQR_TicketBAI.CadenaCodigoQR(
                                            InfoGlobal.PlataformaFiscal.CabeceraURL_QR,
                                            Me.ResultadoFirma.Identificativo,
                                            FacturaDTO.CabeceraFactura_Serie,
                                            FacturaDTO.CabeceraFactura_Numero,
                                            FacturaDTO.CadenaNormalizadaImporteTotal)
        ' Records the previous-document data from Encadenado that this document was generated
        ' with.
        Me.ResultadoFirma.AnteriorSerie = Encadenado.AnteriorSerie
        Me.ResultadoFirma.AnteriorNumero = Encadenado.AnteriorNumero
        Me.ResultadoFirma.AnteriorFirma = Encadenado.AnteriorFirma
        Me.ResultadoFirma.AnteriorFecha = Encadenado.AnteriorFecha
        ' Resets the web submission fields: empty tracking code and message, date 1 January 2000.
        Me.ResultadoFirma.CodigoSeguimientoWeb = ""
        Me.ResultadoFirma.FechaPresentacionWeb = New Date(2000, 1, 1)
        Me.ResultadoFirma.MensajeWeb = ""
        ' Invoices on or after the platform's LROE start date become SinVerificar and earlier ones
        ' Ignorable. With the 2100 start date both TicketBAI variants pass, any earlier invoice is
        ' Ignorable.
        If Fecha >= InfoGlobal.PlataformaFiscal.LROE_FechaInicio Then
            Me.ResultadoFirma.EstadoFacturaWeb = EnumeracionesFiscales.TipoEstadoFactura.SinVerificar
        Else
            Me.ResultadoFirma.EstadoFacturaWeb = EnumeracionesFiscales.TipoEstadoFactura.Ignorable
        End If
    End Sub

    ''' <summary>
    ''' Returns the string unchanged when it fits, otherwise its first Longitud characters, so a
    ''' 120-character value keeps its first 100.
    ''' </summary>
    Private Function CadenaLongitudMaxima(sIn As String, Longitud As Integer) As String
        Dim Max = sIn.Length
        If Max <= Longitud Then Return sIn

        Return sIn.Substring(0, Longitud)
    End Function

End Class
