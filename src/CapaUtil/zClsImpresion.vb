' Holds a print design (elements grouped by section code, section rows, paper, optional condition
' rules and output options) and renders a DataSet through it. Output goes either to paged
' documents for driver, PDF, mail, HTML or bitmap devices, or to a control-code text stream for
' matrix printers. Designs are read from XML as a flat ElementosXML list, which InicializaDisenyo
' rebuilds into the per-section dictionary; GuardarDisenyo does the reverse. Printing works on a
' copy of the data: recursive walks follow child relations from the master row, render the section
' bound to each row's table, and remove each row once it is printed. When a page fills, the walk
' records the pending row and starts again from the top, printing only header sections until it
' reaches that row. OpSerie being set selects the matrix path, and kitchen-order variants add
' per-order headers and paper cuts.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Windows.Forms
Imports System.Xml.Serialization

''' <summary>
''' XmlSerializer writes and reads only the public fields below (ElementosXML, SeccionesDisenyo,
''' DsCondiciones, NivelesDisenyo, PapelDisenyo, OpSerie, OpCLP). All runtime print state is kept in
''' private fields, which it skips; NonSerialized keeps some of them out of binary serialization as
''' well.
''' </summary>
<Serializable()> _
Public Class zClsImpresion

#Region " Adaptación de ETI"

    ''' <summary>
    ''' Flat element list used only around serialization. GuardarDisenyo fills it from mElementos
    ''' before writing and clears it afterwards. InicializaDisenyo turns each entry into an
    ''' ElementoDisenyo in mElementos and then clears it.
    ''' </summary>
    Public ElementosXML As New List(Of zClsImpesionElementosXML)
    ''' <summary>
    ''' Section rows carry codSeccion, TablaBase (the data table the section binds to), Tipo,
    ''' AlturaMM, and the codes of the header and footer sections. Lookups by table name trim and
    ''' ignore case, and they take the first matching row.
    ''' </summary>
    Public SeccionesDisenyo As New zDsConfiguracionDisenyo.SeccionDataTable
    ''' <summary>
    ''' Optional condition rules; AplicarCondiciones does nothing while this is Nothing.
    ''' </summary>
    Public DsCondiciones As DsDisenyoCondiciones = Nothing
    ''' <summary>
    ''' Level descriptions indexed by level number minus one. InicializaImpresionCocina fills in
    ''' nine blanks when this is Nothing, so kitchen levels must stay within the array.
    ''' </summary>
    Public NivelesDisenyo() As String
    Public PapelDisenyo As zModImpresionDeclaracions.PapelesDefinidos.Papel
    ''' <summary>
    ''' When OpSerie is set, ImprimirDisenyo and ImprimirCocina take the matrix text path. Otherwise
    ''' they take the driver path, which reads OpCLP without a null check, so one of the two must be
    ''' set.
    ''' </summary>
    Public OpSerie As OpcionesSerie = Nothing
    Public OpCLP As OpcionesCLP = Nothing

    ''' <summary>
    ''' Device the current print was requested from. DameNuevoImpresor uses its type to choose
    ''' bitmap output, and the matrix sender receives it too.
    ''' </summary>
    <NonSerialized()>
    Private mDispositivoOrigen As New Perifericos.IdenticadorDispositivo
    ''' <summary>
    ''' Set once the metrological column header has been laid out, so GenerarLineaBalanzaPC adds it
    ''' only once per generated document.
    ''' </summary>
    Private mBalanzaPC_CabeceraLineasImprimida As Boolean
    ''' <summary>
    ''' Working copy of the caller's DataSet. Rows are removed from it as they print, so each print
    ''' starts from a fresh Copy and the caller's data is not consumed.
    ''' </summary>
    Private mDs As DataSet
    ''' <summary>
    ''' Height in pixels of the last rendered Tipo 3 section. GenerarSeccion subtracts it from the
    ''' body space and adds it back to the overflow limit.
    ''' </summary>
    Private mAlturaCabeceraCLP As Integer = 0
    ''' <summary>
    ''' Lock taken by ImprimirDisenyo and ImprimirCocina, so that prints through one design run one
    ''' at a time over the shared field state.
    ''' </summary>
    Private objBloqueo As New Object
    ''' <summary>
    ''' Design elements keyed by section code. ListaElementos returns this same dictionary, so
    ''' callers see and change the live content.
    ''' </summary>
    Private mElementos As New Dictionary(Of Integer, List(Of zIImpresionElementos))
    ''' <summary>
    ''' Page continuation flag. When a row does not fit, the row is stored in mDrPendiente and this
    ''' flag is set. The next pass walks from the master row again, printing only header sections
    ''' until it reaches that row by reference.
    ''' </summary>
    Private mBuscandoPendiente As Boolean = False
    Private mTablaMaster As DataTable
    <NonSerialized()>
    Private mDrPendiente As DataRow
    ''' <summary>
    ''' Page counter used by #PAG fields and exposed as Pagina_Slip.
    ''' </summary>
    Private mNumeroDePagina As Integer = 1
    ''' <summary>
    ''' Vertical cursor. It counts pixels in the driver path and text lines in the matrix path,
    ''' where ImprimeSeccion adds one for each emitted line.
    ''' </summary>
    Private mPosicionYPaginaActual As Integer = 0
    ''' <summary>
    ''' Pixels reserved at the bottom of the page for the footer; it is 0 unless the paper respects
    ''' footer height.
    ''' </summary>
    Private mAlturaPie As Integer = 0
    <NonSerialized()>
    Private mCaracteresDeControl As Perifericos.STRCaracteresControl
    <NonSerialized()>
    Private mParamImpresora As ConfiguracionImpresora
    ''' <summary>
    ''' Template read from the Salto_Lineas column. ImprimirDisenyo replaces the text LINE in it
    ''' with the cursor value before converting it to the slip line-feed sequence.
    ''' </summary>
    Private mSaltosLineaInicial As String = ""
    ''' <summary>
    ''' When False, ImprimeSeccion skips header sections. GenerarCadenaDisenyo clears it when it
    ''' continues on a slip that already has content.
    ''' </summary>
    Private mImprimirCabecera As Boolean = True
    ''' <summary>
    ''' Kitchen flag meaning a header block has been emitted for the current ticket, so body
    ''' sections may print. It is reset each time a ticket ends.
    ''' </summary>
    Private mCabeceraImprimida As Boolean = False
    ''' <summary>
    ''' Cleared by IgnorarCaracterInicializacion, so GenerarCadenaDisenyo and
    ''' GenerarCadenaSeccionTipoCero leave out the printer reset code.
    ''' </summary>
    Private mInicializarImpresora As Boolean = True
    ''' <summary>
    ''' Reprint flag for kitchen orders. When True, section 4 is rendered above the order header.
    ''' </summary>
    Private mEsRepeticion As Boolean = False
    <NonSerialized()>
    Private mLineasCLPAImprimir As DataRow()
    Private mIndexLineaCLPAImprimir As Integer = 0
    Private mNombreDisenyo As String
    ''' <summary>
    ''' Codes of sections whose per-page header (SeccionCabecera of 60 or more) has already printed
    ''' on this page. The list is cleared at every new page, so such headers appear once per page.
    ''' </summary>
    Private ListCabecerasUnicasImprimidas As List(Of Integer)
    Private ListPiesUnicosImprimidos As List(Of Integer)
    ''' <summary>
    ''' In the matrix path these fields track whether red and bold are currently on, so that codes
    ''' are sent only when the state changes; the Forzada variants force a mode regardless of
    ''' element fonts. In the driver path, mNegrita and mColorRojo restyle non-empty text instead.
    ''' </summary>
    Private mNegrita As Boolean = False
    Private mColorRojo As Boolean = False
    Private mColorRojoForzado As Boolean = False
    Private mNegritaForzada As Boolean = False
    ''' <summary>
    ''' Distinct composite-barcode codes collected by InicializaDisenyo.
    ''' </summary>
    Private mListaCodigosCompuestos As New List(Of Decimal)
    <NonSerialized()>
    Protected mCabeceraCocina As New Perifericos.StringBuilderImpresion

    ''' <summary>
    ''' Checks where the fiscal-control QR and identifier are placed, looking only at sections 21
    ''' and 1 of mElementos. It returns (message, may print): False blocks printing, True with text
    ''' is a warning that asks the user to confirm, and True with no text passes.
    ''' IgnorarAdvertencias turns each warning case into a pass. A design without OpCLP is always
    ''' blocked.
    ''' </summary>
    Public Function PuedeImprimirControlFiscalConError(ByVal validarCampoId As Boolean, ByVal IgnorarAdvertencias As Boolean) As (String, Boolean)
        If Me.OpCLP Is Nothing Then
            Return ("No es posible imprimir el documento con un diseño matricial", False)
        End If
        ' Identifier mode. Paper without height passes at once. Otherwise a ControlFiscalQR
        ' barcode must be in section 21 (in section 1 it only warns), and then an identifier
        ' element must be in section 21 (in section 1 it only warns).
        If validarCampoId Then
            If Me.PapelDisenyo.AlturaPapel = 0 Then Return ("", True)
            Dim qrEnPieRollo As Boolean = If(Me.mElementos.ContainsKey(21), Me.mElementos(21).Any(Function(x) x.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS AndAlso x.zKeyCampoAsociado = "ControlFiscalQR"), False)
            Dim qrEnNumeroPagina As Boolean = If(Me.mElementos.ContainsKey(1), Me.mElementos(1).Any(Function(x) x.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS AndAlso x.zKeyCampoAsociado = "ControlFiscalQR"), False)
            Const NumeroDeSeccionPie As Integer = 21
            Const NumeroDeSeccionHistorica As Integer = 1

            ' A missing section 21 or 1 counts as a section without elements.
            Dim elementosPie As List(Of zIImpresionElementos) = If(Me.mElementos.ContainsKey(NumeroDeSeccionPie), Me.mElementos(NumeroDeSeccionPie), New List(Of zIImpresionElementos))
            Dim elementosHistorico As List(Of zIImpresionElementos) = If(Me.mElementos.ContainsKey(NumeroDeSeccionHistorica), Me.mElementos(NumeroDeSeccionHistorica), New List(Of zIImpresionElementos))
            Dim identificadorConTextoPlano As zIImpresionElementos = elementosPie.Find(Function(x) x.zKeyCampoAsociado = "ControlFiscalIdentificativo")
            Dim identificadorConTextoPlano1 As zIImpresionElementos = elementosPie.Find(Function(x) x.zKeyCampoAsociado = "ControlFiscalIdentificativo1")
            Dim identificadorConTextoPlano2 As zIImpresionElementos = elementosPie.Find(Function(x) x.zKeyCampoAsociado = "ControlFiscalIdentificativo2")
            ' AndAlso binds tighter than OrElse. The plain identifier alone is enough, while the
            ' numbered pair counts only when both 1 and 2 are present. For example, a section
            ' holding only ControlFiscalIdentificativo1 gives False.
            Dim tieneControlEnPie As Boolean = identificadorConTextoPlano IsNot Nothing OrElse identificadorConTextoPlano1 IsNot Nothing AndAlso identificadorConTextoPlano2 IsNot Nothing
            Dim identificadorConTextoPlanoHistorico As zIImpresionElementos = elementosHistorico.Find(Function(x) x.zKeyCampoAsociado = "ControlFiscalIdentificativo")
            Dim identificadorConTextoPlanoHistorico1 As zIImpresionElementos = elementosHistorico.Find(Function(x) x.zKeyCampoAsociado = "ControlFiscalIdentificativo1")
            Dim identificadorConTextoPlanoHistorico2 As zIImpresionElementos = elementosHistorico.Find(Function(x) x.zKeyCampoAsociado = "ControlFiscalIdentificativo2")
            Dim tieneIdentificadorControlEnHistorico As Boolean = identificadorConTextoPlanoHistorico IsNot Nothing OrElse identificadorConTextoPlanoHistorico1 IsNot Nothing AndAlso identificadorConTextoPlanoHistorico2 IsNot Nothing
            ' When the QR is not in section 21: if it is in section 1, a warning returns, unless
            ' warnings are ignored, in which case checking falls through to the identifier. With
            ' no QR in either section, printing is blocked.
            If qrEnPieRollo = False Then
                If qrEnNumeroPagina Then
                    If Not IgnorarAdvertencias Then
                        Return ("El QR de control fiscal está incorrectamente ubicado según la normativa ¿Desea continuar?", True)
                    End If
                Else
                    Return ("No es posible imprimir documentos sin QR de control fiscal asignado. Asigne el QR en el pie del documento", False)
                End If
            End If
            If tieneControlEnPie Then
                Return ("", True)
            End If
            If tieneIdentificadorControlEnHistorico Then
                If IgnorarAdvertencias Then
                    Return ("", True)
                End If
                Return ("El identificador de control fiscal está incorrectamente ubicado según la normativa ¿Desea continuar?", True)
            End If
            Return ("No es posible imprimir documentos sin identificador de control fiscal asignado. Asigne el identificador de control fiscal en el pie del documento", False)
        End If

        ' QR mode. Section 21 may hold a barcode with either key, while qrEnPaginaHistorica looks
        ' in section 1 for the first key only.
        Dim qrEnCabeceraRollo As Boolean = If(Me.mElementos.ContainsKey(21), Me.mElementos(21).Any(Function(x) x.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS AndAlso x.zKeyCampoAsociado = "#VeriFactu"), False)
        qrEnCabeceraRollo = qrEnCabeceraRollo Or If(Me.mElementos.ContainsKey(21), Me.mElementos(21).Any(Function(x) x.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS AndAlso x.zKeyCampoAsociado = "ControlFiscalQR"), False)
        Dim qrEnPaginaHistorica As Boolean = If(Me.mElementos.ContainsKey(1), Me.mElementos(1).Any(Function(x) x.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS AndAlso x.zKeyCampoAsociado = "#VeriFactu"), False)
        ' Paper without height rejects a QR in section 1 and accepts anything else. Paged designs
        ' need the QR in section 1. Having it only in section 21 is a warning, which passes when
        ' warnings are ignored; having it in neither section blocks printing.
        If Me.PapelDisenyo.AlturaPapel = 0 Then Return If(qrEnPaginaHistorica, ("QR VERI*FACTU no admitido en impresión de rollo", False), ("", True))

        If Not qrEnPaginaHistorica Then
            If qrEnCabeceraRollo Then
                If IgnorarAdvertencias Then
                    Return ("", True)
                End If
                Return ("El QR de control fiscal está incorrectamente ubicado según la normativa ¿Desea continuar?", True)
            End If
            Return ("No es posible imprimir documentos sin QR de control fiscal asignado. Asigne el QR en la cabecera del documento", False)
        End If
        Return ("", True)
    End Function

    ''' <summary>
    ''' Public parameterless constructor, which XmlSerializer needs when CargarDisenyoDesdeStream
    ''' rebuilds a design.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Used by the factory methods that build a design from editor elements; the paper is the only
    ''' state set here.
    ''' </summary>
    Protected Sub New(ByVal nuevoPapel As zModImpresionDeclaracions.PapelesDefinidos.Papel)
        PapelDisenyo = nuevoPapel
    End Sub

    ''' <summary>
    ''' Pagina_Slip and Saltos_Slip report the page counter and the vertical cursor left by the last
    ''' render.
    ''' </summary>
    Public ReadOnly Property Pagina_Slip As Integer
        Get
            Return mNumeroDePagina
        End Get
    End Property

    Public ReadOnly Property Saltos_Slip As Integer
        Get
            Return mPosicionYPaginaActual
        End Get
    End Property

    ''' <summary>
    ''' OpSerie takes precedence over OpCLP; with neither set, one copy is printed.
    ''' </summary>
    Public ReadOnly Property NumeroDeCopias As Integer
        Get
            If Me.OpSerie IsNot Nothing Then
                Return Me.OpSerie.Copias
            ElseIf Me.OpCLP IsNot Nothing Then
                Return Me.OpCLP.Copias
            Else
                Return 1
            End If
        End Get
    End Property

    Public ReadOnly Property ParametrosImpresora As ConfiguracionImpresora
        Get
            Return mParamImpresora
        End Get
    End Property

    ''' <summary>
    ''' False for matrix designs, which have no metrological flag.
    ''' </summary>
    Public ReadOnly Property EsMetrologico As Boolean
        Get
            If Me.OpCLP Is Nothing Then
                Return False
            Else : Return Me.OpCLP.EsMetrologico
            End If

        End Get
    End Property

    Public ReadOnly Property ListaCodigosCompuestos As List(Of Decimal)
        Get
            Return mListaCodigosCompuestos
        End Get
    End Property

    ''' <summary>
    ''' The width comes from the format through CaracteresFormato, and -1 yields empty text. With no
    ''' data row (an element bound to no table), #PAG formats the page number with the element's
    ''' format and cuts it to that width: a width of 2 with text 123 gives 12. Any other key prints
    ''' as many # signs as the width, as a placeholder. With a row, the shared Formateador does the
    ''' formatting.
    ''' </summary>
    Private Function FormateaCampo(ByVal dr As DataRow, ByVal Elemento As zIImpresionElementos) As String
        Dim strFormato As String = Elemento.zFormatoTextoAsociado
        Dim intCrtFormato As Integer = zModImpresionDeclaracions.Formateador.CaracteresFormato(strFormato)
        If intCrtFormato = -1 Then Return ""
        If dr Is Nothing Then
            If Elemento.zKeyCampoAsociado.Trim = "#PAG" Then
                ' The stored format is the tail of a composite format item, so it is wrapped as
                ' {0...}; for example, a stored :000 becomes {0:000}.
                strFormato = "{0" & strFormato & "}"
                Dim strAux As String = String.Format(strFormato, Me.mNumeroDePagina).Trim

                If intCrtFormato < strAux.Length Then
                    strAux = strAux.Substring(0, intCrtFormato)
                End If
                Return strAux.Trim
            End If
            Return New String("#"c, intCrtFormato)
        Else
            Return zModImpresionDeclaracions.Formateador.FormateaCampo(dr, Elemento).Trim
        End If
    End Function

    ''' <summary>
    ''' Stores the configuration and prepares what its type needs. A Nothing argument is ignored and
    ''' leaves the earlier configuration in place.
    ''' </summary>
    Public Sub AsignarParamImpresora(ByVal ParamImpresora As ConfiguracionImpresora)

        If ParamImpresora IsNot Nothing Then
            mParamImpresora = ParamImpresora
            Select Case ParamImpresora.Tipo
                ' These output types need no setup beyond storing the configuration.
                Case ConfiguracionImpresora.enumTipoConfigImpresora.BMP,
                 ConfiguracionImpresora.enumTipoConfigImpresora.Html,
                 ConfiguracionImpresora.enumTipoConfigImpresora.PDF,
                 ConfiguracionImpresora.enumTipoConfigImpresora.EnvioMailPDF

                    Return
                Case ConfiguracionImpresora.enumTipoConfigImpresora.DataRow

                    ' A row that disables control characters returns before loading them.
                    ' mCaracteresDeControl, the line-feed template and the count of final lines
                    ' then keep their earlier values.
                    If CBool(ParamImpresora.DrImpresora("Usar_Caracteres_Control")) = False Then Return
                    mCaracteresDeControl.CopiarParametros(ParamImpresora.DrImpresora)
                    mSaltosLineaInicial = CStr(ParamImpresora.DrImpresora("Salto_Lineas"))
                    Dim intNumLineasSaltoFinal As Integer = 0
                    ' TryParse leaves 0 when Lineas_Salto_Final is not a whole number, so a bad
                    ' value means no extra final lines.
                    Integer.TryParse(CStr(ParamImpresora.DrImpresora("Lineas_Salto_Final")), intNumLineasSaltoFinal)
                    mCaracteresDeControl.LineasSaltoFinal = intNumLineasSaltoFinal

                ' Sets a custom paper size on the printer settings, built from the design's width
                ' and height through ConvierteMMAPixels.
                Case ConfiguracionImpresora.enumTipoConfigImpresora.PrinterSettings
                    Dim MiTamPapel As New PaperSize("MiPapel", ConvierteMMAPixels(Me.PapelDisenyo.AnchuraPapel), ConvierteMMAPixels(Me.PapelDisenyo.TamanyoEnMM.Height))
                    ParamImpresora.Ps.DefaultPageSettings.PaperSize = MiTamPapel
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Chooses the device for the driver path from the configuration type. It returns Nothing when
    ''' there is no configuration, for a printer row while OpSerie is set, and for BMP, which has no
    ''' case here.
    ''' </summary>
    Private Function DameNuevoImpresor() As zIImpresor
        Dim nuevoImpresor As zIImpresor = Nothing
        If Me.mParamImpresora Is Nothing Then Return Nothing
        Select Case Me.mParamImpresora.Tipo
            Case ConfiguracionImpresora.enumTipoConfigImpresora.DataRow
                If Me.OpSerie Is Nothing Then
                    ' A device that the POS layer recognises from the printer row wins; otherwise
                    ' the prefix of the printer name decides.
                    Dim PrnMatricial = Perifericos.HAL_SelectorPrnMatrix.DamePrinterPosForNet(mParamImpresora.DrImpresora, False)
                    Dim taPapelMM = New Size(ConvierteMMAPixels(Me.PapelDisenyo.AnchuraPapel), ConvierteMMAPixels(Me.PapelDisenyo.TamanyoEnMM.Height))
                    ' Each prefix family below renders to a bitmap only when the request came from
                    ' the matching device type; otherwise it falls back to ClsImpresorDriver by
                    ' printer name. The scale factor maps the paper width onto the target bitmap
                    ' width.
                    If PrnMatricial IsNot Nothing Then
                        nuevoImpresor = New ClsImpresorDriverPosForNet(PrnMatricial, taPapelMM, False)
                    ElseIf mParamImpresora.NombreImpresora.StartsWith("Android Paytef") Then
                        If mDispositivoOrigen.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Android Then
                            ' 400 is the target bitmap width here; with a paper 500 pixels wide
                            ' the factor is 400 / 500 = 0.8.
                            Dim ScaleFactor As Single = CSng(400 / taPapelMM.Width)
                            Dim BmpSender As New PostImpresionPaytefImageSender(mDispositivoOrigen.IP, Drawing.Imaging.ImageFormat.Bmp)
                            nuevoImpresor = New ClsImpresorDriverBMP(taPapelMM, BmpSender, ScaleFactor)
                        Else
                            nuevoImpresor = New ClsImpresorDriver(mParamImpresora.NombreImpresora, taPapelMM, False)
                        End If
                    ElseIf mParamImpresora.NombreImpresora.StartsWith("Android Ecopaynet") Then
                        If mDispositivoOrigen.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Android Then
                            Dim ScaleFactor As Single = CSng(400 / taPapelMM.Width)
                            Dim BmpSender As New PostImpresionEcopaynetImageSender(mDispositivoOrigen.IP)
                            nuevoImpresor = New ClsImpresorDriverBMP(taPapelMM, BmpSender, ScaleFactor)
                        Else
                            nuevoImpresor = New ClsImpresorDriver(mParamImpresora.NombreImpresora, taPapelMM, False)
                        End If
                    ElseIf mParamImpresora.NombreImpresora.StartsWith("Android SUNMI v1") OrElse mParamImpresora.NombreImpresora.StartsWith("Android ITOS CM35") OrElse mParamImpresora.NombreImpresora.StartsWith("Android DojoPocket Duo") Then
                        If mDispositivoOrigen.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Android Then
                            ' These families use a target width of 384: a paper 576 pixels wide
                            ' gives a factor of about 0.667.
                            Dim ScaleFactor As Single = CSng(384 / taPapelMM.Width)
                            Dim imageSender As New PostImpresionAndroidBitmapSender(mDispositivoOrigen.IP)
                            nuevoImpresor = New ClsImpresorDriverBMP(taPapelMM, imageSender, ScaleFactor)
                        Else
                            nuevoImpresor = New ClsImpresorDriver(mParamImpresora.NombreImpresora, taPapelMM, False)
                        End If
                    ElseIf mParamImpresora.NombreImpresora.StartsWith("Android Honei") Then
                        If mDispositivoOrigen.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Android Then
                            Dim ScaleFactor As Single = CSng(384 / taPapelMM.Width)
                            Dim imageSender As New PostImpresionHoneiBitmapSender(mDispositivoOrigen.IP)
                            nuevoImpresor = New ClsImpresorDriverBMP(taPapelMM, imageSender, ScaleFactor)
                        Else
                            nuevoImpresor = New ClsImpresorDriver(mParamImpresora.NombreImpresora, taPapelMM, False)
                        End If
                    ElseIf mParamImpresora.NombreImpresora.StartsWith("Dibal CS-1200 Etiquetadora") OrElse mParamImpresora.NombreImpresora.StartsWith("Dibal CS-1200 Ticket") Then
                        If mDispositivoOrigen.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.BALANZAANDROID_CS1200 Then
                            ' The bitmap width comes from the row's Ancho_Caracteres column, and 0
                            ' falls back to 432. Whether the name starts with the first of the two
                            ' prefixes is passed to the sender as a Boolean, along with the scale
                            ' row and the bitmap path.
                            Dim taANCHOCARACTERES_CS1200 As Integer = CInt(mParamImpresora.DrImpresora("Ancho_Caracteres"))
                            If taANCHOCARACTERES_CS1200 = 0 Then
                                taANCHOCARACTERES_CS1200 = 432
                            End If
                            Dim ScaleFactor As Single = CSng(taANCHOCARACTERES_CS1200 / taPapelMM.Width)
                            Dim nombreImpresoraParaConfigDriver As Boolean = mParamImpresora.NombreImpresora.StartsWith("Dibal CS-1200 Etiquetadora")
                            Dim imageSender As New PostImpresionDibalImageSender(mParamImpresora.RutaFicheroBMP, nombreImpresoraParaConfigDriver, mParamImpresora.DrBalanza)
                            nuevoImpresor = New ClsImpresorDriverBMP(taPapelMM, imageSender, ScaleFactor)
                        Else
                            nuevoImpresor = New ClsImpresorDriver(mParamImpresora.NombreImpresora, taPapelMM, False)
                        End If
                    Else
                        nuevoImpresor = New ClsImpresorDriver(mParamImpresora.NombreImpresora, taPapelMM, False)
                    End If
                End If
            Case ConfiguracionImpresora.enumTipoConfigImpresora.PDF
                ' PDF and mail-PDF devices take the page size in pixels directly. The PDF device
                ' also takes the post-print sender and the signature information from the
                ' configuration.
                nuevoImpresor = New ClsImpresorPDFSyncfusion(mParamImpresora.NombreDocumentoPdf, ConvierteMMAPixels(Me.PapelDisenyo.AnchuraPapel), ConvierteMMAPixels(Me.PapelDisenyo.TamanyoEnMM.Height), mParamImpresora.PostImpresorPdfSender, mParamImpresora.InfoFirma)
            Case ConfiguracionImpresora.enumTipoConfigImpresora.EnvioMailPDF
                nuevoImpresor = New ClsImpresorPDFSyncfusionEnvioMAil(mParamImpresora, ConvierteMMAPixels(Me.PapelDisenyo.AnchuraPapel), ConvierteMMAPixels(Me.PapelDisenyo.TamanyoEnMM.Height))
            Case ConfiguracionImpresora.enumTipoConfigImpresora.PrinterSettings
                nuevoImpresor = New ClsImpresorDriver(Me.mParamImpresora.Ps)
            Case ConfiguracionImpresora.enumTipoConfigImpresora.Html
                nuevoImpresor = New ClsImpresorHTML(mParamImpresora)
        End Select
        Return nuevoImpresor
    End Function

    ''' <summary>
    ''' Call before printing to leave the printer reset code out of the matrix output; nothing in
    ''' this class turns it back on.
    ''' </summary>
    Public Sub IgnorarCaracterInicializacion()
        Me.mInicializarImpresora = False
    End Sub

    ''' <summary>
    ''' Prints the kitchen orders for one printer number. Unlike ImprimirDisenyo, a Nothing or empty
    ''' configuration returns empty text without printing, instead of falling back to the stored
    ''' one. objBloqueo is held for the whole run because every step shares field state.
    ''' </summary>
    Public Function ImprimirCocina(ByVal pDSDatos As DataSet, ByVal pTablaMaster As DataTable, ByVal NumImpresoraAux As Integer, ByVal pEsRepeticion As Boolean,
                                   ByVal pDispositivoOrigen As Perifericos.IdenticadorDispositivo,
                                   ByVal ParamImpresora As ConfiguracionImpresora) As String

        Dim strError As String = ""
        SyncLock Me.objBloqueo

            If ParamImpresora Is Nothing OrElse ParamImpresora.ImpresoraVacia Then
                Return strError
            End If
            ' The device, origin and repeat flag are set before rendering because both paths read
            ' them from fields.
            Me.AsignarParamImpresora(ParamImpresora)

            Me.mDispositivoOrigen = pDispositivoOrigen
            Me.mEsRepeticion = pEsRepeticion

            ' Without OpSerie, pages are rendered through the driver path; otherwise a
            ' control-code stream is built. Both calls pass True as the asynchronous flag.
            If Me.OpSerie Is Nothing Then
                strError = ImprimirDriverCocina(True, pDSDatos, pTablaMaster, NumImpresoraAux)
                Return strError
            End If
            strError = ImprimirMatricialCocina(True, pDSDatos, pTablaMaster, NumImpresoraAux)
        End SyncLock
        Return strError

    End Function

    ''' <summary>
    ''' Replaces mDs with a copy of the data, fills in level descriptions, and reorders the child
    ''' relations of Cocina_Lineas. The recursive walks visit child rows relation by relation in
    ''' ChildRelations order, so this order is the order in which comments, supplements and the rest
    ''' print.
    ''' </summary>
    Private Sub InicializaImpresionCocina(ByVal pDSDatos As DataSet, ByVal pTablaMaster As DataTable, ByVal OrdenPrimeroComentarios As Boolean)

        ' The previous working copy is disposed before it is replaced.
        If mDs IsNot Nothing Then
            mDs.Dispose()
        End If

        mDs = pDSDatos.Copy

        Me.mTablaMaster = mDs.Tables(pTablaMaster.TableName)

        With mDs.Tables("Cocina_Nivel")
            ' The new column takes the level text: level n reads NivelesDisenyo(n - 1). With the
            ' nine-entry default, levels 1 to 9 work and any other level throws.
            .Columns.Add("Descripcion", GetType(String), "")
            If Me.NivelesDisenyo Is Nothing Then
                Me.NivelesDisenyo = New String() {"", "", "", "", "", "", "", "", ""}
            End If
            For Each dr As DataRow In .Rows
                dr("Descripcion") = Me.NivelesDisenyo(CInt(dr("Nivel")) - 1)
            Next dr

        End With

        Dim rel = mDs.Tables("Cocina_Lineas").ChildRelations
        ' The array is sized to the existing relation count but only slots 0 to 5 are filled, so
        ' Cocina_Lineas needs at least these six relations. Lineas_Comentarios and
        ' Lineas_Suplementos come first in the order the option picks, followed by menu, fast
        ' food, packs and changes.
        Dim NewRel(rel.Count - 1) As DataRelation

        If OrdenPrimeroComentarios Then
            NewRel(0) = rel("Lineas_Comentarios")
            NewRel(1) = rel("Lineas_Suplementos")
        Else
            NewRel(0) = rel("Lineas_Suplementos")
            NewRel(1) = rel("Lineas_Comentarios")
        End If

        NewRel(2) = rel("Lineas_Menu")
        NewRel(3) = rel("Lineas_FastFood")
        NewRel(4) = rel("Cocina_Lineas_Cocina_Packs")
        NewRel(5) = rel("Lineas_Cambios")

        ' Clear followed by AddRange rebuilds the collection in the new order.
        rel.Clear()
        rel.AddRange(NewRel)
    End Sub

    ''' <summary>
    ''' Restyles an element from the first matching operation for its condition code. Operations are
    ''' taken in Linea order and each is tested against dr by CondicionesCumplidas. The first one
    ''' that passes overwrites text, font style, alignment, colours and data binding, then the
    ''' method returns. A code below 1, no rule set, or no operation leaves the element unchanged.
    ''' An exception while testing one operation is logged, and that operation is skipped.
    ''' </summary>
    Public Shared Sub AplicarCondiciones(ByVal UnElemento As zIImpresionElementos, ByVal pDsCondiciones As DsDisenyoCondiciones, ByVal dr As DataRow)

        If pDsCondiciones Is Nothing Then Return
        If UnElemento.zCodCondiciones < 1 Then Return
        ' The code is compared as text inside the filter; for example, code 7 gives Codigo = '7'.
        Dim drOper() As DsDisenyoCondiciones.OperacionRow = CType(pDsCondiciones.Operacion.Select(String.Format("Codigo = '{0}'", UnElemento.zCodCondiciones), "Linea"), DsDisenyoCondiciones.OperacionRow())
        If drOper.Length < 1 Then Return

        ' The first relation of the rule set links operations to their conditions.
        Dim relCondiciones As DataRelation = pDsCondiciones.Relations(0)

        For Each w As DsDisenyoCondiciones.OperacionRow In drOper
            Try
                If Not CondicionesCumplidas(w, relCondiciones, dr) Then Continue For
            Catch ex As Exception
                ' Appends a timestamped line with the element text and the exception message to
                ' Impresion.log in the log folder.
                My.Computer.FileSystem.WriteAllText(zClsAplicacion.Rutas.Logs & "\Impresion.log", DateTime.Now.ToString & " EXCEPCIÓN VALIDANDO CONDICIONES DE '" & UnElemento.zTexto & "': " & ex.Message, True)
                Continue For
            End Try
            UnElemento.zTexto = w.TextoValor
            ' Keeps the element's font family and size and changes only the style taken from the
            ' rule.
            UnElemento.zFuente = New Font(UnElemento.zFuente, CType(w.Estilo, Drawing.FontStyle))
            Try
                Dim A As System.Drawing.StringAlignment
                A = StringAlignment.Near
                ' The stored alignment is read as a StringAlignment: Far maps to right, Center to
                ' centred and anything else to left. If the cast throws, the element keeps its
                ' alignment.
                A = CType(w.AlineacionTexto, StringAlignment)
                Select Case A
                    Case StringAlignment.Far
                        UnElemento.zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.DERECHA
                    Case StringAlignment.Center
                        UnElemento.zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.CENTRADO
                    Case Else
                        UnElemento.zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA
                End Select

            Catch ex As Exception

            End Try
            ' Colours are stored in the rule as OLE colour values.
            UnElemento.zColorFondo = Drawing.ColorTranslator.FromOle(w.ColorFondo)
            UnElemento.zColorFuente = Drawing.ColorTranslator.FromOle(w.ColorLetra)
            UnElemento.zKeyTablaAsociada = w.KeyTabla
            UnElemento.zKeyCampoAsociado = w.KeyCampo
            UnElemento.zFormatoTextoAsociado = w.StrFormato
            ' The element's own three field conditions are reset to Nada.
            UnElemento.zCondicion1 = zModImpresionDeclaracions.enumCondicionesCamposAsociados.Nada
            UnElemento.zCondicion2 = zModImpresionDeclaracions.enumCondicionesCamposAsociados.Nada
            UnElemento.zCondicion3 = zModImpresionDeclaracions.enumCondicionesCamposAsociados.Nada
            Exit Sub
        Next

    End Sub

    ''' <summary>
    ''' Every condition of an operation must hold, so they are combined with AND, and an operation
    ''' with no conditions never matches. Each operand reads a field of dr when its table is dr's
    ''' own table; otherwise it reads row 0 of that table in dr's DataSet. DBNull reads as empty
    ''' text. When neither table nor field is set for the second operand, it is the literal text.
    ''' </summary>
    Private Shared Function CondicionesCumplidas(
        ByVal operacion As DsDisenyoCondiciones.OperacionRow,
        ByVal relacionCondiciones As DataRelation,
        ByVal dr As DataRow
    ) As Boolean
        Dim condiciones() As DsDisenyoCondiciones.CondicionesRow = CType(operacion.GetChildRows(relacionCondiciones), DsDisenyoCondiciones.CondicionesRow())

        If condiciones.Length < 1 Then Return False
        For Each c As DsDisenyoCondiciones.CondicionesRow In condiciones
            Dim valor1, valor2 As Object

            If Not String.IsNullOrEmpty(c.Operador1KeyTabla.Trim) Then
                Dim DrOperador1 As DataRow
                If dr.Table.TableName.Trim.ToUpper <> c.Operador1KeyTabla.Trim.ToUpper Then
                    DrOperador1 = dr.Table.DataSet.Tables(c.Operador1KeyTabla.Trim).Rows(0)
                Else
                    DrOperador1 = dr
                End If

                valor1 = DrOperador1.Item(c.Operador1KeyCampo)
                If IsDBNull(valor1) Then valor1 = ""
            Else
                valor1 = ""
            End If

            If Not String.IsNullOrEmpty(c.Operador2KeyTabla.Trim) Then
                Dim DrOperador2 As DataRow
                If dr.Table.TableName.Trim.ToUpper <> c.Operador2KeyTabla.Trim.ToUpper Then
                    DrOperador2 = dr.Table.DataSet.Tables(c.Operador2KeyTabla.Trim).Rows(0)
                Else
                    DrOperador2 = dr
                End If

                valor2 = DrOperador2.Item(c.Operador2KeyCampo)
                If IsDBNull(valor2) Then valor2 = ""
            Else
                ' A second operand that names a field but no table compares against empty text.
                If String.IsNullOrEmpty(c.Operador2KeyCampo) Then
                    valor2 = c.Operador2Texto
                Else
                    valor2 = ""
                End If

            End If

            Dim tcondi As zModImpresionDeclaracions.enumTipoCondicion = CType(c.TipoCondicion, zModImpresionDeclaracions.enumTipoCondicion)
            ' The type of the first operand picks the comparison. Decimal and integer types
            ' compare numerically and fail when the second operand does not parse as a number.
            ' Strings compare case-insensitively. Dates compare after formatting. A Boolean first
            ' operand fails the operation outright, and any other type is not checked and passes.
            If TypeOf valor1 Is Decimal Then

                Dim numero1 As Decimal = CDec(valor1)
                Dim numero2 As Decimal = -1
                ' Example: a field value of 5 against the text 3 with Mayor passes, while the text
                ' abc makes the whole operation fail.
                If Not Decimal.TryParse(valor2.ToString, numero2) Then Return False
                If Not CondicionNumericaCumplida(tcondi, numero1, numero2) Then Return False
            ElseIf TypeOf valor1 Is String Then

                Dim cadena1 As String = valor1.ToString
                Dim cadena2 As String = valor2.ToString
                If Not CondicionCadenaCumplida(tcondi, cadena1, cadena2) Then Return False
            ElseIf TypeOf valor1 Is Integer OrElse
                  TypeOf valor1 Is Int16 OrElse
                  TypeOf valor1 Is Int32 OrElse
                  TypeOf valor1 Is Int64 Then

                Dim numero1 As Decimal = CDec(valor1)
                Dim numero2 As Decimal = -1
                If Not Decimal.TryParse(valor2.ToString, numero2) Then Return False
                If Not CondicionNumericaCumplida(tcondi, numero1, numero2) Then Return False
            ElseIf TypeOf valor1 Is DateTime Then

                ' Both dates are rendered with the first operand's format and parsed back, so a
                ' format without time, such as :d, compares by day only. When the second operand
                ' is not a date, the formatted first date is compared as text.
                Dim cadenaFecha1 As String = String.Format("{0" & c.Operador1StrFormato & "}", valor1)
                ' DateTime.Parse throws when the formatted text cannot be parsed back;
                ' AplicarCondiciones catches that and skips the operation.
                Dim fecha1 As DateTime = DateTime.Parse(cadenaFecha1)
                Dim fecha2 As DateTime
                If DateTime.TryParse(valor2.ToString, fecha2) Then

                    Dim cadenaFecha2 As String = String.Format("{0" & c.Operador1StrFormato & "}", fecha2)
                    fecha2 = DateTime.Parse(cadenaFecha2)
                    If Not CondicionFechaCumplida(tcondi, fecha1, fecha2, cadenaFecha1, cadenaFecha2) Then Return False
                ElseIf Not CondicionCadenaCumplida(tcondi, cadenaFecha1, valor2.ToString) Then
                    Return False
                End If
            ElseIf TypeOf valor1 Is Boolean Then

                Return False
            End If

        Next c
        Return True
    End Function

    ''' <summary>
    ''' Comprueba que se cumple la condición para las fechas.
    ''' </summary>
    ''' <param name="Comparacion">Condición a comprobar.</param>
    ''' <param name="Valor1">Primer parámetro.</param>
    ''' <param name="Valor2">Segundo parámetro.</param>
    ''' <param name="strOperador1Formatado">Usado para condiciones que comparen cadenas, supondrá el Primer parámetro ya formateado.</param>
    ''' <param name="strOperador2Formatado">Usado para condiciones que comparen cadenas, supondrá el Segundo parámetro ya formateado.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function CondicionFechaCumplida(ByVal Comparacion As zModImpresionDeclaracions.enumTipoCondicion,
                                                   ByVal Valor1 As DateTime, ByVal Valor2 As DateTime,
                                                   ByVal strOperador1Formatado As String,
                                                   ByVal strOperador2Formatado As String) As Boolean
        ' The six ordering cases compare the dates themselves; the text cases test the
        ' preformatted strings. Unknown condition types fail.
        Select Case Comparacion
            Case zModImpresionDeclaracions.enumTipoCondicion.Diferente : Return DateTime.Compare(Valor1, Valor2) <> 0
            Case zModImpresionDeclaracions.enumTipoCondicion.Igual : Return DateTime.Compare(Valor1, Valor2) = 0
            Case zModImpresionDeclaracions.enumTipoCondicion.Mayor : Return DateTime.Compare(Valor1, Valor2) > 0
            Case zModImpresionDeclaracions.enumTipoCondicion.Menor : Return DateTime.Compare(Valor1, Valor2) < 0
            Case zModImpresionDeclaracions.enumTipoCondicion.MayorOIgual : Return DateTime.Compare(Valor1, Valor2) >= 0
            Case zModImpresionDeclaracions.enumTipoCondicion.MenorOIgual : Return DateTime.Compare(Valor1, Valor2) <= 0
            Case zModImpresionDeclaracions.enumTipoCondicion.AcabaPor : Return strOperador1Formatado.EndsWith(strOperador2Formatado)
            Case zModImpresionDeclaracions.enumTipoCondicion.Contiene : Return strOperador1Formatado.Contains(strOperador2Formatado)
            Case zModImpresionDeclaracions.enumTipoCondicion.EmpiezaPor : Return strOperador1Formatado.StartsWith(strOperador2Formatado)
            Case zModImpresionDeclaracions.enumTipoCondicion.NoAcabaPor : Return Not strOperador1Formatado.EndsWith(strOperador2Formatado)
            Case zModImpresionDeclaracions.enumTipoCondicion.NoContiene : Return Not strOperador1Formatado.Contains(strOperador2Formatado)
            Case zModImpresionDeclaracions.enumTipoCondicion.NoEmpiezaPor : Return Not strOperador1Formatado.StartsWith(strOperador2Formatado)
            Case Else : Return False
        End Select
    End Function

    ''' <summary>
    ''' Comprueba que se cumple la condición para las cadenas.
    ''' </summary>
    ''' <param name="Comparacion">Condición a comprobar.</param>
    ''' <param name="Valor1">Primer parámetro.</param>
    ''' <param name="Valor2">Segundo parámetro.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function CondicionCadenaCumplida(ByVal Comparacion As zModImpresionDeclaracions.enumTipoCondicion, ByVal Valor1 As String, ByVal Valor2 As String) As Boolean
        ' convertidos a mayusculas evitamos distinguir las comparaciones por el tipo de letra
        Valor1 = Valor1.ToUpper
        Valor2 = Valor2.ToUpper
        ' Ordering cases compare the uppercased strings with String.Compare, so the order is
        ' textual: B Mayor A holds, and 10 Menor 9 holds because 1 sorts before 9.
        Select Case Comparacion
            Case zModImpresionDeclaracions.enumTipoCondicion.Diferente : Return String.Compare(Valor1, Valor2) <> 0
            Case zModImpresionDeclaracions.enumTipoCondicion.Igual : Return String.Compare(Valor1, Valor2) = 0
            Case zModImpresionDeclaracions.enumTipoCondicion.Mayor : Return String.Compare(Valor1, Valor2) > 0
            Case zModImpresionDeclaracions.enumTipoCondicion.Menor : Return String.Compare(Valor1, Valor2) < 0
            Case zModImpresionDeclaracions.enumTipoCondicion.MayorOIgual : Return String.Compare(Valor1, Valor2) >= 0
            Case zModImpresionDeclaracions.enumTipoCondicion.MenorOIgual : Return String.Compare(Valor1, Valor2) <= 0
            Case zModImpresionDeclaracions.enumTipoCondicion.AcabaPor : Return Valor1.EndsWith(Valor2.ToString)
            Case zModImpresionDeclaracions.enumTipoCondicion.Contiene : Return Valor1.Contains(Valor2.ToString)
            Case zModImpresionDeclaracions.enumTipoCondicion.EmpiezaPor : Return Valor1.StartsWith(Valor2.ToString)
            Case zModImpresionDeclaracions.enumTipoCondicion.NoAcabaPor : Return Not Valor1.EndsWith(Valor2.ToString)
            Case zModImpresionDeclaracions.enumTipoCondicion.NoContiene : Return Not Valor1.Contains(Valor2.ToString)
            Case zModImpresionDeclaracions.enumTipoCondicion.NoEmpiezaPor : Return Not Valor1.StartsWith(Valor2.ToString)
            Case Else : Return False
        End Select
    End Function

    ''' <summary>
    ''' Comprueba que se cumple la condición para los decimales.
    ''' </summary>
    ''' <param name="Comparacion">Condición a comprobar.</param>
    ''' <param name="Valor1">Primer parámetro.</param>
    ''' <param name="Valor2">Segundo parámetro.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function CondicionNumericaCumplida(ByVal Comparacion As zModImpresionDeclaracions.enumTipoCondicion, ByVal Valor1 As Decimal, ByVal Valor2 As Decimal) As Boolean

        ' Ordering cases compare numerically. The text cases use each Decimal's ToString, so 1250
        ' EmpiezaPor 12 holds.
        Select Case Comparacion
            Case zModImpresionDeclaracions.enumTipoCondicion.Diferente : Return Decimal.Compare(Valor1, Valor2) <> 0
            Case zModImpresionDeclaracions.enumTipoCondicion.Igual : Return Decimal.Compare(Valor1, Valor2) = 0
            Case zModImpresionDeclaracions.enumTipoCondicion.Mayor : Return Decimal.Compare(Valor1, Valor2) > 0
            Case zModImpresionDeclaracions.enumTipoCondicion.Menor : Return Decimal.Compare(Valor1, Valor2) < 0
            Case zModImpresionDeclaracions.enumTipoCondicion.MayorOIgual : Return Decimal.Compare(Valor1, Valor2) >= 0
            Case zModImpresionDeclaracions.enumTipoCondicion.MenorOIgual : Return Decimal.Compare(Valor1, Valor2) <= 0
            Case zModImpresionDeclaracions.enumTipoCondicion.AcabaPor : Return Valor1.ToString.EndsWith(Valor2.ToString)
            Case zModImpresionDeclaracions.enumTipoCondicion.Contiene : Return Valor1.ToString.Contains(Valor2.ToString)
            Case zModImpresionDeclaracions.enumTipoCondicion.EmpiezaPor : Return Valor1.ToString.StartsWith(Valor2.ToString)
            Case zModImpresionDeclaracions.enumTipoCondicion.NoAcabaPor : Return Not Valor1.ToString.EndsWith(Valor2.ToString)
            Case zModImpresionDeclaracions.enumTipoCondicion.NoContiene : Return Not Valor1.ToString.Contains(Valor2.ToString)
            Case zModImpresionDeclaracions.enumTipoCondicion.NoEmpiezaPor : Return Not Valor1.ToString.StartsWith(Valor2.ToString)
            Case Else : Return False
        End Select
    End Function

    ''' <summary>
    ''' Builds a design from an editor panel by adding every child control as an element under its
    ''' section code. Any failure, including a control that is not a zIImpresionElementos, returns
    ''' Nothing.
    ''' </summary>
    Public Shared Function DisenyoDesdePanelContenedor(ByVal PanelControles As Control, ByVal secciones As zDsConfiguracionDisenyo.SeccionDataTable, PapelDis As zModImpresionDeclaracions.PapelesDefinidos.Papel, ByVal DsCondiciones As DsDisenyoCondiciones) As zClsImpresion
        Try
            Dim NuevoDis As New zClsImpresion(PapelDis) With {.DsCondiciones = DsCondiciones}

            ' Loading through a DataReader copies the section rows into this design's own table.
            NuevoDis.SeccionesDisenyo.Load(secciones.CreateDataReader)

            For Each elem As zIImpresionElementos In PanelControles.Controls
                NuevoDis.AnyadirElemento(elem)
            Next elem
            Return NuevoDis
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same as the panel version, but with no condition rules; a Nothing list leaves the design
    ''' without elements.
    ''' </summary>
    Public Shared Function DisenyoDesdeListaElementos(ByVal ListaElementos As List(Of zIImpresionElementos), ByVal secciones As zDsConfiguracionDisenyo.SeccionDataTable, PapelDis As zModImpresionDeclaracions.PapelesDefinidos.Papel) As zClsImpresion
        Try
            Dim NuevoDis As New zClsImpresion(PapelDis)

            NuevoDis.SeccionesDisenyo.Load(secciones.CreateDataReader)

            NuevoDis.EstablecerListaElementos(ListaElementos)
            Return NuevoDis
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the file through the application's remote file system; any failure returns Nothing.
    ''' </summary>
    Public Shared Function CargarDisenyoDesdeXML(ByVal nombreFicheroDisenyo As String) As zClsImpresion
        Try
            Return CargarDisenyoDesdeStream(zClsAplicacion.RemoteFileSystem().FileToMemoryStream(nombreFicheroDisenyo))
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Picks an embedded demo design by document type; types not listed return Nothing.
    ''' </summary>
    Public Shared Function CargarDisenyoDemoXTipoDOC(ByVal Tipo As ModTiposTpv.TiposDocumento) As zClsImpresion
        Try
            Dim bmpResource As Byte()
            Select Case Tipo
                Case ModTiposTpv.TiposDocumento.FacturaMesa, ModTiposTpv.TiposDocumento.TicketMesa, ModTiposTpv.TiposDocumento.TicketBarra
                    bmpResource = My.Resources.TIBDemo080
                Case ModTiposTpv.TiposDocumento.FacturaDeAlbaran
                    bmpResource = My.Resources.FRADemo080
                Case ModTiposTpv.TiposDocumento.FacturaRectificativa
                    bmpResource = My.Resources.FREDemo080
                Case Else
                    Return Nothing
            End Select
            Return CargarDisenyoDesdeStream(New MemoryStream(bmpResource))
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Maps each design mask to an embedded demo design. The matrix and driver masks of the same
    ''' document share one demo where they are listed together; unlisted masks return Nothing.
    ''' </summary>
    Public Shared Function CargarDisenyoDemo(ByVal Tipo As zModImpresionDeclaracions.enumMascaraNombreDisenyo) As zClsImpresion
        Try
            Dim bmpResource As Byte()

            Select Case Tipo
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBMAT, _
                        zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV, _
                        zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMMAT, _
                        zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMDRV, _
                        zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRMMAT, _
                        zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRMDRV

                    bmpResource = My.Resources.TIBDemo080
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRADRV
                    bmpResource = My.Resources.FRADemo080

                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREMAT, zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREDRV
                    bmpResource = My.Resources.FREDemo080
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRVDRV
                    bmpResource = My.Resources.FRVDemo210
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.FSUSDRV
                    bmpResource = My.Resources.FSUSDemo080
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.TSDDRV
                    bmpResource = My.Resources.TSDDemo080
                Case Else
                    Return Nothing
            End Select
            Return CargarDisenyoDesdeStream(New MemoryStream(bmpResource))
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' And evaluates both null tests; the configuration is applied only when both objects exist.
    ''' </summary>
    Public Shared Function CargarDisenyoDemo(ByVal Tipo As zModImpresionDeclaracions.enumMascaraNombreDisenyo, ByVal Paramimpresora As ConfiguracionImpresora) As zClsImpresion
        Dim DisDEmo As zClsImpresion = CargarDisenyoDemo(Tipo)
        If DisDEmo IsNot Nothing And Paramimpresora IsNot Nothing Then
            DisDEmo.AsignarParamImpresora(Paramimpresora)
        End If
        Return DisDEmo
    End Function

    ''' <summary>
    ''' Deserialises a design and runs InicializaDisenyo, which is required because the elements
    ''' come back only as ElementosXML. A null stream or any failure returns Nothing.
    ''' </summary>
    Private Shared Function CargarDisenyoDesdeStream(ByVal fs As MemoryStream) As zClsImpresion
        Try
            If fs Is Nothing Then Return Nothing
            Dim mySerializer As New XmlSerializer(GetType(zClsImpresion))
            Dim Dis As zClsImpresion = CType(mySerializer.Deserialize(fs), zClsImpresion)
            fs.Close()
            Dis.InicializaDisenyo()
            Return Dis
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Moves each serialised element into mElementos and collects composite-barcode codes without
    ''' duplicates, then empties ElementosXML, so a second call adds nothing. Sections with null
    ''' header, footer or empty-print settings then get default values, which later comparisons rely
    ''' on.
    ''' </summary>
    Public Sub InicializaDisenyo()
        mListaCodigosCompuestos.Clear()
        For Each E As zClsImpesionElementosXML In ElementosXML
            Dim nuevoe As New ElementoDisenyo
            If E.XGeneral.Tipo = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS AndAlso E.XPropiedadesCodBarras IsNot Nothing AndAlso
                E.XPropiedadesCodBarras.CodCompuesto > 0 AndAlso mListaCodigosCompuestos.Contains(E.XPropiedadesCodBarras.CodCompuesto) = False Then
                mListaCodigosCompuestos.Add(E.XPropiedadesCodBarras.CodCompuesto)
            End If
            E.XMLAElementoDisenyo(nuevoe)
            AnyadirElemento(nuevoe)

        Next
        ElementosXML.Clear()
        ' The defaults are 0 for no header or footer section, and True so that empty sections
        ' print.
        For Each seccion As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo
            If seccion.IsSeccionCabeceraNull Then seccion.SeccionCabecera = 0
            If seccion.IsSeccionPieNull Then seccion.SeccionPie = 0
            If seccion.IsImprimirSeccionVaciaNull Then seccion.ImprimirSeccionVacia = True
        Next seccion

    End Sub

    ''' <summary>
    ''' Loads the design and, when both the design and the configuration exist, applies the
    ''' configuration.
    ''' </summary>
    Public Shared Function CargarDisenyoDesdeXML(ByVal nombreFicheroDisenyo As String, ByVal Paramimpresora As ConfiguracionImpresora) As zClsImpresion
        Dim DisDEmo As zClsImpresion = CargarDisenyoDesdeXML(nombreFicheroDisenyo)

        If DisDEmo IsNot Nothing And Paramimpresora IsNot Nothing Then
            DisDEmo.AsignarParamImpresora(Paramimpresora)
        End If
        Return DisDEmo
    End Function

    ''' <summary>
    ''' Wraps a printer row; a Nothing row returns Nothing without loading anything.
    ''' </summary>
    Public Shared Function CargarDisenyoDesdeXML(ByVal nombreFicheroDisenyo As String, ByVal drImpresora As DataRow) As zClsImpresion
        If drImpresora Is Nothing Then Return Nothing
        Return CargarDisenyoDesdeXML(nombreFicheroDisenyo, New zClsImpresion.ConfiguracionImpresora(drImpresora))
    End Function

    Public Shared Function CargarDisenyoDesdeXML(ByVal nombreFicheroDisenyo As String, ByVal ParamImpresora As PrinterSettings) As zClsImpresion
        If ParamImpresora Is Nothing Then Return Nothing
        Return CargarDisenyoDesdeXML(nombreFicheroDisenyo, New zClsImpresion.ConfiguracionImpresora(ParamImpresora))
    End Function

    ''' <summary>
    ''' Flattens mElementos into ElementosXML, trims the condition set, writes the XML through the
    ''' remote file system, and clears ElementosXML again so the live design keeps a single copy of
    ''' its elements. A condition set with no operations is dropped from the design object itself,
    ''' not only from the file.
    ''' </summary>
    Public Shared Sub GuardarDisenyo(ByVal nombreFichero As String, ByVal dis As zClsImpresion)
        dis.ElementosXML.Clear()
        For Each L As List(Of zIImpresionElementos) In dis.ListaElementos.Values
            For Each M As zIImpresionElementos In L
                dis.ElementosXML.Add(New zClsImpesionElementosXML(M))
            Next

        Next

        If dis.DsCondiciones IsNot Nothing Then
            ' AcceptChanges commits pending edits, and CodDesc is emptied before saving.
            dis.DsCondiciones.Operacion.AcceptChanges()
            If dis.DsCondiciones.Operacion.Count > 0 Then
                dis.DsCondiciones.Condiciones.AcceptChanges()
                dis.DsCondiciones.CodDesc.Clear()
                dis.DsCondiciones.CodDesc.AcceptChanges()
            Else

                dis.DsCondiciones = Nothing
            End If
        End If

        Dim mySerializer As New XmlSerializer(GetType(zClsImpresion))
        Dim myMemStream As New MemoryStream
        mySerializer.Serialize(myMemStream, dis)
        zClsAplicacion.RemoteFileSystem.MemoryStreamToFile(myMemStream, nombreFichero)
        myMemStream.Close()
        dis.ElementosXML.Clear()
    End Sub

    ''' <summary>
    ''' Returns the live dictionary rather than a copy.
    ''' </summary>
    Public Function ListaElementos() As Dictionary(Of Integer, List(Of zIImpresionElementos))
        Return mElementos
    End Function

    Public Sub EstablecerListaElementos(ByVal listaDeElementos As List(Of zIImpresionElementos))

        If listaDeElementos Is Nothing Then Return
        For Each elemento As zIImpresionElementos In listaDeElementos
            Me.AnyadirElemento(elemento)
        Next
    End Sub

    ''' <summary>
    ''' Creates the section's list on first use; elements keep their insertion order until a sort.
    ''' </summary>
    Private Sub AnyadirElemento(ByVal nuevoElemento As zIImpresionElementos)

        If Not Me.mElementos.ContainsKey(nuevoElemento.zCodSeccion) Then
            mElementos.Add(nuevoElemento.zCodSeccion, New List(Of zIImpresionElementos))
        End If
        mElementos(nuevoElemento.zCodSeccion).Add(nuevoElemento)
    End Sub

    ''' <summary>
    ''' Prints one document with the stored or the given configuration. It returns error text, which
    ''' is empty on success or when no usable printer is set. Under objBloqueo it resets the page to
    ''' 1 and the cursor to 0, then picks the matrix or the driver path.
    ''' </summary>
    Public Function ImprimirDisenyo(ByVal PrnAsincrona As Boolean,
                                    ByVal pdsDatos As DataSet, ByVal pTablaMaster As DataTable,
                                    ByVal pDispositivoOrigen As Perifericos.IdenticadorDispositivo,
                                    ByVal pParamImpresora As ConfiguracionImpresora
                                    ) As String
        Dim strError As String = ""
        SyncLock Me.objBloqueo
            ' A Nothing configuration keeps the one from an earlier call; an empty one aborts.
            If pParamImpresora IsNot Nothing Then
                If pParamImpresora.ImpresoraVacia Then Return strError
                Me.AsignarParamImpresora(pParamImpresora)
            End If
            If Me.mParamImpresora Is Nothing OrElse mParamImpresora.ImpresoraVacia Then
                Return strError
            End If
            Me.mDispositivoOrigen = pDispositivoOrigen
            Me.mNumeroDePagina = 1
            Me.mPosicionYPaginaActual = 0

            If Me.OpSerie IsNot Nothing Then
                ' The slip line-feed sequence is rebuilt here. The cursor was just reset, so LINE
                ' becomes 0.
                If OpSerie.SlipPrinter Then
                    mCaracteresDeControl.SaltoLineas = Perifericos.STRCaracteresControl.CaracterControlACadena(mSaltosLineaInicial.Replace("LINE", mPosicionYPaginaActual.ToString))
                End If
                strError = ImprimirMatricial(pdsDatos, pTablaMaster, PrnAsincrona)
            Else
                strError = ImprimirDriver(pdsDatos, pTablaMaster, PrnAsincrona)
            End If

        End SyncLock

        Return strError
    End Function

    ''' <summary>
    ''' Prints one document per master row through the three-argument ImprimirDisenyo, which passes
    ''' no configuration, so one must already be stored.
    ''' </summary>
    Public Function ImprimirPorRegistroSimple(PrnAsincrona As Boolean, pTablaMaster As DataTable, ByVal NombreColumnaCopias As String) As String
        Return ImprimirPorRegistroSimple(PrnAsincrona, pTablaMaster, Nothing, NombreColumnaCopias)
    End Function

    ''' <summary>
    ''' Builds an empty copy of the schema. For each master row it imports just that row, takes the
    ''' copy count from NombreColumnaCopias when that column exists, prints, clears the row, and
    ''' stops at the first error. With pTablaAux, the schema-only clone of that table is replaced by
    ''' a full copy, so every document sees all of its rows.
    ''' </summary>
    Public Function ImprimirPorRegistroSimple(PrnAsincrona As Boolean, pTablaMaster As DataTable, pTablaAux As DataTable, ByVal NombreColumnaCopias As String) As String
        Dim strError As String = ""
        Dim pdsDatos As DataSet

        If pTablaMaster.DataSet Is Nothing Then
            pdsDatos = New DataSet
            pdsDatos.Tables.Add(pTablaMaster.Clone)
        Else
            pdsDatos = pTablaMaster.DataSet.Clone
            ' Clone copies only the schema; the auxiliary table is removed so that its full copy
            ' can be added below under the same name.
            If pTablaAux IsNot Nothing Then pdsDatos.Tables.Remove(pTablaAux.TableName)
        End If

        Dim pTablaMasterAux As DataTable = pdsDatos.Tables(pTablaMaster.TableName)

        If pTablaAux IsNot Nothing Then
            pdsDatos.Tables.Add(pTablaAux.Copy)
        End If

        Dim ColCopias As DataColumn = Nothing

        Dim ParamImpresora As New Perifericos.IdenticadorDispositivo

        Try
            ' A missing column leaves ColCopias as Nothing, so the copy count stays as configured.
            ColCopias = pTablaMaster.Columns(NombreColumnaCopias)
        Catch ex As Exception

        End Try

        For Each dr As DataRow In pTablaMaster.Select
            pTablaMasterAux.ImportRow(dr)
            If ColCopias IsNot Nothing Then
                If OpCLP IsNot Nothing Then
                    ' The count is written into the design's options, so the last row's count
                    ' remains after the loop.
                    OpCLP.Copias = CInt(dr(ColCopias))
                Else
                    OpSerie.Copias = CInt(dr(ColCopias))
                End If
            End If
            strError = Me.ImprimirDisenyo(PrnAsincrona, pdsDatos, pTablaMasterAux)
            pTablaMasterAux.Clear()
            If strError.Length > 0 Then Exit For

        Next

        pdsDatos.Dispose()

        Return strError
    End Function

    Public Function ImprimirDisenyo(ByVal PrnAsincrona As Boolean,
                                    ByVal pdsDatos As DataSet, ByVal pTablaMaster As DataTable,
                                    ByVal pDispositivoOrigen As Perifericos.IdenticadorDispositivo
                                    ) As String
        Return ImprimirDisenyo(PrnAsincrona, pdsDatos, pTablaMaster, pDispositivoOrigen, Nothing)
    End Function

    Public Function ImprimirDisenyo(ByVal PrnAsincrona As Boolean, ByVal pdsDatos As DataSet, ByVal pTablaMaster As DataTable) As String
        Return ImprimirDisenyo(PrnAsincrona, pdsDatos, pTablaMaster, New Perifericos.IdenticadorDispositivo, Nothing)
    End Function

    ''' <summary>
    ''' Driver path: ClsImpresionDocumentResolver turns the data into printable documents using this
    ''' design, and the list prints them on the device from DameNuevoImpresor. The list's error text
    ''' becomes the result.
    ''' </summary>
    Private Function ImprimirDriver(ByVal pdsDatos As DataSet,
                                    ByVal pTablaMaster As DataTable,
                                    ByVal PrnAsincrona As Boolean
                                    ) As String
        Dim strError As String = ""
        Dim RG As New ClsImpresionDocumentResolver(Me)

        Dim ListaDocs As ClsDocumentosImprimibles = RG.GenerarDocumentosImprimibles(pdsDatos, pTablaMaster)

        Dim PrnDevice As zIImpresor = DameNuevoImpresor()

        ListaDocs.Imprimir(PrnDevice, PrnAsincrona, mDispositivoOrigen.Id)

        If ListaDocs.ErrorExistente Then
            strError = ListaDocs.ErrorCadena
        End If

        Return strError
    End Function

    ''' <summary>
    ''' Lays out one document into DocumentosAImprimir. It reserves footer space, copies the data,
    ''' walks it page by page, and then adds delivery-matrix documents. OpCLP is required, because
    ''' its copy counts are read here.
    ''' </summary>
    Public Sub GenerarDocumentoImprimible(ByVal pdsDatos As DataSet,
                                    ByVal pTablaMaster As DataTable,
                                    ByVal DocumentosAImprimir As ClsDocumentosImprimibles
                                    )
        Dim sec As zDsConfiguracionDisenyo.SeccionRow
        mAlturaPie = 0
        mAlturaCabeceraCLP = 0
        ' Only paged paper with RespetarAlturaPie reserves footer space, taken from the first
        ' section with code 21 and Tipo 2 (Pie).
        If Me.PapelDisenyo.AlturaPapel > 0 AndAlso Me.PapelDisenyo.RespetarAlturaPie Then
            For Each secPie As zDsConfiguracionDisenyo.SeccionRow In Me.SeccionesDisenyo.Select("codSeccion = 21 and Tipo = 2")
                mAlturaPie = ConvierteMMAPixels(secPie.AlturaMM)
                Exit For
            Next secPie
        End If
        mDs = pdsDatos.Copy

        Me.mTablaMaster = mDs.Tables(pTablaMaster.TableName)
        sec = Nothing
        ' The first section bound to the master table drives the walk.
        For Each secc As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo
            If secc.TablaBase.Trim.ToLower = Me.mTablaMaster.TableName.Trim.ToLower Then
                sec = secc
                Exit For
            End If
        Next

        DocumentosAImprimir.EstablecerCopiasDocumentoActual(NumeroDeCopias)
        ' The counter starts at 0 because the loop increments it before each page.
        Me.mNumeroDePagina = 0
        Me.mBalanzaPC_CabeceraLineasImprimida = False

        Me.ListCabecerasUnicasImprimidas = New List(Of Integer)
        Me.ListPiesUnicosImprimidos = New List(Of Integer)
        ' Each pass opens a page and walks again from master row 0. Rows printed earlier are gone
        ' from mDs, and a pending row makes the walk print only headers until that row is reached.
        ' The loop ends when a walk finishes without overflow.
        Do
            Me.mPosicionYPaginaActual = 0
            Me.mNumeroDePagina += 1
            DocumentosAImprimir.NuevaPagina()
            Me.ListCabecerasUnicasImprimidas.Clear()
            Me.ListPiesUnicosImprimidos.Clear()
            If Me.DocumentoImprimibleLineaRecursiva(sec, Me.mTablaMaster.Rows(0), DocumentosAImprimir) Then Exit Do
        Loop
        mDs.Dispose()

        ' Each Tipo 0 section becomes its own document with CopiasMatrizEntrega copies. It is
        ' rendered from master row 0 of a fresh data copy, because the first copy was used up by
        ' the page walk.
        Dim copiasMatrizEntrega As Integer = Me.OpCLP.CopiasMatrizEntrega
        If copiasMatrizEntrega <> 0 Then

            For Each sec In Me.SeccionesDisenyo.Select("Tipo = '0'")

                mAlturaPie = 0
                mAlturaCabeceraCLP = 0
                Me.mNumeroDePagina = 1
                mDs = pdsDatos.Copy
                Me.mBuscandoPendiente = False
                Me.mTablaMaster = mDs.Tables(pTablaMaster.TableName)
                Me.mPosicionYPaginaActual = 0
                DocumentosAImprimir.NuevoDocumento(copiasMatrizEntrega)
                GenerarSeccion(sec, Me.mTablaMaster.Rows(0), DocumentosAImprimir)
            Next

        End If

    End Sub

    ''' <summary>
    ''' Renders one data row through a section and its header and footer sections, stacked, with
    ''' each part taking the height accumulated so far as its offset. It returns False after storing
    ''' dr as pending when the result does not fit the page. Otherwise it adds the elements to the
    ''' current page and advances the cursor.
    ''' </summary>
    Private Function GenerarSeccion(ByVal SeccionPrincipal As zDsConfiguracionDisenyo.SeccionRow,
                                      ByVal dr As DataRow,
                                      ByVal DocumentosAImprimir As ClsDocumentosImprimibles) As Boolean

        ' Body space is the paper height minus the reserved footer and the last Tipo 3 height; for
        ' example, paper 1100, footer 100 and header 200 give 800.
        Dim AlturaAImprimir As Integer = ConvierteMMAPixels(Me.PapelDisenyo.TamanyoEnMM.Height) - Me.mAlturaPie - Me.mAlturaCabeceraCLP
        Dim ListElemntosAImprimir As New List(Of ElementoDisenyo)
        Dim AlturaRealSeccion As Integer = 0

        If SeccionPrincipal.IsSeccionCabeceraNull Then SeccionPrincipal.SeccionCabecera = 0
        If SeccionPrincipal.IsSeccionPieNull Then SeccionPrincipal.SeccionPie = 0
        ' Header and footer section codes of 60 or more are per-page: they print for the first row
        ' rendered through this section on a page, then are skipped until the lists are cleared at
        ' the next page.
        If Not SeccionPrincipal.IsSeccionCabeceraNull AndAlso SeccionPrincipal.SeccionCabecera >= 60 Then
            If Not Me.ListCabecerasUnicasImprimidas.Contains(SeccionPrincipal.codSeccion) Then
                AlturaRealSeccion += Me.GenerarSeccionImprimible(ListElemntosAImprimir,
                                               SeccionPrincipal.SeccionCabecera,
                                               dr,
                                               AlturaRealSeccion)
            End If
        Else
            AlturaRealSeccion += Me.GenerarSeccionImprimible(ListElemntosAImprimir,
                                           SeccionPrincipal.SeccionCabecera,
                                           dr,
                                           AlturaRealSeccion)
        End If
        'CódigoMetrológico
        If Me.OpCLP.EsMetrologico AndAlso SeccionPrincipal.Tipo = 5 Then
            AlturaRealSeccion += Me.GenerarLineaBalanzaPC(dr, ListElemntosAImprimir)
        Else
            AlturaRealSeccion += Me.GenerarSeccionImprimible(ListElemntosAImprimir,
                                            SeccionPrincipal.codSeccion,
                                            dr,
                                            AlturaRealSeccion)
        End If

        If SeccionPrincipal.SeccionPie >= 60 Then
            If Not Me.ListPiesUnicosImprimidos.Contains(SeccionPrincipal.codSeccion) Then

                AlturaRealSeccion += Me.GenerarSeccionImprimible(ListElemntosAImprimir,
                                                                  SeccionPrincipal.SeccionPie,
                                                                   dr,
                                                                                AlturaRealSeccion)
            End If
        Else
            AlturaRealSeccion += Me.GenerarSeccionImprimible(ListElemntosAImprimir,
                                                             SeccionPrincipal.SeccionPie,
                                                              dr,
                                                                           AlturaRealSeccion)
        End If
        ' Fitting happens only when there is positive body space; otherwise only the metrological
        ' reprint line may be added.
        If AlturaAImprimir > 0 Then
            If SeccionPrincipal.Tipo = 3 Then
                ' Tipo 3 records its height so that later fits leave room for it.
                Me.mAlturaCabeceraCLP = AlturaRealSeccion
            End If

            If SeccionPrincipal.Tipo = EnumTipoSeccionResuelta.Pie Then
                ' Footers (Tipo 2) are pushed to the bottom of the page. With paper 1000, footer
                ' 120 and cursor 700, the offset is 180. A negative offset means the footer does
                ' not fit, and the row is deferred.
                Dim OffsetAjusteVertical As Integer = ConvierteMMAPixels(Me.PapelDisenyo.AlturaPapel) - AlturaRealSeccion - Me.mPosicionYPaginaActual
                If OffsetAjusteVertical < 0 Then
                    Me.mDrPendiente = dr
                    mBuscandoPendiente = True
                    Return False
                End If
                For Each elem As ElementoDisenyo In ListElemntosAImprimir
                    Dim nuevoRectangulo As Rectangle = elem.zBordes
                    nuevoRectangulo.Offset(0, OffsetAjusteVertical)
                    elem.zBordes = nuevoRectangulo
                Next
                ' Combined with the increment below, this leaves the cursor at the page bottom.
                Me.mPosicionYPaginaActual = ConvierteMMAPixels(Me.PapelDisenyo.AlturaPapel) - AlturaRealSeccion
            Else
                ' The limit is the header height plus the body space, which equals the paper
                ' height minus the footer. With 1100, 100 and 200 the limit is 1000, so a cursor
                ' of 950 and a section of 80 overflow.
                If mPosicionYPaginaActual + AlturaRealSeccion > mAlturaCabeceraCLP + AlturaAImprimir Then
                    ' When the cursor is still inside the header area, deferring would not help,
                    ' because the next page starts at the same point. The section is clipped at
                    ' the limit and takes exactly the body space.
                    If mAlturaCabeceraCLP > 0 AndAlso mPosicionYPaginaActual <= mAlturaCabeceraCLP Then
                        Dim Alturamaxima As Integer = mAlturaCabeceraCLP + AlturaAImprimir
                        For Each elem As zIImpresionElementos In ListElemntosAImprimir
                            Dim borde = elem.zBordes
                            If borde.Bottom > Alturamaxima Then
                                ' Example: with a limit of 1000, an element with bottom 1040 and
                                ' height 60 becomes 20 high.
                                borde.Height -= borde.Bottom - Alturamaxima
                                elem.zBordes = borde
                            End If
                        Next
                        AlturaRealSeccion = AlturaAImprimir
                    Else
                        Me.mDrPendiente = dr
                        mBuscandoPendiente = True
                        Return False
                    End If
                End If

            End If
        Else
            ' On paper without positive space, a metrological footer for a row with
            ' Num_Impresiones of 1 or more gets a bold, centred, 10 mm translated line below the
            ' lowest element.
            If SeccionPrincipal.Tipo = EnumTipoSeccionResuelta.Pie AndAlso Me.OpCLP.EsMetrologico Then
                If CInt(dr("Num_Impresiones")) >= 1 Then

                    Dim bottommax As Integer = 0
                    For Each elemento As zIImpresionElementos In ListElemntosAImprimir
                        bottommax = Math.Max(bottommax, elemento.zBordes.Bottom)
                    Next

                    Dim MESSReimpre As New ElementoDisenyo With {.zTexto = Traducs.Traducs.Traduc(10526),
                                                          .zFuente = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Bold, GraphicsUnit.Point),
                                                          .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.CENTRADO,
                                                          .zBordes = New Rectangle(0, bottommax, ConvierteMMAPixels(PapelDisenyo.AnchuraPapel), ConvierteMMAPixels(10))}
                    ListElemntosAImprimir.Add(MESSReimpre)
                    AlturaRealSeccion += ConvierteMMAPixels(10)
                End If
            End If
        End If
        DocumentosAImprimir.AnyadirListaElementos(ListElemntosAImprimir)
        Me.mPosicionYPaginaActual += AlturaRealSeccion

        ' The per-page header and footer are marked as printed only after the section is placed,
        ' so a deferred row does not suppress them on the next page.
        If SeccionPrincipal.SeccionCabecera >= 60 Then
            If Not Me.ListCabecerasUnicasImprimidas.Contains(SeccionPrincipal.codSeccion) Then
                Me.ListCabecerasUnicasImprimidas.Add(SeccionPrincipal.codSeccion)
            End If
        End If
        If SeccionPrincipal.SeccionPie >= 60 Then
            If Not Me.ListPiesUnicosImprimidos.Contains(SeccionPrincipal.codSeccion) Then
                Me.ListPiesUnicosImprimidos.Add(SeccionPrincipal.codSeccion)
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Depth-first walk: render d through Secc, then its children through the section bound to each
    ''' child table, then remove d from its table. It returns False as soon as anything overflows,
    ''' which leaves unprinted rows in mDs for the next page pass.
    ''' </summary>
    Private Function DocumentoImprimibleLineaRecursiva(ByVal Secc As zDsConfiguracionDisenyo.SeccionRow,
                                          ByVal d As DataRow,
                                          ByVal DocumentosAImprimir As ClsDocumentosImprimibles
                                          ) As Boolean

        ' Reaching the pending row by reference ends header-only mode, so that row and the ones
        ' after it print normally.
        If Me.mBuscandoPendiente AndAlso Object.ReferenceEquals(d, Me.mDrPendiente) Then
            mBuscandoPendiente = False
            mDrPendiente = Nothing
        End If
        ' While the walk is looking for the pending row, only header sections render, so each new
        ' page repeats the headers of the row's ancestors.
        If Not Me.mBuscandoPendiente OrElse Secc.Tipo = EnumTipoSeccionResuelta.Cabecera Then
            If Me.GenerarSeccion(Secc, d, DocumentosAImprimir) = False Then Return False

            ' Metrological lines delete their descendants after printing, so those sub-rows never
            ' print.
            If Me.OpCLP.EsMetrologico AndAlso Secc.Tipo = EnumTipoSeccionResuelta.Lineas Then
                BorrarSublineasEnCascada(d)
            End If
        End If
        Dim rels As DataRelationCollection = mDs.Tables(d.Table.TableName).ChildRelations

        Dim drSec() As DataRow
        For Each r As DataRelation In rels
            Dim ProximaSeccion As zDsConfiguracionDisenyo.SeccionRow = Nothing
            For Each sec As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo
                If sec.TablaBase.ToLower.Trim = r.ChildTable.TableName.ToLower.Trim Then
                    ProximaSeccion = sec
                    Exit For
                End If
            Next

            ' Child tables without a section are not printed; the descendants of their rows are
            ' deleted, but those rows themselves are left.
            If ProximaSeccion Is Nothing Then
                For Each fsideown As DataRow In d.GetChildRows(r)
                    BorrarSublineasEnCascada(fsideown)
                Next
                Continue For
            End If
            ' GetChildRows returns an array, so removing rows during the recursion does not change
            ' this list.
            drSec = d.GetChildRows(r)

            For Each rSecundaria As DataRow In drSec
                If Me.DocumentoImprimibleLineaRecursiva(ProximaSeccion, rSecundaria, DocumentosAImprimir) = False Then Return False
            Next
        Next

        If Secc.codSeccion = 21 Then
            Dim PiePaginas() As DataRow = Me.SeccionesDisenyo.Select("codSeccion = 21")
            For Each sec As zDsConfiguracionDisenyo.SeccionRow In PiePaginas
                If sec.TablaBase.ToLower.Trim = d.Table.TableName.ToLower.Trim AndAlso sec.codSeccion <> Secc.codSeccion AndAlso
                    sec.Tipo = EnumTipoSeccionResuelta.Pie Then
                    If Me.GenerarSeccion(sec, d, DocumentosAImprimir) = False Then Return False
                End If
            Next
        End If
        ' Paper without height adds a 2×2 light-grey line element at the cursor after rows whose
        ' Tipo is below 4.
        If Secc.Tipo < 4 And Me.PapelDisenyo.AlturaPapel = 0 Then
            Dim nuevo As New ElementoDisenyo
            nuevo.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.LINEA
            nuevo.zBordes = New Rectangle(0, Me.mPosicionYPaginaActual, 2, 2)
            nuevo.zColorFondo = Color.LightGray
            DocumentosAImprimir.AnyadirElemento(nuevo)
        End If

        ' Removing the row marks it as done: later passes walk from the master row and never see
        ' it again.
        d.Table.Rows.Remove(d)
        Return True
    End Function

    ''' <summary>
    ''' Deletes every descendant of the row, but not the row itself.
    ''' </summary>
    Private Sub BorrarSublineasEnCascada(ByVal drABorrar As DataRow)

        For Each r As DataRelation In drABorrar.Table.ChildRelations
            For Each dr As DataRow In drABorrar.GetChildRows(r)
                BorrarDatarowEnCascada(dr)
            Next dr
        Next
    End Sub

    ''' <summary>
    ''' Deletes the children first and then the row; Delete marks rows as deleted instead of
    ''' detaching them.
    ''' </summary>
    Private Sub BorrarDatarowEnCascada(ByVal drABorrar As DataRow)
        For Each r As DataRelation In drABorrar.Table.ChildRelations
            For Each dr As DataRow In drABorrar.GetChildRows(r)
                BorrarDatarowEnCascada(dr)
            Next dr
        Next
        drABorrar.Delete()
    End Sub

    ''' <summary>
    ''' Maps uppercase table names to the row that fields of that table read from: dr itself and its
    ''' ancestors through parent relations. The empty key maps to Nothing, so elements bound to no
    ''' table are formatted without a row.
    ''' </summary>
    Public Function GenerarDicDatosEnlazables(ByVal dr As DataRow) As Dictionary(Of String, DataRow)
        Dim DicDatos As New Dictionary(Of String, DataRow)
        DicDatos.Add("", Nothing)
        GenerarDicDrsEnlazablesRecursivo(dr, DicDatos)
        Return DicDatos
    End Function

    Public Sub GenerarDicDrsEnlazablesRecursivo(ByVal dr As DataRow, ByVal dic As Dictionary(Of String, DataRow))
        If dr Is Nothing Then Return
        Dim nombreTabla As String = dr.Table.TableName.Trim.ToUpper
        ' The first row found for a table wins, which also stops the recursion from revisiting a
        ' table.
        If dic.ContainsKey(nombreTabla) Then Return

        dic.Add(nombreTabla, dr)
        Dim DrsPadre As DataRow

        For Each r As DataRelation In dr.Table.ParentRelations
            DrsPadre = dr.GetParentRow(r, DataRowVersion.Current)
            GenerarDicDrsEnlazablesRecursivo(DrsPadre, dic)

        Next

    End Sub

    ''' <summary>
    ''' Renders one section for dr into ElementosAImprimir and returns its height in pixels. It
    ''' returns 0 when the section is missing, has zero height, or is empty and not set to print
    ''' when empty. Elements are placed at the cursor plus OffsetVerticalSeccion, filled from the
    ''' data, and automatic multiline text may make the section taller.
    ''' </summary>
    Private Function GenerarSeccionImprimible(ByVal ElementosAImprimir As List(Of ElementoDisenyo),
                                        ByVal CodSeccion As Integer,
                                        ByVal dr As DataRow,
                                        ByVal OffsetVerticalSeccion As Integer) As Integer

        Dim secc As zDsConfiguracionDisenyo.SeccionRow = SeccionesDisenyo.FindBycodSeccion(CodSeccion)

        If secc Is Nothing OrElse secc.AlturaMM = 0 Then
            Return 0
        End If
        Dim SeccionVacia As Boolean = True
        Dim AlturaTotalPuntos As Integer = ConvierteMMAPixels(secc.AlturaMM)
        Dim ElementosSeccion As New List(Of zIImpresionElementos)
        If mElementos.ContainsKey(secc.codSeccion) Then
            For Each elem As zIImpresionElementos In mElementos(secc.codSeccion)
                ElementosSeccion.Add(New ElementoDisenyo(elem))
            Next
            ' Elements are processed in the reverse of their stored order.
            ElementosSeccion.Reverse()
        End If
        Dim strNombreTablaDr As String = dr.Table.TableName.Trim.ToUpper
        Dim DicDatos As Dictionary(Of String, DataRow) = Me.GenerarDicDatosEnlazables(dr)
        Dim ListaElementosAImprimirSeccion As New List(Of ElementoDisenyo)
        For Each ElementoSeccion As zIImpresionElementos In ElementosSeccion

            Dim elem As New ElementoDisenyo(ElementoSeccion)
            ' Rectangle is a value type, so the copy is offset and then written back.
            Dim newBordes As Rectangle = elem.zBordes
            newBordes.Offset(0, mPosicionYPaginaActual + OffsetVerticalSeccion)

            elem.zBordes = newBordes

            If (elem.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.TEXTO OrElse elem.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS) Then

                ' Rich-text multiline elements are exempt from conditional styling.
                If elem.zTipoMultiline <> zModImpresionDeclaracions.enumTipoMultiline.Rft Then
                    AplicarCondiciones(elem, DsCondiciones, dr)
                End If

                ' Composite barcodes take their text from the CodigoCompuestoCalculado row with
                ' the same code. No such row gives empty text; without that table, the design text
                ' stays.
                If elem.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS AndAlso elem.zCodBarras.CodCompuesto > 0 Then
                    If Me.mDs.Tables.Contains("CodigoCompuestoCalculado") Then

                        Dim nuevoDescrip = Me.mDs.Tables("CodigoCompuestoCalculado").Select(String.Format("Codigo = {0} ", elem.zCodBarras.CodCompuesto))
                        If nuevoDescrip.Length > 0 Then
                            elem.zTexto = CStr(nuevoDescrip(0).Item("Descripcion"))
                        Else
                            elem.zTexto = ""
                        End If
                    End If
                ElseIf String.IsNullOrEmpty(elem.zKeyCampoAsociado) = False Then
                    Dim strCampo As String = ""

                    Dim strTabla As String
                    Try
                        strTabla = elem.zKeyTablaAsociada.Trim.ToUpper
                        ' A table that is neither dr's own nor an ancestor's reads row 0 of that
                        ' table. A table name missing from mDs raises NullReferenceException,
                        ' which is caught below, and the field then prints empty.
                        If String.IsNullOrEmpty(strTabla) = False AndAlso strNombreTablaDr <> strTabla AndAlso DicDatos.ContainsKey(strTabla) = False Then
                            DicDatos.Add(strTabla, mDs.Tables(strTabla).Rows(0))

                        End If
                        strCampo = FormateaCampo(DicDatos(strTabla), elem)
                    Catch ex As System.NullReferenceException
                        If strCampo Is Nothing Then strCampo = ""

                    End Try
                    Dim DecimalAImprimir As Decimal
                    ' With zero substitution on, any text that parses as 0, such as 0,00, prints
                    ' blank.
                    If OpCLP.SubstituirCerosXBlancos AndAlso Decimal.TryParse(strCampo, DecimalAImprimir) AndAlso DecimalAImprimir = 0 Then strCampo = ""

                    If elem.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.TEXTO AndAlso elem.zTipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.NoMultiLine Then

                        ' For single-line text, the length of the design text is the field width:
                        ' design XXXXXXXX with data ABCDEFGHIJ prints ABCDEFGH. Numero_Documento
                        ' is never cut.
                        If strCampo.Length <= elem.zTexto.Length Then
                            elem.zTexto = strCampo
                        Else

                            If (elem.zKeyCampoAsociado = "Numero_Documento") Then
                                elem.zTexto = strCampo
                            Else
                                elem.zTexto = strCampo.Substring(0, elem.zTexto.Length)
                            End If
                        End If
                    Else
                        elem.zTexto = strCampo

                        ' Automatic multiline measures the wrapped text and resizes the element to
                        ' the font height times the line count.
                        If elem.zTipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.MultiLineAutomatico Then
                            Dim mRectangulo As RectangleF = CType(elem.zBordes, Drawing.RectangleF)

                            If elem.zPenBorde.Width > 0 Then
                                mRectangulo.Inflate(-elem.zPenBorde.Width, -elem.zPenBorde.Width)
                            End If
                            Dim Format As New StringFormat(StringFormatFlags.MeasureTrailingSpaces)
                            Format.Trimming = StringTrimming.Word
                            Dim ctrl As New Control()
                            Dim g As Graphics = ctrl.CreateGraphics()
                            ' Ojo: el ancho impreso se cuadra a pixels.
                            g.PageUnit = GraphicsUnit.Point
                            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
                            ' The measuring width is the pixel width × 3/4 × 0.96, so a width of
                            ' 200 gives 144. The height of 10000 leaves the wrapping effectively
                            ' unbounded.
                            Dim MySize As New SizeF(CSng((mRectangulo.Width * 3 / 4) * 0.96), 10000)
                            Dim cha, lines As Integer
                            g.MeasureString(elem.zTexto, elem.zFuente, MySize, Format, cha, lines)
                            g.Dispose()
                            ctrl.Dispose()
                            ' At least one line is kept, so empty text still takes one line of
                            ' height.
                            lines = Math.Max(1, lines)
                            mRectangulo.Height = elem.zFuente.Height * lines
                            mRectangulo.Inflate(elem.zPenBorde.Width, elem.zPenBorde.Width)
                            elem.zBordes = New Rectangle(CInt(Math.Ceiling(mRectangulo.X)), CInt(Math.Ceiling(mRectangulo.Y)), CInt(Math.Ceiling(mRectangulo.Width)), CInt(Math.Ceiling(mRectangulo.Height)))

                            ' This is the growth over the design height. Other elements of the
                            ' section move down by it, and the section height grows by the same
                            ' amount.
                            Dim desplazamiento As Integer = CInt(Math.Ceiling(mRectangulo.Height - ElementoSeccion.zBordes.Height))

                            If desplazamiento > 0 Then
                                Dim MaxX As Integer = elem.zBordes.Y + ElementoSeccion.zBordes.Height
                                Dim PrimeraY As Integer = ElementoSeccion.zBordes.Bottom
                                ' The two skip tests leave in place elements whose top is at or
                                ' above both the section start and PrimeraY, and elements whose
                                ' top lies after the section start up to MaxX. Every other element
                                ' in the section list moves down.
                                For Each Eaux As zIImpresionElementos In ElementosSeccion
                                    If Eaux.zBordes.Y <= mPosicionYPaginaActual + OffsetVerticalSeccion AndAlso _
                                        Eaux.zBordes.Y <= PrimeraY Then Continue For
                                    If Eaux.zBordes.Y > mPosicionYPaginaActual + OffsetVerticalSeccion AndAlso Eaux.zBordes.Y <= MaxX Then
                                        Continue For
                                    End If
                                    Dim raux As Rectangle = Eaux.zBordes
                                    raux.Offset(0, desplazamiento)
                                    Eaux.zBordes = raux
                                Next
                                AlturaTotalPuntos += desplazamiento
                            End If

                        End If
                    End If
                End If

                ' Only text or barcodes with visible text make the section non-empty, and the red
                ' and bold flags set by the kitchen path restyle only those elements.
                If String.IsNullOrEmpty(elem.zTexto.Trim) = False Then
                    SeccionVacia = False
                    If Me.mColorRojo Then elem.zColorFuente = Color.Red

                    If mNegrita Then
                        elem.zFuente = New Drawing.Font(elem.zFuente, Drawing.FontStyle.Bold)
                    End If
                End If
            End If
            If elem.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.LINEA Then
                Try
                    ' Line elements are drawn with a zero-width pen; an element without a pen is
                    ' left as it is.
                    elem.zPenBorde.Width = 0
                Catch ex As NullReferenceException

                End Try
            End If
            ListaElementosAImprimirSeccion.Add(elem)
        Next

        ' And evaluates both sides. An empty section that must not print adds nothing and takes no
        ' height.
        If SeccionVacia And Not secc.ImprimirSeccionVacia Then
            Return 0
        Else
            ElementosAImprimir.AddRange(ListaElementosAImprimirSeccion.ToArray)
            Return AlturaTotalPuntos
        End If

    End Function

    ''' <summary>
    ''' Builds a fixed-layout metrological line for dr and returns its height, starting from 4
    ''' pixels. Columns sit at fixed pixel distances from the left edge (20, 23, 68) or from the
    ''' paper's right edge (53, 86, 132), with rows of ConvierteMMAPixels(4). For example, with no
    ''' header, positive units, no offer, no tare and no discount, the height is 4 plus twice the
    ''' row height.
    ''' </summary>
    Private Function GenerarLineaBalanzaPC(ByVal dr As DataRow, ByVal ListaElementos As List(Of ElementoDisenyo)) As Integer
        Dim AnchoCabeceras As Integer = 16

        Dim AltoFila As Integer = ConvierteMMAPixels(4)
        Dim Limite As Integer = 0
        Dim AnchoPapel As Integer = ConvierteMMAPixels(Me.PapelDisenyo.AnchuraPapel)
        Dim PosX As Integer = Limite
        Dim OffsetY As Integer = 4

        Dim Fuente = New Font(FontFamily.GenericSansSerif, 9, FontStyle.Bold, GraphicsUnit.Point)
        Dim elem As ElementoDisenyo

        ' The column header is laid out once per document: a translated label, the currency and
        ' another translated label, followed by a black rule across the full width.
        If mBalanzaPC_CabeceraLineasImprimida = False Then

            PosX += 20

            Dim c2 = New ElementoDisenyo With {.zTexto = Traducs.Traducs.Traduc(2562),
                                                     .zFuente = CType(Fuente.Clone, Font),
                                                     .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.DERECHA,
                                                     .zBordes = New Rectangle(PosX, mPosicionYPaginaActual + OffsetY, 53, AnchoCabeceras)}
            ListaElementos.Add(c2)
            PosX = AnchoPapel
            Dim c5 = New ElementoDisenyo With {.zTexto = Perifericos.zMetrologia.Moneda,
                                                .zFuente = CType(Fuente.Clone, Font),
                                                .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.DERECHA,
                                                .zBordes = New Rectangle(PosX - 53, mPosicionYPaginaActual + OffsetY, 53, AnchoCabeceras)}
            PosX -= 53
            ListaElementos.Add(c5)
            PosX -= 33

            Dim c6 = New ElementoDisenyo With {.zTexto = Traducs.Traducs.Traduc(1565),
                                                    .zFuente = CType(Fuente.Clone, Font),
                                                    .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA,
                                                    .zBordes = New Rectangle(PosX - 46, mPosicionYPaginaActual + OffsetY, 46, AnchoCabeceras)}
            ListaElementos.Add(c6)
            PosX = AnchoPapel

            OffsetY += AltoFila + 1

            elem = New ElementoDisenyo With {.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.LINEA,
                                             .zColorFondo = Color.Black,
                                             .zTexto = "",
                                             .zFuente = CType(Fuente.Clone, Font),
                                             .zBordes = New Rectangle(Limite, mPosicionYPaginaActual + OffsetY, PosX, 1)}
            ListaElementos.Add(elem)
            OffsetY += 4
            mBalanzaPC_CabeceraLineasImprimida = True
        End If
        Dim UnidadesVendidas As Decimal = CType(dr("Unidades"), Decimal)
        Dim Invitacion As Boolean
        Dim Oferta As String
        ' Negative units add a translated line first and print the quantity as positive; for
        ' example, -1.5 prints as 1.5.
        If UnidadesVendidas < 0 Then
            Dim c7 As New ElementoDisenyo With {.zTexto = Traducs.Traducs.Traduc(10540),
                                             .zFuente = CType(Fuente.Clone, Font),
                                             .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.TEXTO,
                                             .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA,
                                             .zBordes = New Rectangle(Limite, mPosicionYPaginaActual + OffsetY, 220, AnchoCabeceras)}
            ListaElementos.Add(c7)
            OffsetY += AltoFila
            UnidadesVendidas = Math.Abs(UnidadesVendidas)
        End If
        Dim c1 As New ElementoDisenyo
        ' Descriptions longer than 25 characters are cut to 25.
        If dr("Descripcion").ToString.Length <= 25 Then
            c1.zTexto = dr("Descripcion").ToString
        Else
            c1.zTexto = dr("Descripcion").ToString.Substring(0, 25)
        End If

        c1.zFuente = CType(Fuente.Clone, Font)
        c1.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.TEXTO
        c1.zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA
        c1.zBordes = New Rectangle(Limite, mPosicionYPaginaActual + OffsetY, 220, AnchoCabeceras)
        ListaElementos.Add(c1)
        OffsetY += AltoFila

        ' Invitation rows show translated text as the offer; other rows show Descrip_Oferta_Tda
        ' when it is not empty.
        Invitacion = CBool(dr("Invitacion"))
        If Invitacion Then
            Oferta = Traducs.Traducs.Traduc(6061)
        Else
            Oferta = dr("Descrip_Oferta_Tda").ToString
        End If
        If Not String.IsNullOrEmpty(Oferta) Then

            Dim elemOferta As New ElementoDisenyo With {.zTexto = Oferta,
                                                     .zFuente = CType(Fuente.Clone, Font),
                                                     .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA,
                                                     .zBordes = New Rectangle(Limite, mPosicionYPaginaActual + OffsetY, 208, AnchoCabeceras)}
            ListaElementos.Add(elemOferta)
            OffsetY += AltoFila
        End If

        Dim cTara As Decimal = CType(dr("Tara"), Decimal)
        Dim TaraIndicada As Boolean = cTara > 0

        Dim esDePeso As Boolean = CBool(dr("Articulo_de_Peso"))
        Dim PesoAproximado As Boolean = CBool(dr("Peso_Aproximado"))
        PosX = Limite

        ' The marker column shows PA for approximate weight, and N when only a tare is set.
        If TaraIndicada Or PesoAproximado Then
            elem = New ElementoDisenyo()

            If PesoAproximado Then
                elem.zTexto = "PA"
            Else
                elem.zTexto = "N"
            End If
            elem.zFuente = CType(Fuente.Clone, Font)
            elem.zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.DERECHA
            elem.zBordes = New Rectangle(PosX, mPosicionYPaginaActual + OffsetY, 23, AnchoCabeceras)
            ListaElementos.Add(elem)
        End If

        PosX += 23

        Dim StrCantidad As String = ""
        Dim UnidadesMedidaCantidad As String
        Dim StrPeso As String = ""

        Dim StrCantidadFormateada, UnidadesMedidaConjunta As String
        Dim StrTotalFormateado, StrPrecioFormateado As String

        ' Weighed items format the quantity and the tare as weights in the weight unit; other
        ' items use the unit format and get no tare text.
        If esDePeso Then
            StrCantidad = zModImpresionDeclaracions.Formateador.FormateaMetrologicoPeso(UnidadesVendidas)
            UnidadesMedidaCantidad = Perifericos.zMetrologia.UnidadPesajePeso
            StrPeso = zModImpresionDeclaracions.Formateador.FormateaMetrologicoPeso(cTara)
        Else
            StrCantidad = zModImpresionDeclaracions.Formateador.FormateaMetrologicoUnidad(UnidadesVendidas)
            UnidadesMedidaCantidad = Perifericos.zMetrologia.UnidadPesajeUnit
        End If
        Dim StrDescuento As String = ""
        ' The discount line appears only for rows that are not invitations and have a Dto1_Importe
        ' above 0.
        If Invitacion = False AndAlso CType(dr("Dto1_Importe"), Decimal) > 0 Then
            StrDescuento = "Descuento Efectuado " & zModImpresionDeclaracions.Formateador.FormateaMetrologicoPrecio(CType(dr("Dto1_Importe"), Decimal)) & " " & Perifericos.zMetrologia.Moneda
        End If

        UnidadesMedidaConjunta = Perifericos.zMetrologia.Moneda & "/" & UnidadesMedidaCantidad

        StrPrecioFormateado = zModImpresionDeclaracions.Formateador.FormateaMetrologicoPrecio(CType(dr("Precio"), Decimal))
        StrTotalFormateado = zModImpresionDeclaracions.Formateador.FormateaMetrologicoPrecio(CType(dr("Total_Linea"), Decimal))

        StrCantidadFormateada = StrCantidad
        elem = New ElementoDisenyo With {.zTexto = StrCantidadFormateada,
                             .zFuente = CType(Fuente.Clone, Font),
                             .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.DERECHA,
                             .zBordes = New Rectangle(PosX, mPosicionYPaginaActual + OffsetY, 45, AnchoCabeceras)}
        PosX += 45
        ListaElementos.Add(elem)
        Dim umC As ElementoDisenyo = New ElementoDisenyo With {.zTexto = UnidadesMedidaCantidad,
                                                                     .zFuente = CType(Fuente.Clone, Font),
                                                                    .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA,
                                                           .zBordes = New Rectangle(PosX, mPosicionYPaginaActual + OffsetY, 22, AnchoCabeceras)}
        ListaElementos.Add(umC)
        PosX = AnchoPapel
        Dim StrTotalFormat As ElementoDisenyo = New ElementoDisenyo With {.zTexto = StrTotalFormateado,
                                    .zFuente = CType(Fuente.Clone, Font),
                                    .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.DERECHA,
                                    .zBordes = New Rectangle(PosX - 53, mPosicionYPaginaActual + OffsetY, 53, AnchoCabeceras)}
        ListaElementos.Add(StrTotalFormat)
        PosX -= 53
        Dim strPreMon As ElementoDisenyo = New ElementoDisenyo With {.zTexto = UnidadesMedidaConjunta,
                                                        .zFuente = CType(Fuente.Clone, Font),
                                                        .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA,
                                                           .zBordes = New Rectangle(PosX - 33, mPosicionYPaginaActual + OffsetY, 33, AnchoCabeceras)}
        PosX -= 33
        ListaElementos.Add(strPreMon)

        Dim eprecio As ElementoDisenyo = New ElementoDisenyo With {.zTexto = StrPrecioFormateado,
                                                .zFuente = CType(Fuente.Clone, Font),
                                                .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.DERECHA,
                                        .zBordes = New Rectangle(PosX - 46, mPosicionYPaginaActual + OffsetY, 46, AnchoCabeceras)}
        ListaElementos.Add(eprecio)

        OffsetY += AltoFila
        PosX = Limite

        ' The tare row shows PT for a predefined tare and T otherwise, followed by the tare weight
        ' and the unit.
        If TaraIndicada Then
            elem = New ElementoDisenyo()
            Dim TaraPredefinida As Boolean = CBool(dr("Tara_Predefinida"))

            If TaraPredefinida Then
                elem.zTexto = "PT"
            Else
                elem.zTexto = "T"
            End If
            elem.zFuente = CType(Fuente.Clone, Font)
            elem.zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.DERECHA
            elem.zBordes = New Rectangle(PosX, mPosicionYPaginaActual + OffsetY, 23, AnchoCabeceras)
            ListaElementos.Add(elem)
            PosX += 23

            elem = New ElementoDisenyo With {.zTexto = StrPeso,
                                                  .zFuente = CType(Fuente.Clone, Font),
                                                  .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.DERECHA,
                                                  .zBordes = New Rectangle(PosX, mPosicionYPaginaActual + OffsetY, 45, AnchoCabeceras)}
            ListaElementos.Add(elem)
            PosX += 45
            elem = New ElementoDisenyo With {.zTexto = UnidadesMedidaCantidad,
                                                    .zFuente = CType(Fuente.Clone, Font),
                                                    .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA,
                                                    .zBordes = New Rectangle(PosX, mPosicionYPaginaActual + OffsetY, 16, AnchoCabeceras)}
            ListaElementos.Add(elem)
            OffsetY += AltoFila
        End If
        If String.IsNullOrEmpty(StrDescuento) = False Then
            PosX = Limite

            elem = New ElementoDisenyo With {.zTexto = StrDescuento,
                                                   .zFuente = CType(Fuente.Clone, Font),
                                                   .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA,
                                                   .zBordes = New Rectangle(PosX, mPosicionYPaginaActual + OffsetY, 300, AnchoCabeceras)}

            ListaElementos.Add(elem)
            OffsetY += AltoFila
        End If

        Return OffsetY
    End Function

#End Region

#Region " ImpresionCocina "

    ''' <summary>
    ''' Kitchen driver path: generates the pages for this printer's orders into a new document list
    ''' and prints them; the list's error text is the result.
    ''' </summary>
    Private Function ImprimirDriverCocina(ByVal PrnAsincrona As Boolean, ByVal pDSDatos As DataSet, ByVal pTablaMaster As DataTable, ByVal NumImpresoraAux As Integer) As String
        Dim strError As String = ""
        Dim ListaDocs As New ClsDocumentosImprimibles
        ListaDocs.Borrar()
        Me.GenerarDocumentosImprimiblesCocina(pDSDatos, pTablaMaster, NumImpresoraAux, ListaDocs)
        Dim PrnDevice As zIImpresor = DameNuevoImpresor()

        ListaDocs.Imprimir(PrnDevice, PrnAsincrona, mDispositivoOrigen.Id)

        If ListaDocs.ErrorExistente Then
            strError = ListaDocs.ErrorCadena
        End If

        Return strError
    End Function

    Private Sub GenerarDocumentosImprimiblesCocina(ByVal pDSDatos As DataSet,
                                        ByVal pTablaMaster As DataTable,
                                        ByVal NumImpresoraAux As Integer,
                                        ByVal DocumentosAImprimir As ClsDocumentosImprimibles)

        ' Renders each kitchen master row for the printer, in Tipo_Envio order, into new documents
        ' until its walk completes. A False from the walk repeats the same order in a new
        ' document; rows already printed were removed, so only the rest appear. For example, three
        ' orders where the first needs two documents take four passes.
        Me.mNumeroDePagina = 1
        Me.InicializaImpresionCocina(pDSDatos, pTablaMaster, Me.OpCLP.CocOrdenPrimeroComentarios)

        ' Impresora is compared as a number in the filter; when no rows are for this printer,
        ' nothing is generated.
        Me.mLineasCLPAImprimir = Me.mTablaMaster.Select("Impresora = " & NumImpresoraAux, "Tipo_Envio")

        If Me.mLineasCLPAImprimir.Length = 0 Then Return

        mIndexLineaCLPAImprimir = 0

        Dim sec As zDsConfiguracionDisenyo.SeccionRow = Nothing
        For Each secc As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo

            If secc.TablaBase.Trim.ToLower = Me.mTablaMaster.TableName.Trim.ToLower Then
                sec = secc
                Exit For
            End If
        Next

        Dim noPuedoTerminar As Boolean
        Do
            ' Pending state is cleared on every pass, so each new document walks the order row
            ' again from the top.
            Me.mBuscandoPendiente = False
            Me.mPosicionYPaginaActual = 0
            DocumentosAImprimir.NuevoDocumento(Me.NumeroDeCopias)

            noPuedoTerminar = Not Me.GenerarLineaRecursivaCocina(sec, Me.mLineasCLPAImprimir(mIndexLineaCLPAImprimir), DocumentosAImprimir)
            ' A finished order moves the index to the next one; the loop stops after the last
            ' order finishes.
            If Not noPuedoTerminar AndAlso Me.mIndexLineaCLPAImprimir < Me.mLineasCLPAImprimir.Length - 1 Then
                Me.mIndexLineaCLPAImprimir += 1
                noPuedoTerminar = True
            End If
        Loop While noPuedoTerminar

    End Sub

    ''' <summary>
    ''' Kitchen walk for one row: check the fit, emit the order header as zEfectuarCabecera decides,
    ''' render the row's section, recurse into child tables, end the ticket in per-level or per-line
    ''' mode, add Tipo 8 and footer sections, then remove the row. False means stop and start a new
    ''' document; the rows left behind are picked up by the next pass.
    ''' </summary>
    Protected Function GenerarLineaRecursivaCocina(ByVal secc As zDsConfiguracionDisenyo.SeccionRow,
                                         ByVal dr As DataRow,
                                         ByVal DocumentosAImprimir As ClsDocumentosImprimibles
                                         ) As Boolean

        Dim drHijos() As DataRow

        Dim AlturaAImprimir As Integer = ConvierteMMAPixels(Me.PapelDisenyo.TamanyoEnMM.Height) - Me.mAlturaPie
        Dim pintable As Integer = ConvierteMMAPixels(secc.AlturaMM)
        Dim CodSectionActual As Integer = secc.codSeccion

        ' The fit is checked against the section's design height before anything renders; when the
        ' paper has no positive space there is no limit.
        If AlturaAImprimir > 0 AndAlso Me.mPosicionYPaginaActual + pintable > AlturaAImprimir Then
            Me.mDrPendiente = dr
            Me.mBuscandoPendiente = True
            Return False
        End If

        If Me.mBuscandoPendiente AndAlso Object.ReferenceEquals(dr, Me.mDrPendiente) Then
            Me.mBuscandoPendiente = False
            Me.mDrPendiente = Nothing
        End If

        Dim RecienImprimidaCabeceraCLP As Boolean = False
        If Not Me.mBuscandoPendiente OrElse secc.Tipo = EnumTipoSeccionResuelta.Cabecera Then
            ' Body rows are red only when the change colour zone is Lineas; header sections turn
            ' red off.
            Me.mColorRojo = (secc.Tipo <> EnumTipoSeccionResuelta.Cabecera) _
                            And Me.OpCLP.CocZonaColorRojoCambios = enumZonaColorRojo.Lineas

            'Primero veo si me toca imprimir la cabecera del CLP
            Dim PuedoImprimir As Boolean = True

            If dr.Table.Columns.Contains("Imprimir") Then
                PuedoImprimir = CBool(dr.Item("Imprimir"))
            End If

            ' Header placement: PorComanda before the order's Cabecera row, PorLinea before each
            ' line with Linea above 0, and PorNivel before each Tipo 7 level that has a line with
            ' Linea above 0. A level with no such line returns True at once and stays in the data.
            Select Case Me.OpCLP.zEfectuarCabecera
                Case enumEfectuarCabecera.PorComanda
                    If secc.Tipo = EnumTipoSeccionResuelta.Cabecera Then
                        Me.ImprimirCabeceraCLP_Cocina(DocumentosAImprimir)
                        Me.mCabeceraImprimida = True
                        RecienImprimidaCabeceraCLP = True
                    End If

                Case enumEfectuarCabecera.PorLinea
                    If secc.Tipo = EnumTipoSeccionResuelta.Lineas AndAlso CType(dr.Item("Linea"), Integer) > 0 Then
                        Me.ImprimirCabeceraCLP_Cocina(DocumentosAImprimir)
                        Me.mCabeceraImprimida = True
                        RecienImprimidaCabeceraCLP = True
                    End If

                Case enumEfectuarCabecera.PorNivel
                    If secc.Tipo = 7 Then
                        Dim soloSuplementos As Boolean = True
                        For Each drAux As DataRow In dr.GetChildRows("Nivel_Lineas")
                            If CType(drAux.Item("Linea"), Decimal) > 0 Then
                                soloSuplementos = False
                                Exit For
                            End If
                        Next
                        If soloSuplementos = False Then
                            Me.ImprimirCabeceraCLP_Cocina(DocumentosAImprimir)
                            RecienImprimidaCabeceraCLP = True
                            Me.mCabeceraImprimida = True
                        Else
                            Return True
                        End If
                    End If

            End Select

            'Ahora con la cabecera imprimida pasamos a imprimir el resto de secciones
            If PuedoImprimir AndAlso secc.Tipo <> EnumTipoSeccionResuelta.Cabecera AndAlso Me.mCabeceraImprimida Then

                If dr.Table.Columns.Contains("Destacar") Then
                    mNegrita = CBool(dr.Item("Destacar"))
                End If

                Me.GenerarSeccion(secc, dr, DocumentosAImprimir)
                If mNegrita Then mNegrita = False
            End If

        End If

        'Ahora imprimimos las secciones dependientes
        For Each r As DataRelation In mDs.Tables(dr.Table.TableName).ChildRelations

            ' These flags record tolerated child failures. Once one is set, the next child row
            ' becomes pending and the walk stops, so the following document starts with that row.
            Dim hayPendienteHijo As Boolean = False
            Dim hayPendienteNieto As Boolean = False

            For Each sec As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo
                If sec.TablaBase.ToLower.Trim = r.ChildTable.TableName.ToLower.Trim Then
                    drHijos = dr.GetChildRows(r)
                    For Each dr2 As DataRow In drHijos
                        'Controlamos si es necesario imprimir o no el nivel
                        If Me.OpCLP.zEfectuarCabecera = enumEfectuarCabecera.PorComanda AndAlso sec.Tipo = 7 Then
                            Dim soloSuplementos As Boolean = True
                            For Each drAux As DataRow In dr2.GetChildRows("Nivel_Lineas")
                                If CType(drAux.Item("Linea"), Decimal) > 0 Then
                                    soloSuplementos = False
                                    Exit For
                                End If
                            Next
                            If soloSuplementos Then Continue For
                        End If

                        If sec.Tipo = EnumTipoSeccionResuelta.Lineas OrElse
                            sec.Tipo = EnumTipoSeccionResuelta.Sublineas Then
                            ' Line and subline rows that are detached or have an Id below 1 are
                            ' skipped.
                            If dr2.RowState = DataRowState.Detached OrElse CDec(dr2.Item("Id")) < 1 Then Continue For
                        End If

                        If hayPendienteHijo Or hayPendienteNieto Then
                            mBuscandoPendiente = True
                            mDrPendiente = dr2
                            Return False
                        End If
                        ' Change relations get a bold translated title at x 10, measured with a
                        ' temporary control's graphics, and a NIVEL n line when the change's level
                        ' differs from its parent's. Both times the cursor advances by the title's
                        ' height.
                        If r.RelationName = "Lineas_Cambios" Or r.RelationName = "Menu_Cambios" Then
                            Dim NuevoElemTitol As New ElementoDisenyo With {.zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA,
                                                                                                  .zColorFondo = Color.Transparent,
                                                                                                  .zColorFuente = Color.Black,
                                                                                                  .zFuente = New System.Drawing.Font("ARIAL", 12, System.Drawing.FontStyle.Bold),
                                                                                                  .zTexto = Traducs.Traducs.Traduc(10518),
                                                                                                  .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.TEXTO}

                            Dim ctrlMedida As New Control()
                            Dim gMedida As Graphics = ctrlMedida.CreateGraphics
                            Dim TextSize As Size = gMedida.MeasureString(NuevoElemTitol.zTexto, NuevoElemTitol.zFuente).ToSize
                            gMedida.Dispose()
                            ctrlMedida.Dispose()
                            Dim rNewElem As New Rectangle(New Point(10, Me.mPosicionYPaginaActual), TextSize)
                            NuevoElemTitol.zBordes = rNewElem
                            DocumentosAImprimir.AnyadirElemento(NuevoElemTitol)
                            Me.mPosicionYPaginaActual += TextSize.Height
                            Dim drPadre As DataRow = dr2.GetParentRow("Lineas_Cambios")
                            Dim NivelLinea As Integer = CInt(dr2.Item("Nivel"))
                            If drPadre IsNot Nothing AndAlso NivelLinea <> CInt(drPadre.Item("Nivel")) Then

                                Dim NuevoElemNivel As New ElementoDisenyo With {.zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA,
                                                                                .zColorFondo = Color.Transparent,
                                                                                .zColorFuente = Color.Black,
                                                                                .zFuente = New System.Drawing.Font("ARIAL", 12, System.Drawing.FontStyle.Bold),
                                                                                .zTexto = String.Format("NIVEL {0}", NivelLinea),
                                                                                .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.TEXTO}
                                Dim ctrlMedidaNivel As New Control()
                                Dim gMedidaNivel As Graphics = ctrlMedidaNivel.CreateGraphics
                                Dim TextSizeNivel As Size = gMedidaNivel.MeasureString(NuevoElemNivel.zTexto, NuevoElemNivel.zFuente).ToSize
                                gMedidaNivel.Dispose()
                                ctrlMedidaNivel.Dispose()
                                Dim rNivel As New Rectangle(New Point(10, Me.mPosicionYPaginaActual), TextSizeNivel)
                                NuevoElemNivel.zBordes = rNivel
                                DocumentosAImprimir.AnyadirElemento(NuevoElemNivel)
                                Me.mPosicionYPaginaActual += TextSize.Height
                            End If
                        End If
                        If Me.GenerarLineaRecursivaCocina(sec, dr2, DocumentosAImprimir) = False Then
                            ' PorLinea with no header yet under a Lineas child marks a child as
                            ' pending; a failed level while nothing is pending marks a grandchild
                            ' as pending; any other failure stops the walk.
                            If Me.OpCLP.zEfectuarCabecera = enumEfectuarCabecera.PorLinea And Me.mCabeceraImprimida = False AndAlso sec.Tipo = EnumTipoSeccionResuelta.Lineas Then
                                hayPendienteHijo = True
                            ElseIf Me.mBuscandoPendiente = False And sec.Tipo = 7 Then
                                hayPendienteNieto = True
                            Else
                                Return False
                            End If
                        End If
                    Next

                    ' A level with a pending line stops the walk, while the order's header row
                    ' treats a pending level as finished.
                    If hayPendienteHijo AndAlso secc.Tipo = 7 Then Return False
                    If hayPendienteNieto AndAlso secc.Tipo = EnumTipoSeccionResuelta.Cabecera Then Return True

                End If
            Next

        Next

        ' In per-level and per-line modes, the ticket ends right after the row that emitted the
        ' header. The row is removed and a spacer line is added at the cursor plus
        ' CocEspacioFinalDeDocumentoPuntos; lines with Linea below 0 get no spacer. Returning
        ' False forces the next document.
        If RecienImprimidaCabeceraCLP Then
            Select Case Me.OpCLP.zEfectuarCabecera
                Case enumEfectuarCabecera.PorNivel
                    If secc.Tipo = 7 Then
                        Me.mCabeceraImprimida = False
                        dr.Table.Rows.Remove(dr)

                        Dim elemEspaciador As ElementoDisenyo

                        elemEspaciador = New ElementoDisenyo With {.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.LINEA,
                                                                         .zBordes = New Rectangle(0, mPosicionYPaginaActual + Me.OpCLP.CocEspacioFinalDeDocumentoPuntos, 1, 1),
                                                                         .zColorFondo = Color.Black}
                        DocumentosAImprimir.AnyadirElemento(elemEspaciador)
                        Return False
                    End If
                Case enumEfectuarCabecera.PorLinea
                    If secc.Tipo = EnumTipoSeccionResuelta.Lineas Then
                        Dim Soloanuladas As Boolean = (CInt(dr.Item("Linea")) < 0)
                        Me.mCabeceraImprimida = False
                        dr.Table.Rows.Remove(dr)
                        If Soloanuladas = False Then
                            Dim elemEspaciador As ElementoDisenyo

                            elemEspaciador = New ElementoDisenyo With {.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.LINEA,
                                                                             .zBordes = New Rectangle(0, mPosicionYPaginaActual + Me.OpCLP.CocEspacioFinalDeDocumentoPuntos, 1, 1),
                                                                             .zColorFondo = Color.Black}
                            DocumentosAImprimir.AnyadirElemento(elemEspaciador)
                        End If

                        Return False
                    End If

            End Select
        End If

        'Ahora imprimimos las matrices de entrega y los pies
        For Each sec As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo
            ' Only PorComanda adds the Tipo 8 and footer sections of the same table after the row.
            If sec.TablaBase.ToLower.Trim = dr.Table.TableName.ToLower.Trim AndAlso sec.codSeccion <> CodSectionActual AndAlso Me.OpCLP.zEfectuarCabecera = enumEfectuarCabecera.PorComanda Then
                If sec.Tipo = 8 OrElse sec.Tipo = EnumTipoSeccionResuelta.Pie Then
                    Me.GenerarSeccion(sec, dr, DocumentosAImprimir)
                End If
            End If
        Next

        ' Paper without height ends rows with Tipo below 4 with a 1×1 black line after the end
        ' spacing.
        If secc.Tipo < 4 And Me.PapelDisenyo.AlturaPapel = 0 Then

            Dim linea3 As New ElementoDisenyo
            linea3.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.LINEA
            linea3.zBordes = New Rectangle(0, Me.mPosicionYPaginaActual + Me.OpCLP.CocEspacioFinalDeDocumentoPuntos, 1, 1)
            linea3.zColorFondo = Color.Black
            DocumentosAImprimir.AnyadirElemento(linea3)
        End If
        dr.Table.Rows.Remove(dr)
        Return True
    End Function

    ''' <summary>
    ''' Renders the order header from the current kitchen master row, not from the row being walked.
    ''' It renders section 4 on a reprint, then section 2, 3 or 5 for cancellations, changes or
    ''' claims, then section 1. Red is on for the type section when its zone is Cabecera or
    ''' Cabecera_Y_Lineas; afterwards it stays on only when the zone is exactly Cabecera.
    ''' </summary>
    Protected Sub ImprimirCabeceraCLP_Cocina(ByVal DocumentosAImprimir As ClsDocumentosImprimibles)

        Dim dr As DataRow = Me.mLineasCLPAImprimir(mIndexLineaCLPAImprimir)
        Dim tipo As TiposEnvioCocina = CType(dr("Tipo_Envio"), TiposEnvioCocina)

        Dim SeccionTipo As zDsConfiguracionDisenyo.SeccionRow
        Dim ListaElem2 = New List(Of zIImpresionElementos)

        If Me.mEsRepeticion Then
            SeccionTipo = SeccionesDisenyo.FindBycodSeccion(4)
            Me.GenerarSeccion(SeccionTipo, dr, DocumentosAImprimir)
        End If

        SeccionTipo = Nothing

        Select Case tipo
            Case TiposEnvioCocina.Anulacion
                SeccionTipo = SeccionesDisenyo.FindBycodSeccion(2)
                Me.mColorRojo = (Me.OpCLP.CocZonaColorRojoAnulaciones = enumZonaColorRojo.Cabecera Or Me.OpCLP.CocZonaColorRojoAnulaciones = enumZonaColorRojo.Cabecera_Y_Lineas)

            Case TiposEnvioCocina.Cambio
                SeccionTipo = SeccionesDisenyo.FindBycodSeccion(3)
                Me.mColorRojo = (Me.OpCLP.CocZonaColorRojoCambios = enumZonaColorRojo.Cabecera Or Me.OpCLP.CocZonaColorRojoCambios = enumZonaColorRojo.Cabecera_Y_Lineas)

            Case TiposEnvioCocina.Reclamacion
                SeccionTipo = SeccionesDisenyo.FindBycodSeccion(5)
        End Select

        If SeccionTipo IsNot Nothing Then
            Me.GenerarSeccion(SeccionTipo, dr, DocumentosAImprimir)
        End If

        Dim SeccionPrincipal = SeccionesDisenyo.FindBycodSeccion(1)
        Me.GenerarSeccion(SeccionPrincipal, dr, DocumentosAImprimir)

        Select Case tipo
            Case TiposEnvioCocina.Anulacion
                Me.mColorRojo = (Me.OpCLP.CocZonaColorRojoAnulaciones = enumZonaColorRojo.Cabecera)
            Case TiposEnvioCocina.Cambio
                Me.mColorRojo = (Me.OpCLP.CocZonaColorRojoCambios = enumZonaColorRojo.Cabecera)

        End Select

    End Sub

    ''' <summary>
    ''' Matrix path: sorts the elements, builds the control-code stream, repeats it for the copies,
    ''' appends delivery-matrix blocks and sends the result. A non-zero return from the sender gives
    ''' translated error text with the printer name.
    ''' </summary>
    Private Function ImprimirMatricial(ByVal pDSDatos As DataSet, ByVal pTablaMaster As DataTable, ByVal PrnAsincrona As Boolean) As String
        Dim strResultado As String

        Dim strError As String = ""
        Dim sb As New Perifericos.StringBuilderImpresion

        'Ordenamos todos los elementos por posición
        For Each k As Integer In Me.mElementos.Keys
            If Me.mElementos(k).Count > 0 Then
                Me.mElementos(k).Sort(AddressOf Me.ComparadorDeElementosPorPosicion)
            Else
                Me.mElementos.Remove(k)
            End If
        Next

        strError = Me.GenerarCadenaDisenyo(sb, pDSDatos, pTablaMaster, False)

        If strError.Length > 0 Then
            strResultado = strError
            Return strResultado
        End If

        ' Copies multiply only the main document; the delivery matrices are appended afterwards.
        If Me.NumeroDeCopias > 1 Then sb.Copiar(Me.NumeroDeCopias)
        Me.GenerarCadenaSeccionTipoCero(sb, pDSDatos, pTablaMaster)
        Dim rFunc As Integer = Perifericos.HAL_SelectorPrnMatrix.Imprimir(Me.mParamImpresora.DrImpresora, sb, mDispositivoOrigen, PrnAsincrona)

        If rFunc <> 0 Then
            strError = String.Format(Traducs.Traducs.Traduc(10803), Me.mParamImpresora.NombreImpresora)
        End If

        mDs.Dispose()

        strResultado = strError

        Return strResultado
    End Function

    ''' <summary>
    ''' Resets the tracked styles to off; callers use it after sending a start sequence.
    ''' </summary>
    Protected Sub InicializarFlagsMatricial()
        mNegrita = False
        mNegritaForzada = False
        mColorRojo = False
        mColorRojoForzado = False

    End Sub

    ''' <summary>
    ''' Matrix counterpart of the driver walk: print the row's section, recurse into child tables
    ''' that have a section, add footer section 21 when it is not the current section, then remove
    ''' the row. It returns False on slip-page overflow, after storing the row as pending.
    ''' </summary>
    Protected Function ImprimirLineaSerieRecursiva(ByVal CadenaImpresion As Perifericos.StringBuilderImpresion, ByVal dr As DataRow, ByVal seccion As zDsConfiguracionDisenyo.SeccionRow) As Boolean

        If mBuscandoPendiente AndAlso Object.ReferenceEquals(dr, Me.mDrPendiente) Then
            mBuscandoPendiente = False
            mDrPendiente = Nothing
        End If

        If Me.ImprimeSeccion(CadenaImpresion, seccion, dr) = False Then
            Me.mDrPendiente = dr
            Me.mBuscandoPendiente = True
            Return False
        End If

        ' Every section bound to the child table walks its rows, not only the first such section.
        For Each r As DataRelation In mDs.Tables(dr.Table.TableName).ChildRelations
            For Each sec As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo
                If sec.TablaBase.ToLower.Trim = r.ChildTable.TableName.ToLower.Trim Then
                    Dim drHijos() As DataRow
                    drHijos = dr.GetChildRows(r)

                    For Each dr2 As DataRow In drHijos
                        If Me.ImprimirLineaSerieRecursiva(CadenaImpresion, dr2, sec) = False Then

                            Return False
                        End If
                    Next

                End If
            Next
        Next

        For Each sec As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo
            If sec.TablaBase.ToLower.Trim = dr.Table.TableName.ToLower.Trim AndAlso sec.codSeccion <> seccion.codSeccion AndAlso
                sec.Tipo = EnumTipoSeccionResuelta.Pie AndAlso
                sec.codSeccion = 21 Then
                ' On continuous paper the footer cannot overflow; on a slip it can defer the row.
                If Me.OpSerie.SlipPrinter = False Then
                    Me.ImprimeSeccion(CadenaImpresion, sec, dr)
                Else
                    If Me.ImprimeSeccion(CadenaImpresion, sec, dr) = False Then
                        Me.mDrPendiente = dr
                        Me.mBuscandoPendiente = True
                        Return False
                    End If
                End If

            End If
        Next

        dr.Table.Rows.Remove(dr)
        Return True
    End Function

    ''' <summary>
    ''' Writes one section as text lines. Each element sits on the line given by its design Y, so
    ''' AlturaMM counts lines here and every element's Y must be below it. It returns False only
    ''' when a slip page overflows LineasPorPagina, after removing the text it appended.
    ''' </summary>
    Private Function ImprimeSeccion(ByVal CadenaImpresion As Perifericos.StringBuilderImpresion, ByVal Seccion As zDsConfiguracionDisenyo.SeccionRow, ByVal dr As DataRow) As Boolean

        ' Header sections are skipped when continuing a slip, and every other section is skipped
        ' while the walk looks for the pending row.
        If mImprimirCabecera = False AndAlso Seccion.Tipo = EnumTipoSeccionResuelta.Cabecera Then Return True
        If mBuscandoPendiente AndAlso Seccion.Tipo <> EnumTipoSeccionResuelta.Cabecera Then Return True

        ' A section without elements writes nothing and does not move the cursor, whatever its
        ' height.
        If mElementos.ContainsKey(Seccion.codSeccion) = False OrElse mElementos(Seccion.codSeccion).Count = 0 Then Return True

        Dim cadenas(Seccion.AlturaMM - 1) As List(Of zIImpresionElementos)

        'Creamos una colección de colecciones de elementos y fijamos su capacidad en base al alto
        'y ordenamos los elementos según sus coordenadas
        For c As Integer = 0 To cadenas.Length - 1
            cadenas(c) = New List(Of zIImpresionElementos)
        Next c

        For Each elem As zIImpresionElementos In mElementos(Seccion.codSeccion)
            cadenas(elem.zBordes.Location.Y).Add(elem)
        Next elem

        Dim Offset As Integer = CadenaImpresion.Length

        For c As Integer = 0 To cadenas.Length - 1
            Dim strAux As String
            Dim listElem As List(Of zIImpresionElementos) = cadenas(c)

            ' A line with no elements still prints as a blank line.
            If listElem.Count < 1 Then
                CadenaImpresion.AppendLine()
                mPosicionYPaginaActual += 1
                Continue For
            End If

            strAux = Me.ImprimirFilaMatricial(listElem, dr)
            ' A line whose fields all came out blank is dropped when NoImprimirLineasEnBlanco is
            ' set, and the cursor does not move.
            If String.IsNullOrEmpty(strAux.Trim) Then
                If Me.OpSerie.NoImprimirLineasEnBlanco = False Then
                    CadenaImpresion.AppendLine()
                    mPosicionYPaginaActual += 1
                End If
                Continue For
            End If
            CadenaImpresion.AppendCaracterControl(strAux)
            CadenaImpresion.AppendLine()
            mPosicionYPaginaActual += 1

        Next c

        ' Example: with LineasPorPagina 60, a four-line section starting at cursor 58 ends at 62,
        ' so its text is removed and the row waits for the next page. The cursor is not rolled
        ' back here; GenerarCadenaDisenyo resets it.
        If Me.OpSerie.SlipPrinter AndAlso mPosicionYPaginaActual > Me.OpSerie.LineasPorPagina Then
            CadenaImpresion.Borrar(Offset, CadenaImpresion.Length - Offset)
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Builds one text line from the elements that share a design Y, starting with EspaciosMargen
    ''' spaces. The first element's font sets the modes for the line: Strikeout sends
    ''' ActivarExpandida and Italic sends ActivarLetraAlta, and both are closed at the end. Only
    ''' TEXTO elements print, with X taken as a character column. When nothing visible was written,
    ''' the result is empty and its codes are dropped too.
    ''' </summary>
    Private Function ImprimirFilaMatricial(ByVal elementos As List(Of zIImpresionElementos), ByVal dr As DataRow) As String
        Dim CI As New Perifericos.StringBuilderImpresion
        Dim StringActual As String
        Dim IndexInicio As Integer = 0
        Dim FilaVacia As Boolean = True
        CI.AppendTexto(New String(" "c, Me.OpSerie.EspaciosMargen))

        If (elementos.Count < 1) Then Return ""
        Dim L As zIImpresionElementos
        L = elementos(0)

        ' Es importante destacar que el códigos de control es conmutativo y que solo lo detenemos 
        ' cuando es necesario. Por consiguiente cuando incluimos un codigo de activación no realizamos
        ' comprobaciones sobre el estado actual, solo cuando se desactiva y se envia el codigo de desactivación
        ' comprobamos que esta activo antes de desactivarlo.

        If L.zFuente.Strikeout Then CI.AppendCaracterControl(mCaracteresDeControl.ActivarExpandida)
        If L.zFuente.Italic Then CI.AppendCaracterControl(mCaracteresDeControl.ActivarLetraAlta)
        ' Red and bold carry across lines. A code is sent only when the first element's colour or
        ' weight changes the current state, unless the mode is forced, in which case the
        ' activation code is sent on every line.
        If Me.mColorRojoForzado = False Then
            If Me.mColorRojo Then
                If L.zColorFuente <> Color.Red Then
                    CI.AppendCaracterControl(mCaracteresDeControl.CancelarColorRojo)
                    Me.mColorRojo = False
                End If
            ElseIf L.zColorFuente = Color.Red Then
                CI.AppendCaracterControl(mCaracteresDeControl.ActivarColorRojo)
                Me.mColorRojo = True
            End If
        Else
            CI.AppendCaracterControl(mCaracteresDeControl.ActivarColorRojo)
            Me.mColorRojo = True
        End If

        If Me.mNegritaForzada = False Then
            If Me.mNegrita Then
                If L.zFuente.Bold = False Then
                    CI.AppendCaracterControl(mCaracteresDeControl.CancelarNegrita)
                    Me.mNegrita = False
                End If
            ElseIf L.zFuente.Bold Then
                CI.AppendCaracterControl(mCaracteresDeControl.ActivarNegrita)
                Me.mNegrita = True
            End If
        Else
            CI.AppendCaracterControl(mCaracteresDeControl.ActivarNegrita)
            Me.mNegrita = True
        End If
        Dim strNombreTablaDr As String = dr.Table.TableName.Trim.ToUpper
        Dim DicDatos As Dictionary(Of String, DataRow) = Me.GenerarDicDatosEnlazables(dr)

        For Each E As zIImpresionElementos In elementos
            Dim elem As zIImpresionElementos = E

            With elem
                Select Case .zTipoDeControl
                    Case zModImpresionDeclaracions.TipoElemento.TEXTO

                        ' Pads from where the previous element ended up to this element's X; a
                        ' negative gap throws, so elements on a line must not overlap.
                        CI.AppendTexto(New String(" "c, elem.zBordes.Location.X - IndexInicio))

                        ' Unbound text prints as designed, and the next element pads from X plus
                        ' the text length.
                        If String.IsNullOrEmpty(elem.zKeyCampoAsociado) Then
                            CI.AppendTexto(.zTexto)
                            IndexInicio = .zBordes.Location.X + .zTexto.Length
                            FilaVacia = False
                            Continue For
                        End If

                        Dim strCampo As String = ""
                        Dim strTabla As String
                        Dim intCrtFormato As Integer
                        Dim DecimalAImprimir As Decimal
                        Try
                            strTabla = elem.zKeyTablaAsociada.Trim.ToUpper
                            If String.IsNullOrEmpty(strTabla) = False AndAlso strNombreTablaDr <> strTabla AndAlso DicDatos.ContainsKey(strTabla) = False Then
                                DicDatos.Add(strTabla, Me.mDs.Tables(strTabla).Rows(0))

                            End If
                            ' A table that is not in mDs raises NullReferenceException; it is
                            ' caught, and the field prints empty.
                            strCampo = Me.FormateaCampo(DicDatos(strTabla), elem)
                        Catch ex As System.NullReferenceException
                        End Try

                        intCrtFormato = zModImpresionDeclaracions.Formateador.CaracteresFormato(elem.zFormatoTextoAsociado)
                        ' A width of -1 means the element prints nothing.
                        If intCrtFormato = -1 Then intCrtFormato = 0

                        If Me.OpSerie.SubstituirCerosXBlancos AndAlso Decimal.TryParse(strCampo, DecimalAImprimir) AndAlso DecimalAImprimir = 0 Then strCampo = ""

                        ' Shorter fields are padded inside the width: width 10 with ABC gives 7
                        ' spaces when right-aligned, 3 when centred and none when left-aligned.
                        If intCrtFormato > strCampo.Length Then

                            Dim PosAlinear As Integer = 0

                            Select Case elem.zAlineacionTexto
                                Case zModImpresionDeclaracions.enumAlineacionTexto.DERECHA
                                    PosAlinear = intCrtFormato - strCampo.Length
                                Case zModImpresionDeclaracions.enumAlineacionTexto.CENTRADO
                                    PosAlinear = CInt(Math.Floor((intCrtFormato - strCampo.Length) / 2))
                                    If PosAlinear < 0 Then PosAlinear = 0
                            End Select

                            CI.AppendTexto(New String(" "c, PosAlinear))

                            If Not String.IsNullOrEmpty(strCampo) Then FilaVacia = False
                            CI.AppendTexto(strCampo)
                            IndexInicio = .zBordes.Location.X + PosAlinear + strCampo.Length
                        Else
                            Dim strImprimire As String

                            ' Longer fields are cut to the width, but Numero_Documento keeps its
                            ' last characters instead: width 6 with A-000123 prints 000123.
                            strImprimire = strCampo.Substring(0, intCrtFormato)
                            If strCampo.Length > intCrtFormato AndAlso elem.zKeyCampoAsociado = "Numero_Documento" Then 'Si es el Nº de Doc y ha quedado algo del prefijo
                                strImprimire = strCampo.Substring((strCampo.Length - intCrtFormato))
                            End If

                            If Not String.IsNullOrEmpty(strImprimire) Then FilaVacia = False

                            CI.AppendTexto(strImprimire)

                            ' The next element pads from X plus the full width.
                            IndexInicio = .zBordes.Location.X + intCrtFormato
                        End If

                End Select
            End With

        Next
        If L.zFuente.Strikeout Then CI.AppendCaracterControl(mCaracteresDeControl.CancelarExpandida)
        If L.zFuente.Italic Then
            CI.AppendCaracterControl(mCaracteresDeControl.CancelarLetraAlta)
        End If

        If FilaVacia Then
            StringActual = ""
        Else
            StringActual = CI.StringBuilder.ToString
        End If

        Return StringActual
    End Function

    ''' <summary>
    ''' Orders by Y × 1000 + X: (X 5, Y 2) gives 2005 and (X 40, Y 1) gives 1040, so the second
    ''' sorts first. Lines stay apart as long as X stays below 1000. Nothing sorts before any
    ''' element.
    ''' </summary>
    Private Function ComparadorDeElementosPorPosicion(ByVal Elem1 As zIImpresionElementos, ByVal Elem2 As zIImpresionElementos) As Integer
        If Elem1 Is Nothing Then
            If Elem2 Is Nothing Then Return 0
            Return -1
        Else
            If Elem2 Is Nothing Then Return 1
            Dim V1 As Integer = Elem1.zBordes.Location.Y * 1000 + Elem1.zBordes.Location.X
            Dim V2 As Integer = Elem2.zBordes.Location.Y * 1000 + Elem2.zBordes.Location.X
            If V1 > V2 Then Return 1
            If V1 < V2 Then Return -1
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Orders by Y only; elements with the same Y compare equal.
    ''' </summary>
    Private Function ComparadorDeElementosPorPosicionVertical(ByVal Elem1 As zIImpresionElementos, ByVal Elem2 As zIImpresionElementos) As Integer
        If Elem1 Is Nothing Then

            If Elem2 Is Nothing Then Return 0
            Return -1
        Else

            If Elem2 Is Nothing Then Return 1
            If Elem1.zBordes.Location.Y = Elem2.zBordes.Location.Y Then Return 0

            If Elem1.zBordes.Location.Y > Elem2.zBordes.Location.Y Then Return 1
            Return -1
        End If
    End Function

    ''' <summary>
    ''' Builds the full matrix stream for one document into CadenaImpresion and returns empty text,
    ''' or a send error. The builder is passed ByRef because on a slip each full page is sent and
    ''' replaced by a new builder, and the caller must receive the last one.
    ''' IgnorarCaracteresControl renders without control codes and without slip handling, and both
    ''' are restored at the end.
    ''' </summary>
    Protected Function GenerarCadenaDisenyo(ByRef CadenaImpresion As Perifericos.StringBuilderImpresion, ByVal pDSDatos As DataSet, ByVal pTablaMaster As DataTable, ByVal IgnorarCaracteresControl As Boolean) As String

        mDs = pDSDatos.Copy
        Me.mTablaMaster = mDs.Tables(pTablaMaster.TableName)

        Dim sec As zDsConfiguracionDisenyo.SeccionRow = Nothing
        For Each secc As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo
            If secc.TablaBase.Trim.ToLower = Me.mTablaMaster.TableName.Trim.ToLower Then
                sec = secc
                Exit For
            End If
        Next

        Dim CaracteresDeControlBackup As New Perifericos.STRCaracteresControl

        Dim SlipPrinterAux As Boolean = Me.OpSerie.SlipPrinter
        If IgnorarCaracteresControl Then
            ' Backs up the control codes, then empties them for this render.
            CaracteresDeControlBackup = New Perifericos.STRCaracteresControl(Me.mCaracteresDeControl)
            Me.mCaracteresDeControl.BorrarCaracteresDeControl()

            Me.OpSerie.SlipPrinter = False
        End If

        ' The start sequence is the optional reset, two start sequences and the initial typeface,
        ' plus paper and slip activation when printing on a slip.
        If Me.mInicializarImpresora Then CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.InicializarImpresora)
        CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.SecuenciaInicio1)
        CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.SecuenciaInicio2)

        CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.TipoLetraInicial)
        Me.InicializarFlagsMatricial()
        If Me.OpSerie.SlipPrinter Then
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.ActivarPapel)
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.ActivarSlipPrinter)

        End If

        ' A slip with a non-zero cursor continues after earlier content: the line-feed sequence
        ' positions the head and headers are not repeated. Otherwise SaltosInicio blank lines and
        ' the optional logo start the page, and the cursor counts those lines.
        If Me.OpSerie.SlipPrinter AndAlso Me.mPosicionYPaginaActual > 0 Then
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.SaltoLineas)
            Me.mImprimirCabecera = False
        Else
            Me.mImprimirCabecera = True
            For c = 0 To Me.OpSerie.SaltosInicio - 1
                CadenaImpresion.AppendLine()
            Next c
            Me.mPosicionYPaginaActual = Me.OpSerie.SaltosInicio

            If Me.OpSerie.ImprimirLogo Then
                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.ImpresionLogo)
                For c = 0 To Me.OpSerie.SaltosLogo - 1
                    CadenaImpresion.AppendLine()
                Next c
            End If

        End If

        Me.mBuscandoPendiente = False

        ' The loop body runs only on slip-page overflow, since that is the only case in which
        ' ImprimeSeccion returns False. Each pass closes red and bold, ejects the slip, sends this
        ' page synchronously and shows a translated message. It then opens a new builder with the
        ' start sequence and walks again in pending mode, so headers repeat and printing resumes
        ' at the deferred row.
        While Me.ImprimirLineaSerieRecursiva(CadenaImpresion, Me.mTablaMaster.Rows(0), sec) = False

            If Me.mColorRojo Then
                mColorRojo = False
                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarColorRojo)
            End If

            If Me.mNegrita Then
                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarNegrita)
                mNegrita = False
            End If

            If Me.OpSerie.SlipPrinter Then
                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.ExpulsionPapelSlip)
                CadenaImpresion.AppendCaracterControl(Chr(12)) 'formfeed pone el cabezal de impresion en la linea 1 independientemente de donde este
                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.LiberacionPapel & vbCr)
                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarSlipPrinter)
            End If
            ' The page counter feeds #PAG fields on the next page.
            Me.mNumeroDePagina += 1
            Dim rFunc As Integer = Perifericos.HAL_SelectorPrnMatrix.Imprimir(Me.mParamImpresora.DrImpresora, CadenaImpresion, mDispositivoOrigen, False)
            If rFunc <> 0 Then
                Return String.Format(Traducs.Traducs.Traduc(10803), Me.mParamImpresora.NombreImpresora)
            End If
            zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(10804), MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, False)

            CadenaImpresion = New Perifericos.StringBuilderImpresion
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.InicializarImpresora)
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.SecuenciaInicio1)
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.SecuenciaInicio2)

            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.TipoLetraInicial)
            Me.InicializarFlagsMatricial()
            If Me.OpSerie.SlipPrinter Then
                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.ActivarPapel)
                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.ActivarSlipPrinter)
            End If
            Me.mImprimirCabecera = True
            For c = 0 To Me.OpSerie.SaltosInicio - 1
                CadenaImpresion.AppendLine()
            Next c

            Me.mBuscandoPendiente = True
            Me.mPosicionYPaginaActual = Me.OpSerie.SaltosInicio
        End While

        If Me.mColorRojo Then
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarColorRojo)
        End If

        If Me.mNegrita Then
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarNegrita)
        End If
        ' Continuous paper ends with the printer's final lines, SaltosFinal blank lines and a
        ' paper cut; a slip is ejected and released.
        If Me.OpSerie.SlipPrinter = False Then

            For c = 0 To Me.mCaracteresDeControl.LineasSaltoFinal - 1
                CadenaImpresion.AppendLine()
            Next c
            For c = 0 To Me.OpSerie.SaltosFinal - 1
                CadenaImpresion.AppendLine()
            Next c
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CortePapel)
        Else
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.ExpulsionPapelSlip)
            CadenaImpresion.AppendCaracterControl(Chr(12)) 'formfeed pone el cabezal de impresion en la linea 1 independientemente de donde este
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.LiberacionPapel & vbCr)
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarSlipPrinter)
        End If

        If IgnorarCaracteresControl Then
            mCaracteresDeControl = CaracteresDeControlBackup
            Me.OpSerie.SlipPrinter = SlipPrinterAux
        End If
        Me.mDs.Dispose()
        Return ""
    End Function

    ''' <summary>
    ''' Appends each Tipo 0 section that has a height as a separate ticket with a cut, rendered from
    ''' master row 0 of a fresh data copy. With CopiasMatrizEntrega 0 nothing is added; above 1, the
    ''' appended block is repeated, so 3 gives the block plus two more copies. Every such section
    ''' must have an entry in mElementos.
    ''' </summary>
    Protected Sub GenerarCadenaSeccionTipoCero(ByVal CadenaImpresion As Perifericos.StringBuilderImpresion, ByVal pDSDatos As DataSet, ByVal pTablaMaster As DataTable)
        If Me.OpSerie.CopiasMatrizEntrega = 0 Then
            Return
        End If
        Dim posDuplicacionCadena As Integer = -1
        If Me.OpSerie.CopiasMatrizEntrega > 1 Then

            posDuplicacionCadena = CadenaImpresion.Length
        End If
        For Each sec As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo

            If sec.Tipo = 0 AndAlso sec.AlturaMM <> 0 Then
                mDs = pDSDatos.Copy
                Me.mTablaMaster = mDs.Tables(pTablaMaster.TableName)
                mElementos(sec.codSeccion).Sort(AddressOf Me.ComparadorDeElementosPorPosicion)
                mPosicionYPaginaActual = 0

                If Me.mInicializarImpresora Then CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.InicializarImpresora)
                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.SecuenciaInicio1)
                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.SecuenciaInicio2)

                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.TipoLetraInicial)
                Me.InicializarFlagsMatricial()
                If Me.OpSerie.SlipPrinter Then
                    CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.ActivarPapel)
                    CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.ActivarSlipPrinter)
                End If
                Me.mImprimirCabecera = True
                For c = 0 To Me.OpSerie.SaltosInicio - 1
                    CadenaImpresion.AppendLine()
                Next c
                Me.mPosicionYPaginaActual = Me.OpSerie.SaltosInicio

                Me.mBuscandoPendiente = False

                Me.ImprimeSeccion(CadenaImpresion, sec, Me.mTablaMaster.Rows(0))

                If Me.mColorRojo Then
                    CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarColorRojo)
                End If

                If Me.mNegrita Then
                    CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarNegrita)
                End If

                For c = 0 To Me.mCaracteresDeControl.LineasSaltoFinal - 1
                    CadenaImpresion.AppendLine()
                Next c
                For c = 0 To Me.OpSerie.SaltosFinal - 1
                    CadenaImpresion.AppendLine()
                Next c
                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CortePapel)
            End If
        Next

        If posDuplicacionCadena > -1 Then
            ' Copies the text appended since posDuplicacionCadena and appends it again
            ' CopiasMatrizEntrega - 1 times.
            Dim elCarActual(CadenaImpresion.Length - posDuplicacionCadena - 1) As Char
            CadenaImpresion.StringBuilder.CopyTo(posDuplicacionCadena, elCarActual, 0, elCarActual.Length)
            For C As Integer = 1 To Me.OpSerie.CopiasMatrizEntrega - 1
                CadenaImpresion.StringBuilder.Append(elCarActual)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Appends this design's text to a caller's stream without control codes or slip handling.
    ''' Because slip handling is off, the builder is never replaced, so the text ends up in the
    ''' caller's object.
    ''' </summary>
    Public Sub AnyadirCadenaDisenyoMatricial(ByVal CadenaImpresion As Perifericos.StringBuilderImpresion, ByVal pDSDatos As DataSet, ByVal pTablaMaster As DataTable)
        For Each i As Integer In Me.mElementos.Keys
            Me.mElementos(i).Sort(AddressOf Me.ComparadorDeElementosPorPosicion)
        Next
        Me.GenerarCadenaDisenyo(CadenaImpresion, pDSDatos, pTablaMaster, True)

    End Sub

    ''' <summary>
    ''' Matrix kitchen path: for each order of the printer, in Tipo_Envio order, it builds the
    ''' order's header text and walks its rows into one stream, then repeats the stream for the
    ''' copies and sends it.
    ''' </summary>
    Private Function ImprimirMatricialCocina(ByVal PrnAsincrona As Boolean, ByVal pDSDatos As DataSet, ByVal pTablaMaster As DataTable, ByVal NumImpresoraAux As Integer) As String
        Dim strError As String = ""
        Me.InicializaImpresionCocina(pDSDatos, pTablaMaster, Me.OpSerie.CocOrdenPrimeroComentarios)

        Dim secc As zDsConfiguracionDisenyo.SeccionRow = Nothing
        For Each sec As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo
            If sec.TablaBase.Trim.ToLower = Me.mTablaMaster.TableName.Trim.ToLower Then
                secc = sec
                Exit For
            End If
        Next
        Dim sb As New Perifericos.StringBuilderImpresion

        'Creamos las cadenas Pedido a Pedido
        Dim drConjunto() As DataRow

        drConjunto = Me.mTablaMaster.Select("Impresora = " & NumImpresoraAux, "Tipo_Envio")

        For c = 0 To drConjunto.Length - 1

            Me.mCabeceraImprimida = False
            Me.GenerarCabeceraCocina(drConjunto(c), secc)

            Me.ImprimirLineaCocinaRecursiva(sb, drConjunto(c), secc)
        Next c

        If Me.NumeroDeCopias > 1 Then sb.Copiar(Me.NumeroDeCopias)

        Dim rFunc As Integer = Perifericos.HAL_SelectorPrnMatrix.Imprimir(Me.mParamImpresora.DrImpresora, sb, mDispositivoOrigen, PrnAsincrona)
        If rFunc <> 0 Then
            strError = String.Format(Traducs.Traducs.Traduc(10782), Me.mParamImpresora.NombreImpresora)
        End If
        Return strError
    End Function

    ''' <summary>
    ''' Prepares the header text for one order in mCabeceraCocina. It holds the reset code (always,
    ''' ignoring IgnorarCaracterInicializacion), the start sequences, typeface and paper codes,
    ''' SaltosInicio blank lines and the logo. After those come section 4 on a reprint, the section
    ''' for the send type, and the order's own section. ImprimirLineaCocinaRecursiva pastes this
    ''' text later.
    ''' </summary>
    Protected Sub GenerarCabeceraCocina(ByVal LinCabecera As DataRow, ByVal seccion As zDsConfiguracionDisenyo.SeccionRow)
        Me.mCabeceraCocina = New Perifericos.StringBuilderImpresion
        Me.mCabeceraCocina.AppendCaracterControl(Me.mCaracteresDeControl.InicializarImpresora)
        Me.mCabeceraCocina.AppendCaracterControl(Me.mCaracteresDeControl.SecuenciaInicio1)
        Me.mCabeceraCocina.AppendCaracterControl(Me.mCaracteresDeControl.SecuenciaInicio2)

        Me.mCabeceraCocina.AppendCaracterControl(Me.mCaracteresDeControl.TipoLetraInicial)
        Me.mCabeceraCocina.AppendCaracterControl(Me.mCaracteresDeControl.ActivarPapel)
        Me.InicializarFlagsMatricial()

        For c = 0 To Me.OpSerie.SaltosInicio - 1
            Me.mCabeceraCocina.AppendLine()
        Next c
        Me.mPosicionYPaginaActual = Me.OpSerie.SaltosInicio

        If Me.OpSerie.ImprimirLogo Then
            Me.mCabeceraCocina.AppendCaracterControl(Me.mCaracteresDeControl.ImpresionLogo)
            For c = 0 To Me.OpSerie.SaltosLogo - 1
                Me.mCabeceraCocina.AppendLine()
            Next c
        End If

        If Me.mEsRepeticion Then
            Dim SeccionPrincipal As zDsConfiguracionDisenyo.SeccionRow = Me.SeccionesDisenyo.FindBycodSeccion(4)
            Me.ImprimeSeccion(Me.mCabeceraCocina, SeccionPrincipal, LinCabecera)
        End If

        Dim tipoEnvio As TiposEnvioCocina = CType(LinCabecera("Tipo_Envio"), TiposEnvioCocina)
        Select Case tipoEnvio
            Case TiposEnvioCocina.Anulacion
                Dim SeccionTipo As zDsConfiguracionDisenyo.SeccionRow = Nothing
                SeccionTipo = Me.SeccionesDisenyo.FindBycodSeccion(2)
                ' Red is forced for the header when its zone includes the header. It is cancelled
                ' after the header only for Cabecera, so with Cabecera_Y_Lineas it stays forced
                ' into the lines.
                If Me.OpSerie.CocZonaColorRojoAnulaciones = enumZonaColorRojo.Cabecera Or _
                Me.OpSerie.CocZonaColorRojoAnulaciones = enumZonaColorRojo.Cabecera_Y_Lineas Then
                    Me.mColorRojoForzado = True
                End If
                Me.ImprimeSeccion(Me.mCabeceraCocina, SeccionTipo, LinCabecera)
                Me.ImprimeSeccion(Me.mCabeceraCocina, seccion, LinCabecera)
                If Me.OpSerie.CocZonaColorRojoAnulaciones = enumZonaColorRojo.Cabecera Then
                    Me.mCabeceraCocina.AppendCaracterControl(Me.mCaracteresDeControl.CancelarColorRojo)
                    Me.mColorRojoForzado = False
                End If
            Case TiposEnvioCocina.Cambio
                Dim SeccionTipo As zDsConfiguracionDisenyo.SeccionRow = Nothing
                SeccionTipo = Me.SeccionesDisenyo.FindBycodSeccion(3)
                If Me.OpSerie.CocZonaColorRojoCambios = enumZonaColorRojo.Cabecera Or _
                       Me.OpSerie.CocZonaColorRojoCambios = enumZonaColorRojo.Cabecera_Y_Lineas Then
                    Me.mColorRojoForzado = True
                End If

                Me.ImprimeSeccion(Me.mCabeceraCocina, SeccionTipo, LinCabecera)
                Me.ImprimeSeccion(Me.mCabeceraCocina, seccion, LinCabecera)
                If Me.OpSerie.CocZonaColorRojoCambios = enumZonaColorRojo.Cabecera Then
                    Me.mCabeceraCocina.AppendCaracterControl(Me.mCaracteresDeControl.CancelarColorRojo)
                    Me.mColorRojoForzado = False
                End If
            Case TiposEnvioCocina.Reclamacion
                Dim SeccionTipo As zDsConfiguracionDisenyo.SeccionRow = Nothing
                SeccionTipo = Me.SeccionesDisenyo.FindBycodSeccion(5)
                Me.ImprimeSeccion(Me.mCabeceraCocina, SeccionTipo, LinCabecera)
                Me.ImprimeSeccion(Me.mCabeceraCocina, seccion, LinCabecera)
            Case Else
                Me.ImprimeSeccion(Me.mCabeceraCocina, seccion, LinCabecera)
        End Select

    End Sub

    ''' <summary>
    ''' Matrix kitchen walk for one row: paste the prepared header when the mode triggers, print
    ''' non-header sections once a header is out, recurse into child tables and add Tipo 8 sections.
    ''' For the row that ends a ticket, it closes styles, feeds lines and cuts the paper. The row is
    ''' removed at the end.
    ''' </summary>
    Protected Sub ImprimirLineaCocinaRecursiva(ByVal CadenaImpresion As Perifericos.StringBuilderImpresion,
                                               ByVal dr As DataRow,
                                               ByVal Seccion As zDsConfiguracionDisenyo.SeccionRow)

        ' Header triggers are the order row for PorComanda, each line for PorLinea and each level
        ' (Tipo 7) for PorNivel. Once pasted, the header is not repeated until the ticket is cut.
        If Not Me.mCabeceraImprimida Then
            Select Case Me.OpSerie.zEfectuarCabecera
                Case enumEfectuarCabecera.PorComanda
                    If Seccion.Tipo = EnumTipoSeccionResuelta.Cabecera Then
                        CadenaImpresion.AppendCaracterControl(Me.mCabeceraCocina.StringBuilder.ToString)
                        Me.mCabeceraImprimida = True
                    End If

                Case enumEfectuarCabecera.PorLinea
                    If Seccion.Tipo = EnumTipoSeccionResuelta.Lineas Then
                        CadenaImpresion.AppendCaracterControl(Me.mCabeceraCocina.StringBuilder.ToString)
                        Me.mCabeceraImprimida = True
                    End If

                Case enumEfectuarCabecera.PorNivel
                    If Seccion.Tipo = 7 Then
                        CadenaImpresion.AppendCaracterControl(Me.mCabeceraCocina.StringBuilder.ToString)
                        Me.mCabeceraImprimida = True
                    End If
            End Select

        End If

        If Me.mCabeceraImprimida AndAlso Seccion.Tipo <> EnumTipoSeccionResuelta.Cabecera Then
            ' When the change zone is Lineas, forced red turns into a single activation code.
            If Me.mColorRojoForzado AndAlso Me.OpSerie.CocZonaColorRojoCambios = enumZonaColorRojo.Lineas Then
                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.ActivarColorRojo)
                Me.mColorRojoForzado = False
            End If
            Dim PuedoImprimir As Boolean = True
            Dim MarcadoParaDestacar = False
            If dr.Table.Columns.Contains("Destacar") Then
                MarcadoParaDestacar = CBool(dr.Item("Destacar"))
            End If
            If dr.Table.Columns.Contains("Imprimir") Then
                PuedoImprimir = CBool(dr.Item("Imprimir"))
            End If
            ' Destacar forces bold for this section and cancels it straight after.
            If PuedoImprimir Then
                If MarcadoParaDestacar Then
                    Me.mNegritaForzada = True
                End If
                Me.ImprimeSeccion(CadenaImpresion, Seccion, dr)
                If MarcadoParaDestacar Then
                    Me.mNegritaForzada = False
                    Me.mNegrita = False
                    CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarNegrita)
                End If
            End If
        End If

        For Each r As DataRelation In mDs.Tables(dr.Table.TableName).ChildRelations

            For Each sec As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo
                If sec.TablaBase.ToLower.Trim = r.ChildTable.TableName.ToLower.Trim Then
                    Dim drHijos() As DataRow
                    drHijos = dr.GetChildRows(r)

                    For Each dr2 As DataRow In drHijos
                        If dr2.RowState = DataRowState.Detached Then Continue For
                        ' Children of a level row that have an Id below 1 are skipped.
                        If (Seccion.Tipo = 7) AndAlso CDec(dr2("Id")) < 1 Then Continue For
                        If Me.OpSerie.zEfectuarCabecera = enumEfectuarCabecera.PorComanda AndAlso sec.Tipo = 7 Then
                            Dim soloSuplementos As Boolean = True
                            For Each drAux As DataRow In dr2.GetChildRows("Nivel_Lineas")
                                If CType(drAux.Item("Id"), Decimal) > 0 Then
                                    soloSuplementos = False
                                    Exit For
                                End If
                            Next
                            ' Under PorComanda, a level whose lines all have an Id of 0 or below
                            ' is skipped.
                            If soloSuplementos Then Continue For
                        End If

                        ' Change relations print a translated title in tall letters after closing
                        ' red and bold when they are not forced. Lineas_Cambios also prints NIVEL
                        ' n when the change's level differs from its parent's.
                        If r.RelationName = "Lineas_Cambios" Then
                            If Me.mColorRojoForzado = False AndAlso Me.mColorRojo Then
                                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarColorRojo)
                                Me.mColorRojo = False
                            End If

                            If Me.mNegritaForzada = False AndAlso Me.mNegrita Then
                                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarNegrita)
                                Me.mNegrita = False

                            End If
                            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.ActivarLetraAlta)
                            CadenaImpresion.AppendTexto((Traducs.Traducs.Traduc(10518) & vbCrLf))
                            Dim drPadre As DataRow = dr2.GetParentRow("Lineas_Cambios")
                            Dim NivelLinea As Integer = CInt(dr2.Item("Nivel"))
                            If drPadre IsNot Nothing AndAlso NivelLinea <> CInt(drPadre.Item("Nivel")) Then
                                CadenaImpresion.AppendTexto(String.Format("NIVEL {0}", NivelLinea))
                                CadenaImpresion.AppendLine()
                            End If
                            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarLetraAlta)
                        ElseIf r.RelationName = "Menu_Cambios" Then
                            If Me.mColorRojoForzado = False AndAlso Me.mColorRojo Then
                                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarColorRojo)
                                Me.mColorRojo = False
                            End If

                            If Me.mNegritaForzada = False AndAlso Me.mNegrita Then
                                CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarNegrita)
                                Me.mNegrita = False

                            End If
                            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.ActivarLetraAlta)
                            CadenaImpresion.AppendTexto((Traducs.Traducs.Traduc(10518) & vbCrLf))

                            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarLetraAlta)
                        End If

                        Me.ImprimirLineaCocinaRecursiva(CadenaImpresion, dr2, sec)
                    Next

                End If
            Next

        Next

        ' With the change zone set to Lineas, red is cancelled after every row's children.
        If Me.OpSerie.CocZonaColorRojoCambios = enumZonaColorRojo.Lineas Then
            CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarColorRojo)
            Me.mColorRojoForzado = False
        End If

        For Each sec As zDsConfiguracionDisenyo.SeccionRow In SeccionesDisenyo
            If sec.TablaBase.ToLower.Trim = dr.Table.TableName.ToLower.Trim AndAlso _
                sec.codSeccion <> Seccion.codSeccion AndAlso sec.Tipo = 8 Then
                Me.ImprimeSeccion(CadenaImpresion, sec, dr)
            End If
        Next

        ' A ticket ends after the Cabecera row under PorComanda, each line under PorLinea, and
        ' each level under PorNivel. The end closes red and bold, feeds the final lines and cuts,
        ' then clears mCabeceraImprimida so the next trigger pastes the header again.
        Select Case Me.OpSerie.zEfectuarCabecera
            Case enumEfectuarCabecera.PorComanda
                If Seccion.Tipo = EnumTipoSeccionResuelta.Cabecera Then
                    Me.mCabeceraImprimida = False
                    If Me.mColorRojo Then
                        CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarColorRojo)
                    End If
                    If Me.mNegrita Then
                        CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarNegrita)
                    End If

                    For c = 0 To Me.mCaracteresDeControl.LineasSaltoFinal - 1
                        CadenaImpresion.AppendLine()
                    Next c
                    For c = 0 To Me.OpSerie.SaltosFinal - 1
                        CadenaImpresion.AppendLine()
                    Next c
                    CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CortePapel)
                End If

            Case enumEfectuarCabecera.PorLinea
                If Seccion.Tipo = EnumTipoSeccionResuelta.Lineas Then
                    If Me.mColorRojo Then
                        CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarColorRojo)
                    End If
                    If Me.mNegrita Then
                        CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarNegrita)
                    End If

                    For c = 0 To Me.mCaracteresDeControl.LineasSaltoFinal - 1
                        CadenaImpresion.AppendLine()
                    Next c

                    For c = 0 To Me.OpSerie.SaltosFinal - 1
                        CadenaImpresion.AppendLine()
                    Next c
                    CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CortePapel)
                    Me.mCabeceraImprimida = False
                End If

            Case enumEfectuarCabecera.PorNivel
                If Seccion.Tipo = 7 Then
                    If Me.mColorRojo Then
                        CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarColorRojo)
                    End If
                    If Me.mNegrita Then
                        CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CancelarNegrita)
                    End If

                    For c = 0 To Me.mCaracteresDeControl.LineasSaltoFinal - 1
                        CadenaImpresion.AppendLine()
                    Next c

                    For c = 0 To Me.OpSerie.SaltosFinal - 1
                        CadenaImpresion.AppendLine()
                    Next c
                    CadenaImpresion.AppendCaracterControl(Me.mCaracteresDeControl.CortePapel)
                    Me.mCabeceraImprimida = False
                End If
        End Select

        dr.Table.Rows.Remove(dr)

    End Sub

