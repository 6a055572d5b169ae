' Drives invoices through the fiscal database: numbering lookup, registering a new signed invoice,
' dry-run validation and correction of stored results. ProcesarFactura takes a per-tax-ID lock and
' a transaction. Inside them it reads the last numbering, checks the invoice is new, has the
' platform's document processor build and sign it, stores the result and the new last signature,
' then commits. Failures come back as values rather than exceptions: a message string, or -1 from
' the numbering lookup. An empty string means success.
Imports ControlFiscal.EnumeracionesFiscales

Public Class ProcesadorFiscal

    Public InfoGlobal As InfoGlobalControlFiscal
    ''' <summary>
    ''' May be Nothing; ProcesarFactura then skips the new-document notification.
    ''' </summary>
    Private GestorEnviosInternet As GestorEnviosInternet
    Private ControlFiscalBloqueoFactory As IControlFiscalBloqueoFactory


    Public Sub New(InfoGlobal As InfoGlobalControlFiscal,
                   ByVal GestorEnviosInternet As GestorEnviosInternet,
                   ControlFiscalBloqueoFactory As IControlFiscalBloqueoFactory)

        Me.InfoGlobal = InfoGlobal
        Me.GestorEnviosInternet = GestorEnviosInternet
        Me.ControlFiscalBloqueoFactory = ControlFiscalBloqueoFactory

    End Sub

    ''' <summary>
    ''' Returns -1 when the numbering lookup fails. An empty or non-numeric last number, or one of
    ''' another series, counts as 0, so the result is 1. A stored "41" gives 42.
    ''' </summary>
    Public Function PrimerNumeroUsablePorSerie(ByVal Serie As String) As Int32

        Dim ResultadoBBDD As IUltimaNumeracionEntity

        ResultadoBBDD = InfoGlobal.BaseDatos.UltimaNumeracionGet(InfoGlobal.InfoPresentador.IDFiscal.ValorID)

        If ResultadoBBDD.Status = EntityStatus.WithErrors Then
            Return -1
        End If

        ' The last numbering is kept per tax ID; its number counts only when it belongs to this series.
        Dim ultimo_numero As Int32
        ' The stored series is compared with the normalised form of the argument, so callers may
        ' pass the series as entered.
        If ResultadoBBDD.UltimaSerie <> InfoGlobal.PlataformaFiscal.NormalizaCadenaSerieFactura(Serie) OrElse
           Not Int32.TryParse(ResultadoBBDD.UltimoNumero, ultimo_numero) Then
            ultimo_numero = 0
        End If

        'el primero siempre será el último + 1
        Return ultimo_numero + 1

    End Function


    ''' <summary>
    ''' On success this returns the signature result with an empty string; on failure it returns
    ''' Nothing with a message. Every failure after the transaction starts returns before Commit is
    ''' reached.
    ''' </summary>
    Public Function ProcesarFactura(Fact As FacturaInfo,
                               ByVal ConfigUsuario As IConfigUsuario) As (ResultadoFirma As ResultadoFirma, CadenaError As String)

        If Fact Is Nothing Then
            Return (Nothing, "ERROR: EL OBJETO DE FACTURA FISCAL ES NULO")
        End If

        Fact.PrepararFactura(InfoGlobal.PlataformaFiscal)

        Dim IDFiscalComercio As String = InfoGlobal.InfoPresentador.IDFiscal.ValorID

        ' The lock is keyed on the tax ID, not the series, even though the failure message names
        ' the series. VB's Using accepts Nothing, so the explicit check is what detects a lock
        ' that was not obtained. The lock is held until the method returns, which includes the
        ' commit and the notification.
        Using BloqueoSerieDocumentosNIF As IDisposable = IControlFiscalBloqueoFactoryUtils.GetBloqueoCrearDocumentoNIF(Me.ControlFiscalBloqueoFactory, IDFiscalComercio)

            If BloqueoSerieDocumentosNIF Is Nothing Then
                Return (Nothing, $"NO SE HA PODIDO BLOQUEAR LA SERIE [{Fact.CabeceraFactura_Serie}]")
            End If

            Using Transaccion As IControlFiscalBaseDatosTransaccion = InfoGlobal.BaseDatos.IniciarTransaccion()

                If Transaccion Is Nothing Then
                    Return (Nothing, "NO SE HA PODIDO INICIAR LA TRANSACCIÓN EN LA BASE DE DATOS")
                End If

                Dim UltimaNumeracionEntity As IUltimaNumeracionEntity

                ' InfoEncadenado is built from this entity before ActualizaConFactura writes this
                ' invoice's data into the same entity; keep that order.
                UltimaNumeracionEntity = InfoGlobal.BaseDatos.UltimaNumeracionGet(IDFiscalComercio)
                If UltimaNumeracionEntity.Status = EntityStatus.WithErrors Then
                    Return (Nothing, $"NO SE HA PODIDO RECUPERAR LA ÚLTIMA NUMERACIÓN DEL NIF [{IDFiscalComercio}]")
                End If

                'La llamada a este constructor IMPLICA realizar las comprobaciones del último documento
                Dim InfoEncadenado As New InfoEncadenado(UltimaNumeracionEntity)

                Dim ResultadoFirmaEntity As IResultadoFirmaEntity

                ResultadoFirmaEntity = InfoGlobal.BaseDatos.ResultadoFirmaGet(Fact.CabeceraFactura_Serie, Fact.CabeceraFactura_Numero)
                If ResultadoFirmaEntity.Status = EntityStatus.WithErrors Then
                    Return (Nothing, ResultadoFirmaEntity.ErrorMessage)
                End If

                ' A new serie and number must come back with status Created. Any other status,
                ' such as an already loaded record, rejects the invoice as existing.
                If ResultadoFirmaEntity.Status <> EntityStatus.Created Then
                    Return (Nothing, "LA FACTURA YA EXISTE EN LA BASE DE DATOS DEL CONTROL FISCAL")
                End If

                'Completamos el último número de documento antes de formar la factura
                UltimaNumeracionUtils.ActualizaConFactura(UltimaNumeracionEntity, InfoGlobal.PlataformaFiscal, Fact)

                Dim ProcesadorDocumento As IProcesadorDocumentos = InfoGlobal.PlataformaFiscal.ProcesadorDocumentos

                ProcesadorDocumento.Procesar(Fact, InfoEncadenado, InfoGlobal)

                ' A processor error aborts before anything is written.
                If ProcesadorDocumento.CadenaError <> "" Then
                    Return (Nothing, ProcesadorDocumento.CadenaError)
                End If

                ' Set before DeepCopyTo so that it is part of what gets stored.
                ProcesadorDocumento.ResultadoFirma.InfoEpigrafes = Fact.GetInfoEpigrafes(ConfigUsuario)

                ProcesadorDocumento.ResultadoFirma.DeepCopyTo(ResultadoFirmaEntity)
                If Not InfoGlobal.BaseDatos.ResultadoFirmaSet(ResultadoFirmaEntity) Then
                    Return (Nothing, ResultadoFirmaEntity.ErrorMessage)
                End If

                ' The new signature becomes UltimaFirma, which the next ProcesarFactura call reads
                ' back and passes to InfoEncadenado.
                UltimaNumeracionEntity.UltimaFirma = ProcesadorDocumento.ResultadoFirma.Firma
                If Not InfoGlobal.BaseDatos.UltimaNumeracionSet(UltimaNumeracionEntity) Then
                    Return (Nothing, UltimaNumeracionEntity.ErrorMessage)
                End If

                ' The notification below runs only after this commit succeeds.
                If Not Transaccion.Commit Then
                    Return (Nothing, "NO SE HA PODIDO FINALIZAR LA TRANSACCIÓN EN LA BASE DE DATOS")
                End If

                'Hemos registrado la factura de forma correcta.
                If Not Me.GestorEnviosInternet Is Nothing Then
                    Me.GestorEnviosInternet.InformaNuevoDocumentoEnSerie(Fact.CabeceraFactura_Serie, Fact.CabeceraFactura_Terminal)
                End If

                Return (ProcesadorDocumento.ResultadoFirma, "")

            End Using

        End Using

    End Function

    ''' <summary>
    ''' This is a dry run. The invoice is processed with blank chaining data and the processor's
    ''' error text is returned. The method takes no lock, opens no transaction and makes no database
    ''' call itself.
    ''' </summary>
    Public Function ValidacionPreviaFactura(Fact As FacturaInfo) As String

        If Fact Is Nothing Then
            Return "ERROR: EL OBJETO DE FACTURA FISCAL ES NULO"
        End If

        Fact.PrepararFactura(InfoGlobal.PlataformaFiscal)

        'Para poder procesar una factura sin grabar nada en la base de datos, necesitamos un objeto IInfoEncadenado,
        'pero como no se va a tener en cuenta para nada, pasamos un objeto en blanco
        Dim InfoEncadenado As New InfoEncadenado("", "", "", "", "")

        Dim ProcesadorDocumento As IProcesadorDocumentos = InfoGlobal.PlataformaFiscal.ProcesadorDocumentos

        ProcesadorDocumento.Procesar(Fact, InfoEncadenado, InfoGlobal)

        If ProcesadorDocumento.CadenaError <> "" Then
            Return ProcesadorDocumento.CadenaError
        End If

        'Esta validación se debe pasar sin errores
        Return ""

    End Function

    Public Function PuedoCorregirDocumento(RFirma As IResultadoFirmaEntity) As String

        Dim ProcesadorDocumento As IProcesadorDocumentos = InfoGlobal.PlataformaFiscal.ProcesadorDocumentos
        Dim msg As String = ProcesadorDocumento.CorrectorDocumentos.PuedoCorregirDocumento(RFirma)
        Return msg

    End Function

    ''' <summary>
    ''' The corrector applies the XML file to RFirma, and RFirma is saved only when the corrector
    ''' returns an empty message. No lock or transaction is used. A failed save returns a fixed
    ''' text, not the entity's ErrorMessage.
    ''' </summary>
    Public Function ImportarXML_Corregido(RFirma As IResultadoFirmaEntity,
                                          PathXML As String) As String

        Dim ProcesadorDocumento As IProcesadorDocumentos = InfoGlobal.PlataformaFiscal.ProcesadorDocumentos
        Dim Msg As String = ProcesadorDocumento.CorrectorDocumentos.ImportarXML_Corregido(RFirma, PathXML, Me.InfoGlobal)

        If Msg <> "" Then
            Return Msg
        End If

        'Grabamos el fichero
        Dim ResultRegister As Boolean = InfoGlobal.BaseDatos.ResultadoFirmaSet(RFirma)
        If Not ResultRegister Then
            Return "Error al grabar fichero"
        End If

        Return ""

    End Function


    ''' <summary>
    ''' This requires the opposite of ProcesarFactura: the result must already be Loaded. The
    ''' invoice is re-processed with chaining built from that stored result. The signed output must
    ''' parse as XML, is imported into the same entity and is saved. The last numbering is not
    ''' touched, and no lock or transaction is taken.
    ''' </summary>
    Public Function CorregirFactura(RFirmaEntity As IResultadoFirmaEntity, Fact As FacturaInfo,
                                    ByVal ConfigUsuario As IConfigUsuario) As String

        If RFirmaEntity Is Nothing Then
            Return "ERROR: EL OBJETO DE RESULTADO FISCAL ES NULO"
        End If

        If Fact Is Nothing Then
            Return "ERROR: EL OBJETO DE FACTURA FISCAL ES NULO"
        End If

        If RFirmaEntity.Status <> EntityStatus.Loaded Then
            Return "LA FACTURA NO EXISTE EN LA BASE DE DATOS DEL CONTROL FISCAL"
        End If

        Fact.PrepararFactura(InfoGlobal.PlataformaFiscal)

        Dim IDFiscalComercio As String = InfoGlobal.InfoPresentador.IDFiscal.ValorID

        Dim InfoEncadenado As New InfoEncadenado(RFirmaEntity)

        Dim ProcesadorDocumento As IProcesadorDocumentos = InfoGlobal.PlataformaFiscal.ProcesadorDocumentos

        ProcesadorDocumento.Procesar(Fact, InfoEncadenado, InfoGlobal)

        If ProcesadorDocumento.CadenaError <> "" Then
            Return ProcesadorDocumento.CadenaError
        End If

        'Ahora tenemos en WS_OutInfo el valor del mensaje de salida
        ProcesadorDocumento.ResultadoFirma.InfoEpigrafes = Fact.GetInfoEpigrafes(ConfigUsuario)
        Dim DocumentoFirmado As String = ProcesadorDocumento.ResultadoFirma.DocumentoFirmadoString

        ' Checked first so an empty output gets its own message instead of the XML parse error.
        If String.IsNullOrWhiteSpace(DocumentoFirmado) Then
            Return "Error: no existe contenido XML"
        End If

        Dim DocXML As New Xml.XmlDocument

        Try
            DocXML.LoadXml(DocumentoFirmado)
        Catch ex As Exception
            Return "Error: el fichero XML tiene errores"
        End Try

        Dim ProcesadorDocumentos As IProcesadorDocumentos = Me.InfoGlobal.PlataformaFiscal.ProcesadorDocumentos
        Dim Msg As String = ProcesadorDocumentos.CorrectorDocumentos.ImportarXML_Corregido(RFirmaEntity, DocXML, Me.InfoGlobal)

        If Msg <> "" Then
            Return Msg
        End If

        'Grabamos el fichero
        Dim Result As Boolean = InfoGlobal.BaseDatos.ResultadoFirmaSet(RFirmaEntity)
        ' Unlike ImportarXML_Corregido, this passes on the entity's own ErrorMessage.
        If Not Result Then
            Return RFirmaEntity.ErrorMessage
        End If

        Return ""

    End Function

End Class