#End Region

#Region " CLASES ANIDADAS "

    ''' <summary>
    ''' Describes one output target. Tipo is fixed by the constructor and decides which fields
    ''' matter: a printer row, PrinterSettings, a PDF or BMP file name, or mail settings.
    ''' ImpresoraVacia tells callers whether the target is usable for its type.
    ''' </summary>
    Public Class ConfiguracionImpresora

        Private _MailHtmlSubject As String
        Private _MailPDFNombreAdjunto As String
        Private _MailPDFCliente As System.Net.Mail.SmtpClient
        Private _MailPdfMsg As System.Net.Mail.MailMessage

        Private mMailDrDatosPlantilla As DataRow
        Private mMailDireccionDestino As System.Net.Mail.MailAddressCollection
        Private mMailDireccionOrigen As System.Net.Mail.MailAddress
        Private mMailPlantilla As ClsDisenyosEmailHtml
        Public ReadOnly Property MailHtmlSubject As String
            Get
                Return _MailHtmlSubject
            End Get
        End Property
        Public ReadOnly Property MailPDFNombreAdjunto As String
            Get
                Return _MailPDFNombreAdjunto
            End Get
        End Property
        Public ReadOnly Property MailPDFCliente As System.Net.Mail.SmtpClient
            Get
                Return _MailPDFCliente
            End Get
        End Property
        Public ReadOnly Property MailPdfMsg As System.Net.Mail.MailMessage
            Get
                Return _MailPdfMsg
            End Get
        End Property
        Public Property InfoFirma As ClsFirmaDigitalInfo = Nothing
        Private _PostImpresorPdfSender As PostImpresionPDFMailsender
        Public ReadOnly Property PostImpresorPdfSender As PostImpresionPDFMailsender
            Get
                Return Me._PostImpresorPdfSender
            End Get
        End Property
        ''' <summary>
        ''' Printer-row target; a Nothing row makes the configuration empty.
        ''' </summary>
        Public Sub New(ByVal dr As DataRow)

            Me._Tipo = enumTipoConfigImpresora.DataRow
            Me._DrImpresora = dr
        End Sub

        ''' <summary>
        ''' Printer row plus a scale row and a bitmap path, which the bitmap sender for one
        ''' printer-name family uses.
        ''' </summary>
        Public Sub New(ByVal drImpre As DataRow, ByVal drBal As DataRow, ByVal rutaFicheroBMP As String)
            Me._Tipo = enumTipoConfigImpresora.DataRow
            Me._DrImpresora = drImpre
            Me._DrBalanza = drBal
            Me._RutaFicheroBMP = rutaFicheroBMP
        End Sub
        ''' <summary>
        ''' The mask is kept only as MascaraDisenyoGestion.
        ''' </summary>
        Public Sub New(ByVal ps As PrinterSettings, ByVal MascaraDisenyo As zModImpresionDeclaracions.enumMascaraNombreDisenyo)
            Me._Tipo = enumTipoConfigImpresora.PrinterSettings
            Me._Ps = ps
            Me._MascaraDisenyoGestion = MascaraDisenyo
        End Sub

        ''' <summary>
        ''' Html target; the subject is stored here, and GeneraMailParaEnvioHTML sets no body.
        ''' </summary>
        Public Sub New(ByVal ClientMailsender As System.Net.Mail.SmtpClient, ByVal MailDestino As Net.Mail.MailAddressCollection, ByVal MailOrigen As Net.Mail.MailAddress, ByVal subject As String)
            Me._Tipo = enumTipoConfigImpresora.Html
            Me._MailPDFCliente = ClientMailsender
            Me.mMailDireccionDestino = MailDestino
            Me.mMailDireccionOrigen = MailOrigen
            Me._MailHtmlSubject = subject
        End Sub

        Public Sub New(ByVal ps As PrinterSettings)
            Me._Tipo = enumTipoConfigImpresora.PrinterSettings
            Me._Ps = ps
        End Sub
        ''' <summary>
        ''' Mail-PDF target using the standard HTML mail template.
        ''' </summary>
        Public Sub New(ByVal drDatosPlantilla As DataRow,
                       ByVal ClientMailsender As System.Net.Mail.SmtpClient,
                       ByVal MailDestino As Net.Mail.MailAddressCollection,
                       ByVal MailOrigen As Net.Mail.MailAddress,
                       ByVal idDoc As String)
            Me.New(ClsDisenyosEmailHtml.CrearGeneradorMailParaImpresion(zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENVIODOCUMENTOHTML),
                   drDatosPlantilla, ClientMailsender, MailDestino, MailOrigen, idDoc)
        End Sub
        Public Sub New(ByVal Plantilla As ClsDisenyosEmailHtml,
                       ByVal drDatosPlantilla As DataRow,
                       ByVal ClientMailsender As System.Net.Mail.SmtpClient,
                       ByVal MailDestino As Net.Mail.MailAddressCollection,
                       ByVal MailOrigen As Net.Mail.MailAddress,
                       ByVal idDoc As String)
            Me._Tipo = enumTipoConfigImpresora.EnvioMailPDF
            Me._PostImpresorPdfSender = New PostImpresionPDFMailsender(Plantilla, drDatosPlantilla, ClientMailsender, MailDestino, MailOrigen)
            ' The attachment name is idDoc plus .pdf, so 123 gives 123.pdf.
            Me._MailPDFNombreAdjunto = String.Format("{0}.pdf", idDoc)

            Me.mMailPlantilla = Plantilla
            Me._MailPDFCliente = ClientMailsender
            Me.mMailDireccionDestino = MailDestino
            Me.mMailDireccionOrigen = MailOrigen
            Me.mMailDrDatosPlantilla = drDatosPlantilla

        End Sub

        Public Sub New(ByVal TipoDocumento As zModImpresionDeclaracions.enumMascaraNombreDisenyo, ByVal Serie As String, ByVal Numero As String)
            Me.New(TipoDocumento, Serie, Numero, False)
        End Sub

        ''' <summary>
        ''' formatoImagen picks BMP with a .bmp name; otherwise the target is PDF with a .pdf name.
        ''' </summary>
        Public Sub New(ByVal TipoDocumento As zModImpresionDeclaracions.enumMascaraNombreDisenyo, ByVal Serie As String, ByVal Numero As String, ByVal formatoImagen As Boolean)
            If formatoImagen Then
                Me._Tipo = enumTipoConfigImpresora.BMP
                Me._PrefijoNombreDocumentoBMP = ObtenerNombreDocumentoEnvio(TipoDocumento, Serie, Numero) & ".bmp"
            Else
                Me._Tipo = enumTipoConfigImpresora.PDF
                Me._NombreDocumentoPdf = ObtenerNombreDocumentoEnvio(TipoDocumento, Serie, Numero) & ".pdf"
            End If
        End Sub
        ''' <summary>
        ''' Same as TIBDRV with no series: id 42 gives DocTpv-42.
        ''' </summary>
        Public Shared Function ObtenerNombreDocumentoPdfEnvioTPV(ByVal IdDocumento As String) As String
            Return ObtenerNombreDocumentoEnvio(zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV, "", IdDocumento)
        End Function

        ''' <summary>
        ''' The file name is a prefix for the document type followed by Serie-Numero: FRVDRV with A
        ''' and 15 gives FacVen_A-15. Unlisted types use Generic_. The TIBDRV group uses DocTpv
        ''' without an underscore.
        ''' </summary>
        Public Shared Function ObtenerNombreDocumentoEnvio(ByVal TipoDocumento As zModImpresionDeclaracions.enumMascaraNombreDisenyo, ByVal Serie As String, ByVal Numero As String) As String
            Dim nombreFichero As New System.Text.StringBuilder
            Select Case TipoDocumento
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALVDRV : nombreFichero.Append("AlbVen_")
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.PREDRV : nombreFichero.Append("PreVen_")
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.PEDDRV : nombreFichero.Append("PedVen_")
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRVDRV : nombreFichero.Append("FacVen_")
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALCDRV : nombreFichero.Append("AlbCom_")
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.PECDRV : nombreFichero.Append("PedCom_")
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_FACTURA : nombreFichero.Append("Factura_")

                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV,
                    zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMDRV,
                    zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRADRV,
                    zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALBDRV,
                    zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREDRV,
                    zModImpresionDeclaracions.enumMascaraNombreDisenyo.TSDDRV
                    nombreFichero.Append("DocTpv")

                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_INFORMERESERVA_HTML : nombreFichero.Append("InfoReserva_")

                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_BIENVENIDA : nombreFichero.Append("Bienvenida_")
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_BIENVENIDA_EXTENDIDO : nombreFichero.Append("BienvenidaExt_")
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_FICHAPOL : nombreFichero.Append("FichaPol_")
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_COMPROBANTE_ENTREGA_CUENTA : nombreFichero.Append("ComprobanteEntregaCuenta_")
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.FSUSDRV : nombreFichero.Append("FacSus_")
                Case zModImpresionDeclaracions.enumMascaraNombreDisenyo.PRTDRV : nombreFichero.Append("PreTPV_")
                Case Else
                    nombreFichero.Append("Generic_")
            End Select

            nombreFichero.AppendFormat("{0}-{1}", Serie, Numero)
            Return nombreFichero.ToString
        End Function

        ''' <summary>
        ''' Builds the PDF mail: sender, every destination, and subject and HTML body from the
        ''' rendered template. Any failure disposes the partly built message and returns Nothing; on
        ''' success the caller owns the message.
        ''' </summary>
        Public Function GeneraMailParaEnvio() As System.Net.Mail.MailMessage

            Dim Retorno As System.Net.Mail.MailMessage
            Retorno = New System.Net.Mail.MailMessage

            Try
                Retorno.From = Me.mMailDireccionOrigen
                For Each item As System.Net.Mail.MailAddress In Me.mMailDireccionDestino
                    Retorno.To.Add(item)
                Next
                Me.mMailPlantilla.Renderizar(Me.mMailDrDatosPlantilla)
                Retorno.Subject = Me.mMailPlantilla.AsuntoRenderizado
                Retorno.Body = Me.mMailPlantilla.MensajeRenderizado
                Retorno.IsBodyHtml = True
                Return Retorno
            Catch ex As System.Net.Mail.SmtpFailedRecipientException

                Retorno.Dispose()
                Return Nothing
            Catch ex As Exception

                Retorno.Dispose()
            End Try
            Return Nothing

        End Function

        ''' <summary>
        ''' Html variant: sender, destinations, stored subject, UTF-8 encoding and the HTML flag;
        ''' the body is left to the caller.
        ''' </summary>
        Public Function GeneraMailParaEnvioHTML() As System.Net.Mail.MailMessage
            Dim Retorno As System.Net.Mail.MailMessage
            Retorno = New System.Net.Mail.MailMessage
            Try
                Retorno.From = Me.mMailDireccionOrigen
                For Each item As System.Net.Mail.MailAddress In Me.mMailDireccionDestino
                    Retorno.To.Add(item)
                Next

                Retorno.Subject = Me.MailHtmlSubject
                Retorno.IsBodyHtml = True
                Retorno.BodyEncoding = System.Text.Encoding.UTF8
                Return Retorno
            Catch ex As System.Net.Mail.SmtpFailedRecipientException

                Retorno.Dispose()
                Return Nothing

            Catch ex As Exception
                Retorno.Dispose()
            End Try
            Return Nothing

        End Function
        Public Enum enumTipoConfigImpresora
            DataRow
            PrinterSettings
            PDF
            EnvioMailPDF
            Html
            BMP
        End Enum
        ''' <summary>
        ''' Defaults to DataRow, and every constructor sets it.
        ''' </summary>
        Private _Tipo As enumTipoConfigImpresora = enumTipoConfigImpresora.DataRow

        Public ReadOnly Property Tipo() As enumTipoConfigImpresora
            Get
                Return Me._Tipo
            End Get
        End Property

        Private _DrImpresora As DataRow = Nothing
        Public ReadOnly Property DrImpresora() As DataRow
            Get
                Return Me._DrImpresora
            End Get
        End Property
        Private _DrBalanza As DataRow = Nothing
        Public ReadOnly Property DrBalanza() As DataRow
            Get
                Return Me._DrBalanza
            End Get
        End Property

        Private _RutaFicheroBMP As String = ""
        Public ReadOnly Property RutaFicheroBMP() As String
            Get
                Return Me._RutaFicheroBMP
            End Get
        End Property

        Private _Ps As PrinterSettings = Nothing
        Public ReadOnly Property Ps() As PrinterSettings
            Get
                Return Me._Ps
            End Get
        End Property

        Private _NombreDocumentoPdf As String
        Public ReadOnly Property NombreDocumentoPdf() As String
            Get
                Return Me._NombreDocumentoPdf
            End Get
        End Property

        Public ReadOnly Property NombreFicheroPdf As String
            Get
                Return zClsAplicacion.Rutas.DocumentosDigitales & "\" & Me.NombreDocumentoPdf
            End Get
        End Property

        Private _PrefijoNombreDocumentoBMP As String
        Public ReadOnly Property PrefijoNombreDocumentoBMP() As String
            Get
                Return Me._PrefijoNombreDocumentoBMP
            End Get
        End Property

        ''' <summary>
        ''' 0 for targets that are not printer rows and for empty ones.
        ''' </summary>
        Public ReadOnly Property CodigoDrImpresora() As Decimal
            Get
                If Me.Tipo <> enumTipoConfigImpresora.DataRow OrElse Me.ImpresoraVacia Then Return 0
                Return CDec(Me.DrImpresora("Codigo"))
            End Get
        End Property

        Public ReadOnly Property NombreImpresora() As String
            Get
                ' Printer-row targets are named by the Asignacion column, printer settings by
                ' PrinterName, and file and mail targets by translated labels.
                If Me.ImpresoraVacia Then Return ""

                Select Case Me.Tipo

                    Case enumTipoConfigImpresora.DataRow
                        Return CStr(Me.DrImpresora("Asignacion"))

                    Case enumTipoConfigImpresora.PDF
                        Return Traducs.Traducs.Traduc(10473)

                    Case enumTipoConfigImpresora.PrinterSettings
                        Return Me.Ps.PrinterName
                    Case enumTipoConfigImpresora.EnvioMailPDF

                        Return (Traducs.Traducs.Traduc(20371))
                    Case enumTipoConfigImpresora.Html
                        Return (Traducs.Traducs.Traduc(21106))
                    Case enumTipoConfigImpresora.BMP
                        Return (Traducs.Traducs.Traduc(21505))
                End Select

                Return ""
            End Get
        End Property

        Private _MascaraDisenyoGestion As zModImpresionDeclaracions.enumMascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBMAT
        Public ReadOnly Property MascaraDisenyoGestion() As zModImpresionDeclaracions.enumMascaraNombreDisenyo
            Get
                Return Me._MascaraDisenyoGestion
            End Get
        End Property

        ''' <summary>
        ''' DataRow, PDF and PrinterSettings targets are empty when their key field is missing. A
        ''' mail-PDF target needs template data, an SMTP client, an attachment name, at least one
        ''' destination, a sender, and a template with a subject or a message. Html and BMP targets
        ''' are never empty.
        ''' </summary>
        Public ReadOnly Property ImpresoraVacia() As Boolean
            Get
                Select Case Me.Tipo
                    Case enumTipoConfigImpresora.DataRow : Return Me.DrImpresora Is Nothing
                    Case enumTipoConfigImpresora.PDF : Return String.IsNullOrEmpty(Me.NombreDocumentoPdf)
                    Case enumTipoConfigImpresora.PrinterSettings : Return Me.Ps Is Nothing
                    Case enumTipoConfigImpresora.EnvioMailPDF

                        If Me.mMailDrDatosPlantilla Is Nothing Then
                            Return True
                        End If
                        If Me.MailPDFCliente Is Nothing Then
                            Return True
                        End If
                        If String.IsNullOrEmpty(Me.MailPDFNombreAdjunto) Then
                            Return True
                        End If
                        If Me.mMailDireccionDestino Is Nothing OrElse Me.mMailDireccionDestino.Count = 0 Then
                            Return True
                        End If
                        If Me.mMailDireccionOrigen Is Nothing Then
                            Return True
                        End If
                        If Me.mMailPlantilla Is Nothing OrElse (Me.mMailPlantilla.Asunto.Length = 0 And Me.mMailPlantilla.Mensaje.Length = 0) Then
                            Return True
                        End If
                        Return False

                    Case enumTipoConfigImpresora.Html

                        Return False

                    Case enumTipoConfigImpresora.BMP

                        Return False
                    Case Else
                        Return False
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Reports the first failing check, in the same order as ImpresoraVacia; it returns empty
        ''' text when the target is usable.
        ''' </summary>
        Public ReadOnly Property ImpresoraVaciaMotivo() As String
            Get
                If Me.ImpresoraVacia = False Then Return ""
                Select Case Me.Tipo
                    Case enumTipoConfigImpresora.DataRow : Return "Configuracion de impresora inexistentes"
                    Case enumTipoConfigImpresora.PDF : Return "PDF no inicializado"
                    Case enumTipoConfigImpresora.PrinterSettings : Return "Parámetros impresora no encontrados"
                    Case enumTipoConfigImpresora.EnvioMailPDF
                        Dim MotivoInicio As String = "EnvioPDF: "
                        If Me.mMailDrDatosPlantilla Is Nothing Then
                            Return MotivoInicio & "Datos para plantilla no asignados"
                        End If
                        If Me.MailPDFCliente Is Nothing Then
                            Return MotivoInicio & "Configuración SMTP no establecida"
                        End If
                        If String.IsNullOrEmpty(Me.MailPDFNombreAdjunto) Then
                            Return MotivoInicio & "Nombre de adjunto no establecido"
                        End If
                        If Me.mMailDireccionDestino Is Nothing OrElse Me.mMailDireccionDestino.Count = 0 Then
                            Return MotivoInicio & "Mail destino no asignado"
                        End If
                        If Me.mMailDireccionOrigen Is Nothing Then
                            Return MotivoInicio & "Mail origen no asignado"
                        End If
                        If Me.mMailPlantilla Is Nothing OrElse (Me.mMailPlantilla.Asunto.Length = 0 And Me.mMailPlantilla.Mensaje.Length = 0) Then
                            Return MotivoInicio & "Plantilla de envio vacía"
                        End If
                End Select
                Return ""
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Driver-path options, serialised with the design. Colour zones and the header mode are stored
    ''' as enums but exposed as Short for binding, with read-only enum views for code. The Short
    ''' setters cast without a range check, so out-of-range values are stored as they are.
    ''' </summary>
    <Serializable(), System.ComponentModel.DefaultBindingPropertyAttribute("CaracteresExpandidos")>
    Public Class OpcionesCLP

        Private m_Copias As Integer = 1
        <System.ComponentModel.Bindable(True)>
        Public Property Copias() As Integer
            Get
                Return Me.m_Copias
            End Get
            Set(ByVal value As Integer)
                Me.m_Copias = value
            End Set
        End Property
        Private m_CocZonaRojoAnulaciones As enumZonaColorRojo = enumZonaColorRojo.Segun_Disenyo

        <System.ComponentModel.Bindable(True)>
        Public Property CocZonaColorRojoAnulacionesDis() As Short
            Get
                Return Me.m_CocZonaRojoAnulaciones
            End Get
            Set(ByVal value As Short)
                Me.m_CocZonaRojoAnulaciones = CType(value, enumZonaColorRojo)
            End Set
        End Property
        Private m_CocZonaRojoCambios As enumZonaColorRojo = enumZonaColorRojo.Segun_Disenyo

        <System.ComponentModel.Bindable(True)>
        Public Property CocZonaColorRojoCambiosDis() As Short
            Get
                Return Me.m_CocZonaRojoCambios
            End Get
            Set(ByVal value As Short)
                Me.m_CocZonaRojoCambios = CType(value, enumZonaColorRojo)
            End Set
        End Property

        Public ReadOnly Property CocZonaColorRojoCambios() As enumZonaColorRojo
            Get

                Return Me.m_CocZonaRojoCambios

            End Get
        End Property
        Public ReadOnly Property CocZonaColorRojoAnulaciones() As enumZonaColorRojo
            Get

                Return Me.m_CocZonaRojoAnulaciones

            End Get
        End Property
        Private m_CocOrdenPrimeroComentarios As Boolean = True

        <System.ComponentModel.Bindable(True)>
        Public Property CocOrdenPrimeroComentarios() As Boolean
            Get
                Return Me.m_CocOrdenPrimeroComentarios
            End Get
            Set(ByVal value As Boolean)
                Me.m_CocOrdenPrimeroComentarios = value
            End Set
        End Property

        Private m_CocEfectuarCabecera As enumEfectuarCabecera = enumEfectuarCabecera.PorComanda

        <System.ComponentModel.Bindable(True)>
        Public Property EfectuarCabecera() As Short
            Get
                Return Me.m_CocEfectuarCabecera
            End Get
            Set(ByVal value As Short)
                Me.m_CocEfectuarCabecera = CType(value, enumEfectuarCabecera)
            End Set
        End Property

        Public ReadOnly Property zEfectuarCabecera() As enumEfectuarCabecera
            Get
                Return Me.m_CocEfectuarCabecera
            End Get
        End Property

        ''' <summary>
        ''' Space after a ticket, in millimetres; CocEspacioFinalDeDocumentoPuntos converts it with
        ''' ConvierteMMAPixels.
        ''' </summary>
        Private m_CocEspacioFinalDeDocumentoMM As Short = 0

        <System.ComponentModel.Bindable(True)>
        Public Property CocEspacioFinalDeDocumentoMM() As Short
            Get
                Return Me.m_CocEspacioFinalDeDocumentoMM
            End Get
            Set(ByVal value As Short)
                Me.m_CocEspacioFinalDeDocumentoMM = value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public ReadOnly Property CocEspacioFinalDeDocumentoPuntos() As Integer
            Get
                Return ConvierteMMAPixels(Me.m_CocEspacioFinalDeDocumentoMM)
            End Get
        End Property

        Private m_Metrologico As Boolean = False

        <System.ComponentModel.Bindable(True)>
        Public Property EsMetrologico() As Boolean
            Get
                Return Me.m_Metrologico
            End Get
            Set(ByVal vNewValue As Boolean)
                Me.m_Metrologico = vNewValue
            End Set
        End Property

        ''' <summary>
        ''' When True, numeric fields equal to 0 print blank.
        ''' </summary>
        Private m_SubstituirCerosXBlancos As Boolean = True

        <System.ComponentModel.Bindable(True)>
        Public Property SubstituirCerosXBlancos() As Boolean
            Get
                Return Me.m_SubstituirCerosXBlancos
            End Get
            Set(ByVal vNewValue As Boolean)
                Me.m_SubstituirCerosXBlancos = vNewValue
            End Set
        End Property

        ''' <summary>
        ''' Number of copies of the delivery-matrix documents; 0 turns them off.
        ''' </summary>
        Private m_CopiasMatrizEntrega As Integer = 1

        <System.ComponentModel.Bindable(True)>
        Public Property CopiasMatrizEntrega() As Integer
            Get
                Return Me.m_CopiasMatrizEntrega
            End Get
            Set(ByVal value As Integer)
                Me.m_CopiasMatrizEntrega = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Matrix-path options: copies, blank lines at the start and end, left margin, logo, blank-line
    ''' and zero suppression, slip mode and lines per slip page, plus the same kitchen settings as
    ''' OpcionesCLP.
    ''' </summary>
    <Serializable(), System.ComponentModel.DefaultBindingPropertyAttribute("CaracteresExpandidos")> _
    Public Class OpcionesSerie

        Private m_CaracteresExpandidos As Integer = 16
        Private m_SaltosInicio As Integer = 5
        Private m_SaltosFinal As Integer = 6
        Private m_EspaciosMargen As Integer = 0
        Private m_ImprimirLogo As Boolean = False
        Private m_SaltosLogo As Integer = 0
        ''' <summary>
        ''' Blank-line suppression and zero suppression are on by default.
        ''' </summary>
        Private m_NoImprimirLineasEnBlanco As Boolean = True
        Private m_SubstituirCerosXBlancos As Boolean = True
        Private m_SlipPrinter As Boolean
        Private m_Copias As Integer = 1
        ''' <summary>
        ''' Lines per slip page; ImprimeSeccion defers sections once the cursor passes this value.
        ''' </summary>
        Private m_LineasPorPagina As Integer = 0
        <System.ComponentModel.Bindable(True)>
        Public Property CaracteresExpandidos() As Integer
            Get
                Return Me.m_CaracteresExpandidos
            End Get
            Set(ByVal value As Integer)
                Me.m_CaracteresExpandidos = value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property LineasPorPagina() As Integer
            Get
                Return Me.m_LineasPorPagina
            End Get
            Set(ByVal value As Integer)
                Me.m_LineasPorPagina = value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property SaltosInicio() As Integer
            Get
                Return Me.m_SaltosInicio
            End Get
            Set(ByVal value As Integer)
                Me.m_SaltosInicio = value
            End Set
        End Property
        <System.ComponentModel.Bindable(True)>
        Public Property SaltosFinal() As Integer
            Get
                Return Me.m_SaltosFinal
            End Get
            Set(ByVal value As Integer)
                Me.m_SaltosFinal = value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property SaltosLogo() As Integer
            Get
                Return Me.m_SaltosLogo
            End Get
            Set(ByVal value As Integer)
                Me.m_SaltosLogo = value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property EspaciosMargen() As Integer
            Get
                Return Me.m_EspaciosMargen
            End Get
            Set(ByVal value As Integer)
                Me.m_EspaciosMargen = value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property Copias() As Integer
            Get
                Return Me.m_Copias
            End Get
            Set(ByVal value As Integer)
                Me.m_Copias = value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property ImprimirLogo() As Boolean
            Get
                Return Me.m_ImprimirLogo
            End Get
            Set(ByVal value As Boolean)
                Me.m_ImprimirLogo = value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property NoImprimirLineasEnBlanco() As Boolean
            Get
                Return Me.m_NoImprimirLineasEnBlanco
            End Get
            Set(ByVal value As Boolean)
                Me.m_NoImprimirLineasEnBlanco = value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property SubstituirCerosXBlancos() As Boolean
            Get
                Return Me.m_SubstituirCerosXBlancos
            End Get
            Set(ByVal value As Boolean)
                Me.m_SubstituirCerosXBlancos = value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property SlipPrinter() As Boolean
            Get
                Return Me.m_SlipPrinter
            End Get
            Set(ByVal value As Boolean)
                Me.m_SlipPrinter = value
            End Set
        End Property

        Private m_ZonaRojoAnulaciones As enumZonaColorRojo = enumZonaColorRojo.Segun_Disenyo

        <System.ComponentModel.Bindable(True)>
        Public Property CocZonaColorRojoAnulacionesDis() As Short
            Get

                Return Me.m_ZonaRojoAnulaciones
            End Get
            Set(ByVal value As Short)
                Me.m_ZonaRojoAnulaciones = CType(value, enumZonaColorRojo)
            End Set
        End Property

        Private m_ZonaRojoCambios As enumZonaColorRojo = enumZonaColorRojo.Segun_Disenyo

        <System.ComponentModel.Bindable(True)>
        Public Property CocZonaColorRojoCambiosDis() As Short
            Get
                Return Me.m_ZonaRojoCambios
            End Get
            Set(ByVal value As Short)
                Me.m_ZonaRojoCambios = CType(value, enumZonaColorRojo)
            End Set
        End Property

        Public ReadOnly Property CocZonaColorRojoCambios() As enumZonaColorRojo
            Get

                Return Me.m_ZonaRojoCambios

            End Get
        End Property
        Public ReadOnly Property CocZonaColorRojoAnulaciones() As enumZonaColorRojo
            Get

                Return Me.m_ZonaRojoAnulaciones

            End Get
        End Property
        Private m_OrdenPrimeroComentarios As Boolean = True

        <System.ComponentModel.Bindable(True)>
        Public Property CocOrdenPrimeroComentarios() As Boolean
            Get
                Return Me.m_OrdenPrimeroComentarios
            End Get
            Set(ByVal value As Boolean)
                Me.m_OrdenPrimeroComentarios = value
            End Set
        End Property

        Private m_EfectuarCabecera As enumEfectuarCabecera = enumEfectuarCabecera.PorComanda

        <System.ComponentModel.Bindable(True)>
        Public Property EfectuarCabecera() As Short
            Get
                Return Me.m_EfectuarCabecera
            End Get
            Set(ByVal value As Short)
                Me.m_EfectuarCabecera = CType(value, enumEfectuarCabecera)
            End Set
        End Property

        Public ReadOnly Property zEfectuarCabecera() As enumEfectuarCabecera
            Get
                Return Me.m_EfectuarCabecera
            End Get
        End Property
        Private m_CopiasMatrizEntrega As Integer = 1

        <System.ComponentModel.Bindable(True)>
        Public Property CopiasMatrizEntrega() As Integer
            Get
                Return Me.m_CopiasMatrizEntrega
            End Get
            Set(ByVal value As Integer)
                Me.m_CopiasMatrizEntrega = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The values match the numeric Tipo stored in section rows, and the code also compares Tipo
    ''' with plain numbers. Tipo &lt; 4 covers values 0 to 3, including Pie (2) and Cabecera (3),
    ''' while the literals 0, 7 and 8 stand for section kinds that have no name here.
    ''' </summary>
    Public Enum EnumTipoSeccionResuelta
        NoEstablecida = 0
        Cabecera = 3
        Lineas = 5
        Sublineas = 6
        Pie = 2
        LineasDePie = 20
        MatrizDeEntrega = 100
    End Enum

    ''' <summary>
    ''' The kitchen filters sort by Tipo_Envio, so cancellations come first, then changes, normal
    ''' sends and claims.
    ''' </summary>
    <Serializable()>
    Public Enum TiposEnvioCocina
        Anulacion = 0
        Cambio = 1
        Normal = 2
        Reclamacion = 3
    End Enum

    ''' <summary>
    ''' Where kitchen tickets get their header and cut: once per order, once per level, or once per
    ''' line.
    ''' </summary>
    <Serializable()>
    Public Enum enumEfectuarCabecera As Short
        PorComanda = 0
        PorNivel = 1
        PorLinea = 2
    End Enum

    ''' <summary>
    ''' Which parts of a kitchen ticket print in red; Segun_Disenyo forces neither the header nor
    ''' the lines.
    ''' </summary>
    Public Enum enumZonaColorRojo As Short
        Segun_Disenyo = 0
        Cabecera = 1
        Lineas = 2
        Cabecera_Y_Lineas = 3
    End Enum

#End Region

End Class
