' Builds, credits, invoices, prints and numbers sales documents kept as one header row (Cabecera)
' and up to eight line tables, Lin(1) to Lin(8), on the zMantenimiento base. CreateDocument sets
' Comanda and DatosCliente, then copies the order in with CargarDesdeComandas. The last steps of
' CargarDesdeComandas rebuild totals and VAT with Deshacer_DtoRecargo_Pct_Pactado_Por_Manual and
' spread the header discount over the lines with ComprobarPrecios, and CreateDocument then saves.
' The GenerarAbono methods and AsignarAbonoDeDocumento derive a document from another under a new
' key, and FacturarAlbaranes merges delivery notes into one invoice. Numbers are reserved in a
' process-wide set until they are confirmed or released, and ObtenerDatosImpresion builds a
' separate print dataset.
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.zDecimales
Imports ControlFiscal
Imports Traducs
Imports CapaDatosProcesos.Tpv.Cobros

Partial Public Class DocumentoVenta
    Inherits zMantenimiento
    Implements IDocumentoFiscalNativo

#Region "Declaraciones"
    ''' <summary>
    ''' Typed view of the header row, set by EnlaceTipadoCabecera when the base class hands over the
    ''' header row. Every method here reads and writes the header through this field.
    ''' </summary>
    Public Cabecera As DsDocumentos.Documentos_CabeceraRow

    ''' <summary>
    ''' The order and the customer of the sale that CargarDesdeComandas copies into this document.
    ''' </summary>
    Public Comanda As Order2
    ''' <summary>
    ''' CargarDesdeComandas reads this without a check. When HasCustomer is True, its fields replace
    ''' part of the customer copied from the order. CreateDocument puts an AnonymousLoyaltyAccount
    ''' here when no customer is given, so that path never leaves it Nothing.
    ''' </summary>
    Public DatosCliente As SalesDocumentBase

    ''' <summary>
    ''' Each flag links one line table: 1 lines, 2 menus, 3 fast food, 4 supplements, 5 treatments,
    ''' 6 lots and serials, 7 packs, 8 payments. A table left out stays Nothing in Lin.
    ''' </summary>
    Public Sub New(ByVal ConLineas As Boolean, ByVal ConMenus As Boolean, ByVal ConFastfood As Boolean, ByVal ConSuplementos As Boolean,
                   ByVal ConTratamientos As Boolean, ByVal ConLotesNSerie As Boolean, ByVal ConPacks As Boolean, ByVal ConPagos As Boolean)
        MyBase.New(0)

        ' One fresh DsDocumentos supplies every table, so the header and the lines share a
        ' dataset. The index given to EnlaceLineas is the n used in Lin(n) throughout the class.
        ' Most methods below call Lin(n).Select() without checking for Nothing, so they need the
        ' matching flag to have been True.
        Dim Ds As New DsDocumentos
        EnlaceCabecera(Ds.Documentos_Cabecera)
        If ConLineas Then EnlaceLineas(1, Ds.Documentos_Lineas)
        If ConMenus Then EnlaceLineas(2, Ds.Documentos_Menus)
        If ConFastfood Then EnlaceLineas(3, Ds.Documentos_Fastfood)
        If ConSuplementos Then EnlaceLineas(4, Ds.Documentos_Suplementos)
        If ConTratamientos Then EnlaceLineas(5, Ds.Documentos_Tratamientos)
        If ConLotesNSerie Then EnlaceLineas(6, Ds.Documentos_LotesNSerie)
        If ConPacks Then EnlaceLineas(7, Ds.Documentos_Packs)
        If ConPagos Then EnlaceLineas(8, Ds.Documentos_Pagos)
    End Sub

    ''' <summary>
    ''' DirectCast raises InvalidCastException if the base class passes a row that is not a
    ''' Documentos_CabeceraRow.
    ''' </summary>
    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = DirectCast(dr, DsDocumentos.Documentos_CabeceraRow)
    End Sub
#End Region

#Region "Asignasr los valores iniciales de la tabla"
    ''' <summary>
    ''' Gives every header field a defined value before use. Dates start at zSQL.FechaMinima,
    ''' GUIDs at zGUID.VALOR_NULO, text at "" and flags at False. The exceptions are IVA_Incluido =
    ''' True and Turno = 1. A column added to the header needs a default here as well.
    ''' </summary>
    Protected Overrides Sub ValoresInicialesCabecera(ByRef Registro As DataRow)
        Cabecera.Tipo = 0
        Cabecera.Numero = 0
        Cabecera.Terminal = 0
        ' zSQL.FechaMinima stands for "no date" in every date column here. ObtenerUltimoNumero and
        ' ObtenerFechaUltimaFactura return the same value for an empty series, so callers can test
        ' against one constant.
        Cabecera.Fecha = zSQL.FechaMinima

        Cabecera.Numero_Documento = ""

        Cabecera.Codigo_Cliente = 0
        Cabecera.Codigo_Cliente_Jalterix = 0
        Cabecera.Nombre_Cliente = ""
        Cabecera.Nombre_Fiscal_Largo = ""
        Cabecera.Codigo_Calle_Cliente = 0
        Cabecera.Direccion_Cliente = ""
        Cabecera.Numero_Puerta_Cliente = ""
        Cabecera.Codigo_Zona = 0
        Cabecera.CP_Cliente = ""
        Cabecera.Poblacion_Cliente = ""
        Cabecera.Tel_Fijo_Envio = ""
        Cabecera.Tel_Movil_Envio = ""
        Cabecera.CIF_Cliente = ""
        Cabecera.TipoDocumento_Cliente = 0 ' tipo de doc del Cliente para nuevo sii 2017
        Cabecera.PaisResidencia_Cliente = 0 'Residente en España 2017
        Cabecera.Email_Cliente = ""
        Cabecera.Provincia_Cliente = ""
        Cabecera.Pais_Cliente = ""
        Cabecera.SubCliente = 0
        Cabecera.Nombre_SubCliente = ""
        Cabecera.Codigo_Cliente_Pago = 0

        Cabecera.Total_Lineas = 0
        Cabecera.Recargo_Pct = 0
        Cabecera.Recargo_Base = 0
        Cabecera.Recargo_Importe = 0
        Cabecera.Dto_Pct = 0
        Cabecera.Dto_Base = 0
        Cabecera.Dto_Importe = 0

        Cabecera.Codigo_IVA1 = 0
        Cabecera.Codigo_IVA2 = 0
        Cabecera.Codigo_IVA3 = 0
        Cabecera.Codigo_IVA4 = 0
        Cabecera.Codigo_IVA5 = 0
        Cabecera.IVA1 = 0
        Cabecera.IVA2 = 0
        Cabecera.IVA3 = 0
        Cabecera.IVA4 = 0
        Cabecera.IVA5 = 0
        Cabecera.Base1 = 0
        Cabecera.Base2 = 0
        Cabecera.Base3 = 0
        Cabecera.Base4 = 0
        Cabecera.Base5 = 0
        Cabecera.Importe_IVA1 = 0
        Cabecera.Importe_IVA2 = 0
        Cabecera.Importe_IVA3 = 0
        Cabecera.Importe_IVA4 = 0
        Cabecera.Importe_IVA5 = 0

        Cabecera.Total_Documento = 0
        Cabecera.Propina = 0
        Cabecera.Total_Con_Propina = 0
        ' Prices count as VAT-inclusive until a source supplies its own flag. CargarDesdeComandas
        ' takes the flag from the order, and FacturarAlbaranes takes it from the first delivery
        ' note.
        Cabecera.IVA_Incluido = True
        Cabecera.Turno = 1
        Cabecera.Hora_Apertura = zSQL.FechaMinima
        Cabecera.Hora_Cierre = zSQL.FechaMinima
        Cabecera.Empleado_Apertura = 0
        Cabecera.Empleado_Cierre = 0
        Cabecera.Origen_Comanda = 0
        Cabecera.Repartidor = 0
        Cabecera.Hora_Salida_Repartidor = zSQL.FechaMinima
        Cabecera.Hora_Llegada_Repartidor = zSQL.FechaMinima
        Cabecera.Num_Comanda_SD = 0
        Cabecera.Num_Impresiones = 0
        Cabecera.Salon = 0
        Cabecera.Mesa = 0
        Cabecera.Ticket_Aparcado = 0
        Cabecera.Taburete = 0
        Cabecera.Comensales = 0
        Cabecera.Num_Habitacion_Hotel = ""
        Cabecera.Importe_Entregado = 0
        Cabecera.Cambio = 0
        Cabecera.Pendiente = False
        Cabecera.Numero_Articulos = 0
        Cabecera.Total_Puntos = 0
        Cabecera.Total_Puntos_Regalo = 0
        Cabecera.Importe_Pago_Puntos = 0
        Cabecera.Puntos_Acumulados = 0
        Cabecera.Num_Comanda_Cocina = 0
        Cabecera.Abonado = False
        Cabecera.Facturado = False
        Cabecera.Num_Documento_Facturado = 0
        Cabecera.TPV_Documento_Facturado = 0
        Cabecera.Fecha_Documento_Facturado = zSQL.FechaMinima
        Cabecera.Rectificada = False
        Cabecera.Tipo_Fra_Rectificada = 0
        Cabecera.Numero_Fra_Rectificada = 0
        Cabecera.Fecha_Fra_Rectificada = zSQL.FechaMinima
        Cabecera.Fra_Rectificada = ""
        Cabecera.Personal = False
        Cabecera.Regalo = False
        Cabecera.Tipo_Vip = 0
        Cabecera.Nota_Cabecera1 = ""
        Cabecera.Nota_Cabecera2 = ""
        Cabecera.Nota_Cabecera3 = ""
        Cabecera.Servicio_Domicilio = False
        Cabecera.Slip = False
        Cabecera.Saldo_Tarjeta = 0
        Cabecera.Motivo_Abono = ""
        Cabecera.Cerrado_Desde_Handy = False
        Cabecera.Total_PMC = 0
        Cabecera.Total_UPC = 0
        Cabecera.Referencia_Visa = ""
        Cabecera.DevoluIVA = False
        Cabecera.DevoluIVA_Id = ""
        Cabecera.DevoluIVA_Emitido = False

        Cabecera.CadenaBalanzaBDP = ""
        Cabecera.Inet_Ticket = 0
        Cabecera.Inet_Clave = ""
        Cabecera.Inet_Minutos = 0
        Cabecera.Inet_Usuario = ""

        ' The header GUIDs start at zGUID.VALOR_NULO, but GUID_Localizador is a text column and
        ' starts at "" instead.
        Cabecera.GUID_Cabecera = zGUID.VALOR_NULO
        Cabecera.GUID_Descuento = zGUID.VALOR_NULO
        Cabecera.GUID_Recargo = zGUID.VALOR_NULO
        Cabecera.GUID_Localizador = ""
        Cabecera.CRC = 0
        Cabecera.SuTurno = 0
        Cabecera.Jalsavelnda = False
        Cabecera.NMT_Usuario = ""

        Cabecera.Total_Documento_Divisas_Gibraltar = 0
        Cabecera.Total_Entregado_Divisas_Gibraltar = 0
        Cabecera.Cambio_Divisas_Gibraltar = 0

        Cabecera.Weblink = False
        Cabecera.Fecha_Sistema = zSQL.FechaMinima

        Cabecera.NumImpresiones_Comprobante = 0
        Cabecera.CodigoRecever = ""

        Cabecera.IdWeblink = 0
        Cabecera.IdMarketplace = ""

        Cabecera.Market = 0
        Cabecera.MarketName = ""

        Cabecera.ControlFiscalIdentificativo = ""
        Cabecera.ControlFiscalIdentificativo1 = ""
        Cabecera.ControlFiscalIdentificativo2 = ""
        Cabecera.ControlFiscalQR = ""
        Cabecera.DocumentoEnviado_WebLink = False
        Cabecera.Comanda_Weblink = 0
        Cabecera.QrRecever = ""
        Cabecera.CodigoInformativo = ""
        Cabecera.AbonoPorTraspasoHotel = False
        Cabecera.Serie_Documento_Abonado = ""
        Cabecera.Numero_Documento_Abonado = 0
        Cabecera.Fecha_Documento_Abonado = zSQL.FechaMinima
        Cabecera.Serie_Documento_Abono = ""
        Cabecera.Numero_Documento_Abono = 0
        Cabecera.Fecha_Documento_Abono = zSQL.FechaMinima
        Cabecera.FacturacionBloqueada = False
        Cabecera.LoyaltyClientId = ""
        Cabecera.LoyaltyDiscountsIds = ""
        Cabecera.VendedorNIF = ""

    End Sub

#End Region

    ''' <summary>
    ''' Turns this object into a credit note of pAvoid that records refunds instead of the source's
    ''' payments. It is filled from pAvoid through zDatos.CopiaMtoParaEditar and moved to the new
    ''' key. Every amount is negated, the copied payments are deleted, and one negative payment is
    ''' added per entry of Lineas. Returns "" on success, or the Traduc(21511) text when pAvoid is
    ''' missing or empty. Nothing is saved here.
    ''' </summary>
    Public Function GenerarAbonoConPagos(ByVal pAvoid As DocumentoVenta, ByVal Lineas As List(Of PaymentMethodAmount),
                                     ByVal Serie As String, ByVal Numero As Decimal, ByVal Fecha As Date, ByVal Turno As Integer,
                                     ByVal Motivo As String, ByVal Empleado As Decimal, ByVal RecTotalSumados As Decimal, ByVal RecImporteSumados As Decimal, ByVal DtoTotalSumados As Decimal) As String


        ' The check runs before Nuevo, so on this early return the object is left as it was.
        If pAvoid Is Nothing OrElse Not pAvoid.HayDatos() Then
            Return Traduc(21511)
        End If

        ' Nuevo runs before CopiaMtoParaEditar fills this object from pAvoid.
        ' CambiarClavePrincipal then moves the document to Serie and Numero, which is why
        ' Numero_Documento is built from .Serie and .Numero right after.
        MyBase.Nuevo()
        zDatos.CopiaMtoParaEditar(Me, pAvoid)

        MyBase.CambiarClavePrincipal(Serie, Numero)

        With Cabecera
            .Numero_Documento = NumeroDocumento(.Serie, .Numero)

            .Fecha = Fecha
            .Fecha_Sistema = Date.Today
            .Turno = Turno
            .Empleado_Apertura = Empleado
            .Empleado_Cierre = Empleado
            ' Every amount and count of the header is negated, so the credit note mirrors the
            ' source. A Total_Documento of 25.40 becomes -25.40, and Numero_Articulos 3 becomes
            ' -3. Puntos_Acumulados is the exception: it is set to 0 instead of negated.
            .Base1 *= -1
            .Base2 *= -1
            .Base3 *= -1
            .Base4 *= -1
            .Base5 *= -1
            .Importe_IVA1 *= -1
            .Importe_IVA2 *= -1
            .Importe_IVA3 *= -1
            .Importe_IVA4 *= -1
            .Importe_IVA5 *= -1
            .Recargo_Base *= -1
            .Recargo_Importe *= -1
            .Dto_Base *= -1
            .Dto_Importe *= -1
            .Total_Lineas *= -1
            .Total_Documento *= -1
            .Propina *= -1
            .Total_Con_Propina *= -1
            .Total_Documento_Divisas_Gibraltar *= -1
            .Total_Entregado_Divisas_Gibraltar *= -1
            .Cambio_Divisas_Gibraltar *= -1
            .Numero_Articulos *= -1
            .Comensales *= -1
            .Total_Puntos *= -1
            .Total_Puntos_Regalo *= -1
            .Importe_Pago_Puntos *= -1
            .Puntos_Acumulados = 0
            .Total_PMC *= -1
            .Total_UPC *= -1
            ' The fiscal signature fields belong to the source, so they are blanked here.
            ' AsignaResultadoFirma is the member that writes them for a document.
            .ControlFiscalIdentificativo = ""
            .ControlFiscalIdentificativo1 = ""
            .ControlFiscalIdentificativo2 = ""
            .ControlFiscalQR = ""

            'Así se queda como que no se ha pagado la comanda
            ArchivarPagosAbono()

            Dim X As PaymentMethodAmount
            ' Each entry of Lineas becomes one payment with its sign flipped, so 12.00 is stored
            ' as -12.00, and MovimientoPago sets Devolucion 1 because the amount is below zero.
            ' This path keys the payment by _paymentMethod.Codigo, while CargarDesdeComandas and
            ' RedistribuirPagos use FormaPago_Destino. The entries are added after the copied
            ' payments were deleted, so only these refunds remain.
            For Each X In Lineas
                Dim Indice As Decimal = X._paymentMethod.Codigo
                Dim Importe As Decimal = -X._amount

                MovimientoPago(Indice, Importe, .Fecha, .Terminal, False, False, "", EstadosCobros.Realizado, 0, 0, 0, "", TicketStatus.Open)
            Next

            .Num_Impresiones = 0
            .Importe_Entregado = 0
            .Cambio = 0

            ' Apertura takes the day of Fecha with the current clock time, so a credit note dated
            ' on an earlier day still records the time it was made. Cierre is the same instant.
            Dim Ahora As Date = Date.Now
            .Hora_Apertura = New DateTime(.Fecha.Year, .Fecha.Month, .Fecha.Day, Ahora.Hour, Ahora.Minute, Ahora.Second)
            .Hora_Cierre = .Hora_Apertura

            .Motivo_Abono = zRutinas.Left(Motivo, 40)
            .DevoluIVA_Emitido = False

            ' The header GUIDs and the locator are kept from the source, while each line's
            ' GUID_Item and GUID_Descuento are reset below. The credit note therefore shares
            ' header identifiers with pAvoid but no line identifiers.
            .GUID_Cabecera = pAvoid.Cabecera.GUID_Cabecera
            .GUID_Descuento = pAvoid.Cabecera.GUID_Descuento
            .GUID_Recargo = pAvoid.Cabecera.GUID_Recargo
            .GUID_Localizador = pAvoid.Cabecera.GUID_Localizador

            ' The credited document is recorded by series, number and its Fecha_Sistema, the day
            ' it was saved, not its business Fecha.
            .Serie_Documento_Abonado = pAvoid.Cabecera.Serie
            .Numero_Documento_Abonado = pAvoid.Cabecera.Numero
            .Fecha_Documento_Abonado = pAvoid.Cabecera.Fecha_Sistema

            ' Both delivery times equal Hora_Cierre, so the credit note shows no delivery
            ' interval.
            .Hora_Salida_Repartidor = .Hora_Cierre
            .Hora_Llegada_Repartidor = .Hora_Salida_Repartidor

            ' Each line table is walked: the line date moves to the credit note's Fecha, and the
            ' units and totals are negated. Unit prices such as Precio and the discount
            ' percentages stay positive, so the sign sits in Unidades and the totals. Lin(1) to
            ' Lin(7) must be linked, as Select is called on each without a check.
            For Each R As DataRow In Lin(1).Select()
                With DirectCast(R, DsDocumentos.Documentos_LineasRow)

                    .Fecha = Cabecera.Fecha
                    .Unidades *= -1
                    .Uds_Proporcion *= -1
                    .Dto1_Importe *= -1
                    .Dto2_Importe *= -1
                    .Suplemento *= -1

                    .Total_Sin_Dto_Linea *= -1
                    .Total_Linea *= -1
                    .Total_Con_Rec_Dto *= -1
                    .Total_Con_Rec_Dto_Stock *= -1
                    .Total_Real_Linea *= -1

                    .Base *= -1
                    .Importe_IVA *= -1

                    .Total_Base_Comb_Con_Rec_Dto *= -1
                    .Total_Base_Comb_Con_Rec_Dto_Stock *= -1
                    .Total_Base_Comb_Real_Linea *= -1
                    .Total_Aux_Comb_Con_Rec_Dto *= -1
                    .Total_Aux_Comb_Con_Rec_Dto_Stock *= -1
                    .Total_Aux_Comb_Real_Linea *= -1

                    .Total_Puntos_Linea *= -1
                    .Total_Puntos_Regalo *= -1

                    .GUID_Item = zGUID.VALOR_NULO
                    .GUID_Descuento = zGUID.VALOR_NULO

                End With
            Next

            For Each R As DataRow In Lin(2).Select()
                With DirectCast(R, DsDocumentos.Documentos_MenusRow)
                    .Fecha = Cabecera.Fecha
                    .Unidades *= -1
                    .Total_Con_Rec_Dto *= -1
                    .GUID_Item = zGUID.VALOR_NULO
                End With
            Next

            For Each R As DataRow In Lin(3).Select()
                With DirectCast(R, DsDocumentos.Documentos_FastfoodRow)
                    .Fecha = Cabecera.Fecha
                    .Unidades *= -1
                    .Total_Con_Rec_Dto *= -1
                    .GUID_Item = zGUID.VALOR_NULO
                End With
            Next

            For Each R As DataRow In Lin(4).Select()
                With DirectCast(R, DsDocumentos.Documentos_SuplementosRow)
                    .Fecha = Cabecera.Fecha
                    .Unidades *= -1
                    .Total_Linea *= -1
                    .Total_Con_Rec_Dto *= -1
                    .Total_Real_Linea *= -1
                    .Uds_Proporcion *= -1
                    .Puntos_Regalo *= -1
                    .GUID_Item = zGUID.VALOR_NULO
                End With
            Next

            For Each R As DataRow In Lin(5).Select()
                With DirectCast(R, DsDocumentos.Documentos_TratamientosRow)
                    .Fecha = Cabecera.Fecha
                    .Unidades *= -1
                    .Total_Linea *= -1
                    .Total_Con_Rec_Dto *= -1
                End With
            Next

            ' Lots and serials keep their Lot and N_Serie values, and only the units change sign,
            ' so a serial sold once shows -1 here.
            For Each R As DataRow In Lin(6).Select()
                With DirectCast(R, DsDocumentos.Documentos_LotesNSerieRow)
                    .Fecha = Cabecera.Fecha
                    .Unidades *= -1
                End With
            Next

            For Each R As DataRow In Lin(7).Select()
                With DirectCast(R, DsDocumentos.Documentos_PacksRow)
                    .Fecha = Cabecera.Fecha
                    .Unidades *= -1
                    .Total_Linea *= -1
                    .Total_Con_Rec_Dto *= -1
                    .GUID_Item = zGUID.VALOR_NULO
                End With
            Next
        End With
        ' Returns "" for success. The document has not been saved at this point, so storing it is
        ' left to the caller.
        Return ""
    End Function

    ''' <summary>
    ''' Makes this object a credit note of pAbono with the same negation as GenerarAbonoConPagos.
    ''' Unlike that method, it keeps whatever payment rows the fill left and does not change the
    ''' line dates. It then records the credit in the cash closing, marks pAbono as credited and
    ''' saves it, and runs the fiscal check. Returns that check's message, or "" when the check
    ''' passes.
    ''' </summary>
    Public Function GenerarAbonoConLineas(ByVal pAbono As DocumentoVenta, ByVal pDocumento As DocumentHeader, ByVal Serie As String, ByVal Numero As Decimal,
                              ByVal Fecha As Date, ByVal Turno As Integer, ByVal Motivo As String, ByVal Empleado As Decimal, ByVal LaProgramacion As Boolean,
                              ByVal RecTotalSumados As Decimal, ByVal RecImporteSumados As Decimal, ByVal DtoTotalSumados As Decimal,
                              ByVal ImporteCierre1 As Decimal, ByVal ImporteCierre2 As Decimal, ByVal ImporteCierre3 As Decimal) As String


        If pAbono Is Nothing OrElse Not pAbono.HayDatos() Then
            Return Traduc(21511)
        End If

        MyBase.Nuevo()
        zDatos.CopiaMtoParaEditar(Me, pAbono)

        MyBase.CambiarClavePrincipal(Serie, Numero)

        With Cabecera
            .Numero_Documento = NumeroDocumento(.Serie, .Numero)

            .Fecha = Fecha
            .Fecha_Sistema = Date.Today
            .Turno = Turno
            .Empleado_Apertura = Empleado
            .Empleado_Cierre = Empleado
            .Base1 *= -1
            .Base2 *= -1
            .Base3 *= -1
            .Base4 *= -1
            .Base5 *= -1
            .Importe_IVA1 *= -1
            .Importe_IVA2 *= -1
            .Importe_IVA3 *= -1
            .Importe_IVA4 *= -1
            .Importe_IVA5 *= -1
            .Recargo_Base *= -1
            .Recargo_Importe *= -1
            .Dto_Base *= -1
            .Dto_Importe *= -1
            .Total_Lineas *= -1
            .Total_Documento *= -1
            .Propina *= -1
            .Total_Con_Propina *= -1
            .Total_Documento_Divisas_Gibraltar *= -1
            .Total_Entregado_Divisas_Gibraltar *= -1
            .Cambio_Divisas_Gibraltar *= -1
            .Numero_Articulos *= -1
            .Comensales *= -1
            .Total_Puntos *= -1
            .Total_Puntos_Regalo *= -1
            .Importe_Pago_Puntos *= -1
            .Puntos_Acumulados = 0
            .Total_PMC *= -1
            .Total_UPC *= -1
            ' The print count, the amount handed over and the change restart at 0 for the new
            ' document.
            .Num_Impresiones = 0
            .Importe_Entregado = 0
            .Cambio = 0

            Dim Ahora As Date = Date.Now
            .Hora_Apertura = New DateTime(.Fecha.Year, .Fecha.Month, .Fecha.Day, Ahora.Hour, Ahora.Minute, Ahora.Second)
            .Hora_Cierre = .Hora_Apertura

            .Motivo_Abono = zRutinas.Left(Motivo, 40)

            .DevoluIVA_Emitido = False

            .GUID_Cabecera = pAbono.Cabecera.GUID_Cabecera
            .GUID_Descuento = pAbono.Cabecera.GUID_Descuento
            .GUID_Recargo = pAbono.Cabecera.GUID_Recargo
            .GUID_Localizador = pAbono.Cabecera.GUID_Localizador

            .Serie_Documento_Abonado = pAbono.Cabecera.Serie
            .Numero_Documento_Abonado = pAbono.Cabecera.Numero
            .Fecha_Documento_Abonado = pAbono.Cabecera.Fecha_Sistema

            .ControlFiscalIdentificativo = ""
            .ControlFiscalIdentificativo1 = ""
            .ControlFiscalIdentificativo2 = ""
            .ControlFiscalQR = ""

            ' Unlike GenerarAbonoConPagos, line Fecha is not set here. The lines keep the source's
            ' dates while the header takes Fecha.
            For Each R As DataRow In Lin(1).Select()
                With DirectCast(R, DsDocumentos.Documentos_LineasRow)
                    .Unidades *= -1
                    .Uds_Proporcion *= -1
                    .Dto1_Importe *= -1
                    .Dto2_Importe *= -1
                    .Suplemento *= -1
                    .Total_Sin_Dto_Linea *= -1
                    .Total_Linea *= -1
                    .Total_Con_Rec_Dto *= -1
                    .Total_Con_Rec_Dto_Stock *= -1
                    .Total_Real_Linea *= -1
                    .Base *= -1
                    .Importe_IVA *= -1
                    .Total_Base_Comb_Con_Rec_Dto *= -1
                    .Total_Base_Comb_Con_Rec_Dto_Stock *= -1
                    .Total_Base_Comb_Real_Linea *= -1
                    .Total_Aux_Comb_Con_Rec_Dto *= -1
                    .Total_Aux_Comb_Con_Rec_Dto_Stock *= -1
                    .Total_Aux_Comb_Real_Linea *= -1
                    .Total_Puntos_Linea *= -1
                    .Total_Puntos_Regalo *= -1
                    .GUID_Item = zGUID.VALOR_NULO
                    .GUID_Descuento = zGUID.VALOR_NULO
                End With
            Next

            For Each R As DataRow In Lin(2).Select()
                With DirectCast(R, DsDocumentos.Documentos_MenusRow)
                    .Unidades *= -1
                    .Total_Con_Rec_Dto *= -1
                    .GUID_Item = zGUID.VALOR_NULO
                End With
            Next

            For Each R As DataRow In Lin(3).Select()
                With DirectCast(R, DsDocumentos.Documentos_FastfoodRow)
                    .Unidades *= -1
                    .Total_Con_Rec_Dto *= -1
                    .GUID_Item = zGUID.VALOR_NULO
                End With
            Next

            For Each R As DataRow In Lin(4).Select()
                With DirectCast(R, DsDocumentos.Documentos_SuplementosRow)
                    .Unidades *= -1
                    .Total_Linea *= -1
                    .Total_Con_Rec_Dto *= -1
                    .Total_Real_Linea *= -1
                    .Uds_Proporcion *= -1
                    .Puntos_Regalo *= -1
                    .GUID_Item = zGUID.VALOR_NULO
                End With
            Next

            For Each R As DataRow In Lin(5).Select()
                With DirectCast(R, DsDocumentos.Documentos_TratamientosRow)
                    .Unidades *= -1
                    .Total_Linea *= -1
                    .Total_Con_Rec_Dto *= -1
                End With
            Next

            For Each R As DataRow In Lin(6).Select()
                With DirectCast(R, DsDocumentos.Documentos_LotesNSerieRow)
                    .Unidades *= -1
                End With
            Next

            For Each R As DataRow In Lin(7).Select()
                With DirectCast(R, DsDocumentos.Documentos_PacksRow)
                    .Unidades *= -1
                    .Total_Linea *= -1
                    .Total_Con_Rec_Dto *= -1
                    .GUID_Item = zGUID.VALOR_NULO
                End With
            Next

            ' The steps run in this order: the cash-closing entry with ImporteCierre1 to 3, then
            ' pAbono set to Abonado and saved through Grabar, then the fiscal check. A message
            ' from ComprobarControlFiscal is therefore returned after pAbono has already been
            ' saved as credited.
            CashClosing.RegistrarAbono(Me, ImporteCierre1, ImporteCierre2, ImporteCierre3)
            pAbono.ActualizarDocumentoAbonado()

            Dim sMensajeError As String
            ' An empty result is read as success; any other text is handed back to the caller as
            ' the error.
            sMensajeError = AppSettings.ComprobarControlFiscal(Me, Nothing)
            If sMensajeError <> "" Then
                Return sMensajeError
            End If
        End With

        Return ""
    End Function

    ''' <summary>
    ''' Makes this object a copy of pComanda under a new Serie and Numero, with amounts not negated.
    ''' It is linked both to the credited pComanda (the _Abonado fields) and to the credit note
    ''' pAbono (the _Abono fields). The customer comes from pCliente or pclag, and the loyalty data
    ''' and VendedorNIF come from pAbono. Unlike the two credit methods, nothing checks pComanda or
    ''' pAbono for Nothing or empty data.
    ''' </summary>
    Public Function AsignarAbonoDeDocumento(ByVal pComanda As DocumentoVenta, ByVal pAbono As DocumentoVenta, ByVal Serie As String, ByVal Numero As Decimal,
                                ByVal Fecha As Date, ByVal Turno As Integer, ByVal Empleado As Decimal,
                                ByVal pCliente As ClientDbDocument, ByVal pclag As PassThroughClientDocument.DatosClienteDePaso) As String


        MyBase.Nuevo()
        zDatos.CopiaMtoParaEditar(Me, pComanda)

        MyBase.CambiarClavePrincipal(Serie, Numero)


        With Cabecera
            .Numero_Documento = NumeroDocumento(.Serie, .Numero)

            .Fecha = Fecha
            .Fecha_Sistema = Date.Today

            .Turno = Turno
            .Empleado_Apertura = Empleado
            .Empleado_Cierre = Empleado

            .Num_Impresiones = 0
            ' Abonado is cleared, so whatever the copied header held, the new document starts as
            ' not credited.
            .Abonado = False

            .ControlFiscalIdentificativo = ""
            .ControlFiscalIdentificativo1 = ""
            .ControlFiscalIdentificativo2 = ""
            .ControlFiscalQR = ""
            Dim Ahora As Date = Date.Now
            .Hora_Apertura = New DateTime(.Fecha.Year, .Fecha.Month, .Fecha.Day, Ahora.Hour, Ahora.Minute, Ahora.Second)
            .Hora_Cierre = .Hora_Apertura

            .GUID_Cabecera = pComanda.Cabecera.GUID_Cabecera
            .GUID_Descuento = pComanda.Cabecera.GUID_Descuento
            .GUID_Recargo = pComanda.Cabecera.GUID_Recargo
            .GUID_Localizador = pComanda.Cabecera.GUID_Localizador

            .Serie_Documento_Abonado = pComanda.Cabecera.Serie
            .Numero_Documento_Abonado = pComanda.Cabecera.Numero
            .Fecha_Documento_Abonado = pComanda.Cabecera.Fecha_Sistema

            .Serie_Documento_Abono = pAbono.Cabecera.Serie
            .Numero_Documento_Abono = pAbono.Cabecera.Numero
            .Fecha_Documento_Abono = pAbono.Cabecera.Fecha_Sistema

            .LoyaltyClientId = pAbono.Cabecera.LoyaltyClientId
            .LoyaltyDiscountsIds = pAbono.Cabecera.LoyaltyDiscountsIds

            .VendedorNIF = pAbono.Cabecera.VendedorNIF

            ' pclag is read whenever pCliente is Nothing, so one of the two must be supplied. Both
            ' branches reset Codigo_Cliente_Pago and Codigo_Cliente_Jalterix to 0.
            If Not pCliente Is Nothing Then
                .Codigo_Cliente = pCliente.BaseAmount
                .Nombre_Cliente = pCliente.CustomerCode
                .Nombre_Fiscal_Largo = pCliente.CustomerName
                .Direccion_Cliente = pCliente.CustomerAddress
                .CP_Cliente = pCliente.CustomerCity
                .Poblacion_Cliente = pCliente.CustomerTaxId
                .CIF_Cliente = pCliente.PaymentMethod
                .TipoDocumento_Cliente = pCliente.DiscountRate
                .PaisResidencia_Cliente = pCliente.PaymentTermDays
                .Tel_Fijo_Envio = pCliente.SeriesCode
                .Tel_Movil_Envio = pCliente.DocumentNumber
                .Email_Cliente = pCliente.OperatorCode
                .Provincia_Cliente = pCliente.CustomerPhone
                .Pais_Cliente = pCliente.CustomerEmail
                .Codigo_Cliente_Pago = 0
                .Codigo_Cliente_Jalterix = 0
                .SubCliente = pCliente.AdjustedAmount
                .Nombre_SubCliente = pCliente.AdjustmentReason
            Else
                .Codigo_Cliente = pclag.Codigo
                .Nombre_Cliente = pclag.Nombre
                .Nombre_Fiscal_Largo = pclag.NombreFiscalLargo
                .Direccion_Cliente = pclag.Direccion
                .CP_Cliente = pclag.CodigoPostal
                .Poblacion_Cliente = pclag.Poblacion
                .CIF_Cliente = pclag.CIF
                .TipoDocumento_Cliente = pclag.TipoDocumento
                .PaisResidencia_Cliente = pclag.PaisResidencia
                .Tel_Fijo_Envio = ""
                .Tel_Movil_Envio = ""
                .Email_Cliente = ""
                .Provincia_Cliente = ""
                .Pais_Cliente = ""
                .Codigo_Cliente_Pago = 0
                .Codigo_Cliente_Jalterix = 0
                .SubCliente = 0
                .Nombre_SubCliente = ""
            End If

            ' Línea de documentos
            For Each R As DataRow In Lin(1).Select()
                ' Every line table, and below it the payment table (Fecha_Pago), takes the new
                ' Fecha. All of Lin(1) to Lin(8) must therefore be linked.
                With DirectCast(R, DsDocumentos.Documentos_LineasRow)
                    .Fecha = Cabecera.Fecha
                End With
            Next

            For Each R As DataRow In Lin(2).Select()
                With DirectCast(R, DsDocumentos.Documentos_MenusRow)
                    .Fecha = Cabecera.Fecha
                End With
            Next

            For Each R As DataRow In Lin(3).Select()
                With DirectCast(R, DsDocumentos.Documentos_FastfoodRow)
                    .Fecha = Cabecera.Fecha
                End With
            Next

            For Each R As DataRow In Lin(4).Select()
                With DirectCast(R, DsDocumentos.Documentos_SuplementosRow)
                    .Fecha = Cabecera.Fecha
                End With
            Next

            For Each R As DataRow In Lin(5).Select()
                With DirectCast(R, DsDocumentos.Documentos_TratamientosRow)
                    .Fecha = Cabecera.Fecha
                End With
            Next

            For Each R As DataRow In Lin(6).Select()
                With DirectCast(R, DsDocumentos.Documentos_LotesNSerieRow)
                    .Fecha = Cabecera.Fecha
                End With
            Next

            For Each R As DataRow In Lin(7).Select()
                With DirectCast(R, DsDocumentos.Documentos_PacksRow)
                    .Fecha = Cabecera.Fecha

                End With
            Next

            ' The payments are kept as copied; only their date moves to Fecha.
            For Each R As DataRow In Lin(8).Select()
                With DirectCast(R, DsDocumentos.Documentos_PagosRow)
                    .Fecha_Pago = Cabecera.Fecha
                End With
            Next

            ' Unlike GenerarAbonoConLineas, nothing is saved before this check, so an error leaves
            ' pComanda and pAbono untouched by this method.
            Dim SsMensajeError As String = AppSettings.ComprobarControlFiscal(Me, Nothing)
            If SsMensajeError <> "" Then
                Return SsMensajeError
            End If

        End With

        Return ""
    End Function


    ''' <summary>
    ''' Fills the header and every child table of this new document from Comanda and from
    ''' pDocumento's closing data. Comanda and DatosCliente must be set first, as CreateDocument
    ''' does. The order is fixed: header fields, payments, lines with their sub-rows and
    ''' supplements, header discount and surcharge, the total rebuild, the pending state, and
    ''' finally ComprobarPrecios, which needs those totals.
    ''' </summary>
    Public Sub CargarDesdeComandas(ByVal pDocumento As DocumentHeader, ByVal Terminal As Decimal,
                              ByVal Serie As String, ByVal Numero As Decimal,
                              ByVal Fecha As Date, ByVal Turno As Integer,
                              ByVal Cerrado_Desde_Handy As Boolean, ByVal Empleado As Decimal)

        Cabecera.Tipo = CInt(pDocumento.DocumentType)
        Cabecera.Numero = Numero
        Cabecera.Terminal = Terminal
        Cabecera.Fecha = Fecha
        Cabecera.Fecha_Sistema = Date.Today
        Cabecera.Serie = Serie

        ' Numero 0 leaves the document unnumbered; Numero_Documento then holds the Traduc(7150)
        ' text instead of a formatted number.
        If Numero <> 0 Then
            Cabecera.Numero_Documento = NumeroDocumento(Cabecera.Serie, Cabecera.Numero)
        Else
            Cabecera.Numero_Documento = Traduc(7150)
        End If

        Cabecera.Nombre_Cliente = Comanda.Cabecera.Nombre_Cliente
        Cabecera.Nombre_Fiscal_Largo = Comanda.Cabecera.Nombre_Fiscal_Largo
        Cabecera.Codigo_Calle_Cliente = Comanda.Cabecera.Codigo_Calle_Entrega
        Cabecera.Direccion_Cliente = Comanda.Cabecera.Direccion_Entrega
        Cabecera.Numero_Puerta_Cliente = Comanda.Cabecera.Numero_Puerta_Entrega
        Cabecera.CP_Cliente = Comanda.Cabecera.CP_Cliente
        Cabecera.Poblacion_Cliente = Comanda.Cabecera.Poblacion_Cliente
        Cabecera.Provincia_Cliente = Comanda.Cabecera.Provincia_Cliente
        Cabecera.Pais_Cliente = Comanda.Cabecera.Pais_Cliente
        Cabecera.Tel_Fijo_Envio = Comanda.Cabecera.Tel_Fijo_Cliente
        Cabecera.Tel_Movil_Envio = Comanda.Cabecera.Tel_Movil_Cliente
        Cabecera.Email_Cliente = Comanda.Cabecera.Email_Cliente
        Cabecera.CIF_Cliente = Comanda.Cabecera.CIF_Cliente
        Cabecera.TipoDocumento_Cliente = Comanda.Cabecera.TipoDocumento_Cliente
        Cabecera.PaisResidencia_Cliente = Comanda.Cabecera.PaisResidencia_Cliente
        Cabecera.Codigo_Zona = Comanda.Cabecera.Codigo_Zona
        Cabecera.SubCliente = Comanda.Cabecera.SubCliente
        Cabecera.Nombre_SubCliente = Comanda.Cabecera.Nombre_SubCliente
        Cabecera.Codigo_Cliente_Pago = Comanda.Cabecera.Codigo_Cliente_Pago
        Cabecera.Codigo_Cliente_Jalterix = Comanda.Cabecera.Codigo_Cliente_Jalterix

        ' For an order of Tipo 2, the customer code comes from Codigo_Cliente_SD, and further down
        ' Num_Comanda_SD and Servicio_Domicilio are set from it. Other order types use
        ' Codigo_Cliente. A code of -1 from either source is stored as 0.
        If Comanda.Cabecera.Tipo <> 2 Then
            Cabecera.Codigo_Cliente = Comanda.Cabecera.Codigo_Cliente
        Else
            Cabecera.Codigo_Cliente = Comanda.Cabecera.Codigo_Cliente_SD
        End If

        If Cabecera.Codigo_Cliente = -1 Then Cabecera.Codigo_Cliente = 0

        'Si llega un nuevo cliente, se actualiza la info
        If DatosCliente.HasCustomer Then
            ' Only these eight fields are replaced. The street number, phones, email, province,
            ' country and sub-customer stay as copied from the order.
            Cabecera.Nombre_Cliente = DatosCliente.CustomerCode
            Cabecera.Nombre_Fiscal_Largo = DatosCliente.CustomerName
            Cabecera.Direccion_Cliente = DatosCliente.CustomerAddress
            Cabecera.CP_Cliente = DatosCliente.CustomerCity
            Cabecera.Poblacion_Cliente = DatosCliente.CustomerTaxId
            Cabecera.CIF_Cliente = DatosCliente.PaymentMethod
            Cabecera.TipoDocumento_Cliente = DatosCliente.DiscountRate
            Cabecera.PaisResidencia_Cliente = DatosCliente.PaymentTermDays
        End If

        ' A non-empty PrintFooterText turns DevoluIVA on, with that text as its id. An empty or
        ' Nothing text turns it off. DevoluIVA_Emitido always starts False.
        If String.IsNullOrEmpty(pDocumento.PrintFooterText) Then
            Cabecera.DevoluIVA = False
            Cabecera.DevoluIVA_Id = ""
        Else
            Cabecera.DevoluIVA = True
            Cabecera.DevoluIVA_Id = pDocumento.PrintFooterText
        End If
        Cabecera.DevoluIVA_Emitido = False

        Cabecera.Turno = Turno
        ' Opening time and opening employee come from the order. Closing time is the day of Fecha
        ' with the current clock time, and the closing employee is the Empleado argument.
        Cabecera.Hora_Apertura = Comanda.Cabecera.Hora_Apertura
        Dim Ahora As Date = Date.Now
        Cabecera.Hora_Cierre = New DateTime(Cabecera.Fecha.Year, Cabecera.Fecha.Month, Cabecera.Fecha.Day, Ahora.Hour, Ahora.Minute, Ahora.Second)

        Cabecera.Empleado_Apertura = Comanda.Cabecera.Empleado_Apertura
        Cabecera.Empleado_Cierre = Empleado

        Cabecera.Origen_Comanda = Comanda.Cabecera.Tipo
        Cabecera.Repartidor = Comanda.Cabecera.Repartidor

        Cabecera.Hora_Salida_Repartidor = Cabecera.Hora_Cierre
        Cabecera.Hora_Llegada_Repartidor = zSQL.FechaMinima
        If Comanda.Cabecera.Tipo = 2 Then
            Cabecera.Num_Comanda_SD = Comanda.Cabecera.Numero_Referencia
        Else
            Cabecera.Num_Comanda_SD = 0
        End If

        Cabecera.Num_Impresiones = 0
        Cabecera.Salon = Comanda.Cabecera.Salon_Barra
        Cabecera.Mesa = Comanda.Cabecera.Mesa
        Cabecera.Ticket_Aparcado = Comanda.Cabecera.Numero_Ticket_Aparcado
        Cabecera.Taburete = Comanda.Cabecera.Taburete
        Cabecera.Comensales = Comanda.Cabecera.Comensales
        Cabecera.Num_Habitacion_Hotel = If(pDocumento.PrintTitle, "")

        ' Necesitamos dos variables acumulativas para actualizar posteriormente el campo de Comandas_Lineas.PMC y Comandas_Lineas.UPC,
        ' ya que los importes de Ultimo_Precio_Compra y Costo medio incluyen el incremento de costes del Suplemento

        Dim Sup_Necesario_PMC As Decimal
        Dim Sup_Necesario_UPC As Decimal

        ' Payments come from one source only. When the order has any payment row, only the rows
        ' with Estado 0 are copied, and pDocumento.Lines is ignored even if no row has Estado 0.
        ' Without order payments, each entry of pDocumento.Lines becomes a Realizado payment under
        ' FormaPago_Destino.
        If Comanda.Lin(9).Select().Length > 0 Then
            For Each D As DataRow In Comanda.Lin(9).Select(String.Format("Estado = {0}", 0))
                Dim PCom As DsComandas.Comandas_PagosRow = DirectCast(D, DsComandas.Comandas_PagosRow)
                Dim PagoDoc As DsDocumentos.Documentos_PagosRow = DirectCast(Lin(8).NewRow, DsDocumentos.Documentos_PagosRow)
                With PagoDoc
                    ' Linea is the table's current maximum plus one, recomputed for each row, so
                    ' the payments are numbered in loop order.
                    .Linea = MyBase.Lineas_MaximoValorEntero(8) + 1
                    .Forma_Pago = PCom.Forma_Pago_Destino
                    .Importe_Pago = PCom.Importe
                    .Fecha_Pago = Cabecera.Fecha
                    .TPV_Pago = Cabecera.Terminal
                    .Pago_Aplazado = False
                    .Cobro_De_Remesa_Pago = False
                    .IdPago = PCom.IdPago
                    .Estado = PCom.Estado
                    .Empleado = PCom.Empleado
                    .Entregado = PCom.Entregado
                    .Cambio = PCom.Cambio
                    .MetaInfo = PCom.MetaInfo
                    .Origen = PCom.Origen
                    .Devolucion = PCom.Devolucion
                End With
                Lin(8).Rows.Add(PagoDoc)
            Next
        Else
            For Each Pago As PaymentMethodAmount In pDocumento?.Lines
                MovimientoPago(Pago._paymentMethod.FormaPago_Destino, Pago._amount, Cabecera.Fecha, Cabecera.Terminal, False, False, "", EstadosCobros.Realizado, 0, 0, 0, "", TicketStatus.Open)
            Next
        End If

        ' Applies when paying for every customer is active and some payment uses its FormaPago.
        ' Documents of Tipo 1 or 6 then get the opening employee as the closer as well, overriding
        ' the Empleado set above.
        If AppConfig.PagarATodosLosClientes.Activo Then
            If Lin(8).Select(String.Format("Forma_Pago = {0}", AppConfig.PagarATodosLosClientes.FormaPago)).Any Then
                If Cabecera.Tipo = 1 OrElse Cabecera.Tipo = 6 Then
                    'Si solo se paga comanda y la cuenta contiene el importe excluyente pagado
                    'El empleado es el mismo que paga y provoca el cierre
                    Cabecera.Empleado_Cierre = Cabecera.Empleado_Apertura
                End If
            End If
        End If

        Cabecera.Importe_Entregado = pDocumento.TipAmount
        Cabecera.Cambio = pDocumento.ChangeAmount
        Cabecera.Total_Entregado_Divisas_Gibraltar = pDocumento.ServiceCharge
        Cabecera.Cambio_Divisas_Gibraltar = pDocumento.RoundingAmount
        Cabecera.Numero_Articulos = Comanda.Cabecera.Total_Bultos
        Cabecera.Total_Puntos = Comanda.Cabecera.Puntos_Obtenidos
        Cabecera.Total_Puntos_Regalo = Comanda.Cabecera.Puntos_Regalo
        Cabecera.Importe_Pago_Puntos = pDocumento.SurchargeAmount
        Cabecera.Puntos_Acumulados = 0
        Cabecera.Num_Comanda_Cocina = Comanda.Cabecera.Num_Comanda_Cocina

        Cabecera.Abonado = False

        Cabecera.Facturado = False
        Cabecera.Num_Documento_Facturado = 0
        Cabecera.TPV_Documento_Facturado = 0
        Cabecera.Fecha_Documento_Facturado = zSQL.FechaMinima

        Cabecera.Rectificada = False
        Cabecera.Tipo_Fra_Rectificada = 0
        Cabecera.Numero_Fra_Rectificada = 0
        Cabecera.Fecha_Fra_Rectificada = zSQL.FechaMinima
        Cabecera.Fra_Rectificada = ""

        Cabecera.Personal = Comanda.Cabecera.Personal
        Cabecera.Regalo = Comanda.Cabecera.Regalo
        Cabecera.Tipo_Vip = Comanda.Cabecera.Tipo_Vip

        Cabecera.Nota_Cabecera1 = Comanda.Cabecera.Nota_Cabecera1
        Cabecera.Nota_Cabecera2 = Comanda.Cabecera.Nota_Cabecera2
        Cabecera.Nota_Cabecera3 = Comanda.Cabecera.Nota_Cabecera3

        ' Servicio_Domicilio is set before the line loop because each line copies it from the
        ' header.
        Cabecera.Servicio_Domicilio = (Comanda.Cabecera.Tipo = 2)
        Cabecera.Slip = False
        Cabecera.Cerrado_Desde_Handy = Cerrado_Desde_Handy

        Cabecera.Inet_Ticket = Comanda.Cabecera.Inet_Ticket
        Cabecera.Inet_Clave = Comanda.Cabecera.Inet_Clave
        Cabecera.Inet_Minutos = Comanda.Cabecera.Inet_Minutos
        Cabecera.Inet_Usuario = Comanda.Cabecera.Inet_Usuario

        Cabecera.GUID_Cabecera = Comanda.Cabecera.GUID_Cabecera
        Cabecera.GUID_Descuento = Comanda.Cabecera.GUID_Descuento
        Cabecera.GUID_Recargo = Comanda.Cabecera.GUID_Recargo
        Cabecera.GUID_Localizador = Comanda.Cabecera.GUID_Localizador

        Cabecera.SuTurno = Comanda.Cabecera.SuTurno


        Cabecera.Jalsavelnda = Comanda.Cabecera.Jalsavelnda
        Cabecera.NMT_Usuario = If(pDocumento.PrintNote, "")

        Cabecera.Weblink = False
        Cabecera.NumImpresiones_Comprobante = Comanda.Cabecera.Num_Impresiones
        Cabecera.CodigoRecever = ""
        Cabecera.QrRecever = ""
        Cabecera.IdWeblink = Comanda.Cabecera.IdWeblink
        Cabecera.IdMarketplace = Comanda.Cabecera.IdMarketplace
        Cabecera.Market = Comanda.Cabecera.Market
        Cabecera.MarketName = Comanda.Cabecera.MarketName
        Cabecera.Comanda_Weblink = Comanda.Cabecera.Weblink
        Cabecera.CodigoInformativo = Comanda.Cabecera.CodigoInformativo
        'LoyaltyId y Descuentos
        Cabecera.LoyaltyClientId = Comanda.Cabecera.LoyaltyClientId
        Cabecera.LoyaltyDiscountsIds = Comanda.Cabecera.LoyaltyDiscountsIds

        Cabecera.VendedorNIF = "" 'el campo vendedorNIF solo se enviara en el modulo de vendedor.

        Cabecera.ControlFiscalIdentificativo = ""
        Cabecera.ControlFiscalIdentificativo1 = ""
        Cabecera.ControlFiscalIdentificativo2 = ""
        Cabecera.ControlFiscalQR = ""

        ' IVA_Incluido is taken from the order here, before the lines, because each line's VAT
        ' split and IVA_Incluido read it. It is set again after the loop with the same value.
        Cabecera.IVA_Incluido = Comanda.Cabecera.IVA_Incluido

        ' Each order line becomes one document line with a new Linea (maximum plus one), not the
        ' order's own number. Sub-rows are looked up by the order's Linea and attached under the
        ' new one.
        For Each C As DataRow In Comanda.Lin(1).Select()
            Dim LCom As DsComandas.Comandas_LineasRow = DirectCast(C, DsComandas.Comandas_LineasRow)
            ' The supplement cost sums restart at 0 for each order line. ObtenerSuplementoPorLinea
            ' adds to them ByRef, and they are used once all the line's sub-rows are done.
            Sup_Necesario_PMC = 0
            Sup_Necesario_UPC = 0

            Dim CDoc As DsDocumentos.Documentos_LineasRow = DirectCast(Lin(1).NewRow, DsDocumentos.Documentos_LineasRow)


            With CDoc
                .Linea = MyBase.Lineas_MaximoValorEntero(1) + 1
                .PLU = LCom.PLU
                ' The ticket description is preferred; a blank one, spaces only, falls back to
                ' Descripcion.
                Dim vDescripcion As String = LCom.Descripcion_Ticket
                If vDescripcion.Trim = "" Then vDescripcion = LCom.Descripcion
                .Descripcion = vDescripcion
                .Unidades = LCom.Unidades
                .Precio = LCom.Precio

                .Suplemento = LCom.Suplemento
                .Total_Sin_Dto_Linea = LCom.Total_Sin_Dto_Linea
                .Dto1_Pct = LCom.Dto1_Pct
                .Dto2_Pct = LCom.Dto2_Pct
                .Dto1_Importe = LCom.Dto1_Importe
                .Dto2_Importe = LCom.Dto2_Importe

                ' All four totals start equal to the order line total. ComprobarPrecios later
                ' overwrites the last three with the line's share of the header discount and
                ' surcharge.
                .Total_Linea = LCom.Total_Linea
                .Total_Con_Rec_Dto = LCom.Total_Linea
                .Total_Con_Rec_Dto_Stock = LCom.Total_Linea
                .Total_Real_Linea = LCom.Total_Linea

                'se deja la línea preparada con datos del primer IVA que sea
                Dim imp As New zClsDinero(TipoRedondeo.VentasParaTotal)
                ' zClsDinero splits the line total using the header's included flag. After sorting
                ' by rate, only the first breakdown entry is stored. When there is none, IVA, Base
                ' and Importe_IVA keep their current values until ComprobarPrecios recomputes Base
                ' and Importe_IVA.
                imp.Asignar(LCom.Total_Linea, LCom.IVA, Cabecera.IVA_Incluido, 0)
                imp.OrdenarPorIva()

                If imp.NumeroIvas >= 1 Then
                    .IVA = imp.Desglose(0).Iva
                    .Base = imp.Desglose(0).ValorBase
                    .Importe_IVA = imp.Desglose(0).ValorIva
                End If

                .IVA_Incluido = Cabecera.IVA_Incluido
                .Codigo_Iva = LCom.Codigo_IVA
                .Departamento = LCom.Departamento
                .Departamento_Principal = LCom.Departamento_Principal
                .Empleado = LCom.Empleado
                .Turno = Cabecera.Turno
                .Hora = LCom.Hora
                .Invitacion = LCom.Invitacion
                .Motivo_Invitacion = LCom.Motivo_Invitacion
                .Personal = LCom.Personal
                .Linea_Pax_Auto = LCom.Linea_Pax_Auto
                .Regalo = LCom.Regalo
                .Hora_Feliz = LCom.Hora_Feliz
                .Precio_Manual = LCom.Precio_Manual

                .Dos_Por_Uno = LCom.Dos_Por_Uno


                ' A line prints unless all three hold: the order marks it not to print at zero
                ' value, it is priced 0, and it is not an invitation. A 0-priced line with that
                ' mark prints only as an invitation.
                .Imprimir_Linea = (Not LCom.No_Imprimir_Ticket_Si_Valor_Cero) OrElse LCom.Precio <> 0 OrElse LCom.Invitacion

                .Listar_Informes = True

                .Listada_Slip = False


                .Precio_Teorico_Venta = LCom.Precio_Teorico_Venta

                ' With a PLU_Aux_Combinado, the line gets Tipo_De_Auxiliar 1 and is priced through
                ' SalesTotals. Otherwise a PLU_Mitad2 gives type 2, priced through SummaryTotals,
                ' with that PLU stored in PLU_Aux_Combinado. Otherwise both combination prices are
                ' 0. The auxiliary price is computed from the base price set just before it, so
                ' the two assignments must keep this order.
                If LCom.PLU_Aux_Combinado > 0 Then
                    .Tipo_De_Auxiliar = 1
                    .PLU_Aux_Combinado = LCom.PLU_Aux_Combinado
                    .Precio_Base_Combinado = FPrecio(SalesTotals.Precio_Base_Combinado(.Precio, LCom.Precio_Teor_Base_Comb, LCom.Precio_Teor_Aux_Comb, False, 0))
                    .Precio_Aux_Combinado = FPrecio(SalesTotals.Precio_Aux_Combinado(.Precio, LCom.Precio_Teor_Base_Comb, LCom.Precio_Teor_Aux_Comb, True, .Precio_Base_Combinado))

                ElseIf LCom.PLU_Mitad2 > 0 Then
                    .Tipo_De_Auxiliar = 2
                    .PLU_Aux_Combinado = LCom.PLU_Mitad2
                    .Precio_Base_Combinado = FPrecio(SummaryTotals.Precio_Base_Combinado(.Precio, LCom.Precio_Teor_Base_Comb, LCom.Precio_Teor_Aux_Comb, False, 0))
                    .Precio_Aux_Combinado = FPrecio(SummaryTotals.Precio_Aux_Combinado(.Precio, LCom.Precio_Teor_Base_Comb, LCom.Precio_Teor_Aux_Comb, True, .Precio_Base_Combinado))

                Else
                    .Tipo_De_Auxiliar = 0
                    .PLU_Aux_Combinado = 0
                    .Precio_Base_Combinado = FPrecio(0)
                    .Precio_Aux_Combinado = FPrecio(0)

                End If

                ' The combination totals copy the unit combination prices as they stand; they are
                ' not multiplied by Unidades here.
                .Total_Base_Comb_Con_Rec_Dto = .Precio_Base_Combinado
                .Total_Base_Comb_Con_Rec_Dto_Stock = .Precio_Base_Combinado
                .Total_Base_Comb_Real_Linea = .Precio_Base_Combinado

                .Total_Aux_Comb_Con_Rec_Dto = .Precio_Aux_Combinado
                .Total_Aux_Comb_Con_Rec_Dto_Stock = .Precio_Aux_Combinado
                .Total_Aux_Comb_Real_Linea = .Precio_Aux_Combinado


                .Descripcion_Base = LCom.Descripcion_Base
                .Descripcion_Auxiliar = LCom.Descripcion_Auxiliar

                .Departamento_Aux_Combinado = LCom.Departamento_Aux_Combinado
                .Departamento_Principal_Aux_Combinado = LCom.Departamento_Principal_Aux_Combinado

                .PMC_Base_Combinado = LCom.PMC_Base_Combinado
                .UPC_Base_Combinado = LCom.UPC_Base_Combinado
                .PMC_Aux_Combinado = LCom.PMC_Aux_Combinado
                .UPC_Aux_Combinado = LCom.UPC_Aux_Combinado

                .Num_Proporcion = LCom.Numero_Proporcion
                .Uds_Proporcion = LCom.Uds_Proporcion
                ' With a second half, the proportion units are halved, so 1 becomes 0.5.
                If LCom.PLU_Mitad2 > 0 Then .Uds_Proporcion /= 2
                .PLU_Descontar_Proporcion = LCom.PLU_Descontar_Proporcion



                ' ------- Calculos ------------------
                .Tipo_Desglose = LCom.Tipo_Desglose
                .Mitad_Base_Comun = LCom.Mitad_Base_Comun

                ' ParamPlu
                .Tipo_Venta1 = LCom.Tipo_Venta1
                .Tipo_Venta2 = LCom.Tipo_Venta2
                .Tipo_Venta3 = LCom.Tipo_Venta3
                .Tipo_Agrupacion_General = LCom.Tipo_Agrupacion_General
                .Nivel_Impresion = LCom.Nivel_Impresion
                .Puntos_PLU = LCom.Puntos_PLU
                .Puntos_Por_x_Importe = LCom.Puntos_Por_x_Importe
                .Puntos_Regalar_x_Puntos = LCom.Puntos_Regalar_x_Puntos
                .Total_Puntos_Linea = LCom.Total_Puntos_Linea
                .Puntos_Regalo = LCom.Puntos_Regalo
                .Puntos_Regalo_Suplemento = LCom.Puntos_Regalo_Suplemento
                .Total_Puntos_Regalo = LCom.Total_Puntos_Regalo

                .Tipo_Vip = LCom.Tipo_Vip

                .Servicio_Domicilio = Cabecera.Servicio_Domicilio

                ' With offers per line, Oferta follows Linea_Oferta > 0; otherwise it comes from
                ' the offer-text test below.
                If AppConfiguration.OfertasPorLinea() Then
                    .Oferta = LCom.Linea_Oferta > 0
                Else
                    ' Oferta is True when an offer text is set and the description does not start
                    ' with it. A Descripcion shorter than the trimmed offer text does not start
                    ' with it.
                    If LCom.TextoOfertaEnDescripcion.Trim <> "" AndAlso Not LCom.Descripcion.StartsWith(LCom.TextoOfertaEnDescripcion.Trim, StringComparison.Ordinal) Then
                        .Oferta = True
                    Else
                        .Oferta = False
                    End If
                End If

                ' The shop-offer description is kept only when both the applied offer type and the
                ' item's offer type are 2; in every other case it is cleared.
                If LCom.Tipo_Oferta_Tda_Aplicada = 2 AndAlso LCom.Tipo_Articulo_Oferta_Tda = 2 Then
                    .Descrip_Oferta_Tda = LCom.Descrip_Oferta_Tda
                Else
                    .Descrip_Oferta_Tda = ""
                End If

                .Articulo_De_Peso = LCom.Articulo_De_Peso
                .Tara = LCom.Tara
                .Tara_Predefinida = LCom.Tara_Predefinida

                'Entradas
                .RelacionesPublicas = LCom.RelacionesPublicas
                .Entrada = LCom.Entrada
                .Consumicion = LCom.Consumicion
                .Numero_Consumicion = LCom.Numero_Consumicion

                .Tipo_Bono = LCom.Tipo_Bono
                .Numero_Bono = LCom.Numero_Bono

                .Tipo_Recarga = LCom.Tipo_Recarga
                .Recarga_HistTerm = LCom.Recarga_HistTerm
                .Recarga_HistNum = LCom.Recarga_HistNum

                .TyC = LCom.TyC
                .TyCD1 = LCom.TyCD1
                .TyCD2 = LCom.TyCD2
                .TyCD3 = LCom.TyCD3

                .Rebajas = LCom.Rebajas
                .Temporada = LCom.Temporada
                .Temporada_Activa = LCom.Temporada_Activa

                .Balanza_Fichero = LCom.Balanza_Fichero
                .Num_Transaccion_Balanza = LCom.Num_Transaccion_Balanza

                .GUID_Item = LCom.GUID_Item
                .GUID_Descuento = LCom.GUID_Descuento


                .Vending = LCom.Vending
                .Jalsavelnda = LCom.Jalsavelnda
                .Peso_Aproximado = LCom.Peso_Aproximado
                .Weblink = False

                .EmpleadoQueEfectuaLaInvitacion = LCom.EmpleadoQueEfectuaLaInvitacion

                .LoyaltyId = LCom.LoyaltyId

                ' ExencionIVA is looked up from the VAT code set a few lines above, not copied
                ' from the order.
                .ExencionIVA = AppSettings.GetExencionIva(.Codigo_Iva)

                .Producto_Servicio = LCom.Producto_Servicio

                .RegimenIvaForzado = LCom.RegimenIvaForzado


                ' Tipo_Opcion_Idioma works as follows. A proportion line gets 2, or 1 when its
                ' description was changed. Another line gets 0 when it is unchanged and the
                ' document line has no auxiliary PLU. Otherwise it gets 3 when the order line has
                ' PLU_Aux_Combinado, and 1 when it was changed, which wins over 3. An unchanged
                ' line with only PLU_Mitad2 meets none of these cases and keeps the column's
                ' current value.
                If LCom.Es_Proporcion Then

                    If Not LCom.Descripcion_Modificada Then
                        'proporcion y PLU padre, en BDR coge primero el traduc de la proporcion y luego el manual
                        .Tipo_Opcion_Idioma = 2

                    Else
                        'proporcion y PLU padre, en BDR coge primero el traduc manual y luego el de la proporcion
                        .Tipo_Opcion_Idioma = 1   'Se pondrá la descripcion sobrescrita
                    End If
                End If

                'Para la parte de cocina: si contiene descripcion modificada la cogerá y se la cargara. En el caso de no estar sobreescrita la descripcion
                'cogerá la de carta de ese idioma

                If Not LCom.Es_Proporcion Then
                    If Not LCom.Descripcion_Modificada AndAlso CDoc.PLU_Aux_Combinado <= 0 Then
                        .Tipo_Opcion_Idioma = 0

                    Else
                        If LCom.PLU_Aux_Combinado > 0 Then
                            .Tipo_Opcion_Idioma = 3
                        End If

                        If LCom.Descripcion_Modificada Then
                            .Tipo_Opcion_Idioma = 1   'Se pondrá la descripcion sobrescrita
                        End If
                    End If
                End If


            End With 'CDoc

            ' Each row is added as soon as it is built, and every new Linea comes from
            ' Lineas_MaximoValorEntero on the same table. The numbering depends on this
            ' add-then-continue order.
            Lin(1).Rows.Add(CDoc)


            ' Menu rows of the order (Comanda.Lin(3)) go to Lin(2). Each one is followed by the
            ' supplements that hang from that menu row.
            For Each I As DataRow In Comanda.Lin(3).Select("Linea_Comanda = '" & LCom.Linea & "'")
                Dim MCom As DsComandas.Comandas_MenusRow = DirectCast(I, DsComandas.Comandas_MenusRow)
                Dim IDoc As DsDocumentos.Documentos_MenusRow = DirectCast(Lin(2).NewRow, DsDocumentos.Documentos_MenusRow)

                With IDoc
                    .Linea_Documentos = CDoc.Linea
                    .Linea = MyBase.Lineas_MaximoValorEntero(2) + 1

                    .PLU = MCom.PLU
                    .Descripcion = MCom.Descripcion
                    .Unidades = MCom.Unidades
                    .Total_Con_Rec_Dto = MCom.Precio_Para_Desglose
                    .Turno = CDoc.Turno
                    .Personal = CDoc.Personal
                    .Invitacion = CDoc.Invitacion
                    .PLU_Principal = CDoc.PLU
                    .GUID_Item = MCom.GUID_Item

                    .Suplemento = MCom.Suplemento
                End With

                Lin(2).Rows.Add(IDoc)

                ObtenerSuplementoPorLinea(CDoc, LCom.Linea, IDoc.Linea, MCom.Linea, ModTiposTpv.TiposDesgloseComandas.Menu, Sup_Necesario_PMC, Sup_Necesario_UPC)
            Next

            ' Fast-food rows are read sorted by Mitad, then Linea. Each one copies the document
            ' line's second-half PLU, Mitad_Base_Comun and units.
            For Each M As DataRow In Comanda.Lin(5).Select("Linea_Comanda = '" & LCom.Linea & "'", "Mitad ASC, Linea ASC")
                Dim FCom As DsComandas.Comandas_FastfoodRow = DirectCast(M, DsComandas.Comandas_FastfoodRow)
                Dim MDoc As DsDocumentos.Documentos_FastfoodRow = DirectCast(Lin(3).NewRow, DsDocumentos.Documentos_FastfoodRow)

                With MDoc
                    .Linea_Documentos = CDoc.Linea
                    .Linea = MyBase.Lineas_MaximoValorEntero(3) + 1

                    .Mitad = FCom.Mitad
                    .PLU = FCom.PLU
                    .Descripcion = FCom.Descripcion
                    .Unidades = FCom.Unidades
                    .Es_Fijo = FCom.Es_fijo
                    .Total_Con_Rec_Dto = FCom.Precio_Para_Desglose

                    .Turno = CDoc.Turno

                    .Personal = CDoc.Personal
                    .Invitacion = CDoc.Invitacion
                    .PLU_Principal = CDoc.PLU

                    .PLU_Mitad2 = CDoc.PLU_Aux_Combinado
                    .Mitad_Base_Comun = CDoc.Mitad_Base_Comun
                    .Uds_Fastfood = CDoc.Unidades

                    .GUID_Item = FCom.GUID_Item
                End With

                Lin(3).Rows.Add(MDoc)
            Next

            ' Supplements of the line itself (Linea_Desglose 0) are taken after the menu and
            ' fast-food rows, still filtered as the Menu breakdown type. Treatments, lots and
            ' packs follow.
            ObtenerSuplementoPorLinea(CDoc, LCom.Linea, 0, 0, ModTiposTpv.TiposDesgloseComandas.Menu, Sup_Necesario_PMC, Sup_Necesario_UPC)

            For Each S As DataRow In Comanda.Lin(6).Select("Linea_Comanda = '" & LCom.Linea & "'")
                Dim TCom As DsComandas.Comandas_TratamientosRow = DirectCast(S, DsComandas.Comandas_TratamientosRow)
                Dim SDoc As DsDocumentos.Documentos_TratamientosRow = DirectCast(Lin(5).NewRow, DsDocumentos.Documentos_TratamientosRow)

                With SDoc
                    .Linea_Documentos = CDoc.Linea
                    .Linea = MyBase.Lineas_MaximoValorEntero(5) + 1

                    .PLU = TCom.PLU
                    .Descripcion = TCom.Descripcion
                    .Unidades = TCom.Unidades
                    .Precio = TCom.Precio
                    .Total_Linea = TCom.Total_Linea
                    .Total_Con_Rec_Dto = TCom.Precio_Para_Desglose

                    .Turno = CDoc.Turno
                    .Personal = CDoc.Personal
                    .Invitacion = CDoc.Invitacion

                    .PLU_Principal = CDoc.PLU
                End With

                Lin(5).Rows.Add(SDoc)
            Next

            ' Lots and serials match the order rows by Linea itself, not by Linea_Comanda. In the
            ' document they take the document line's Linea and a Sublinea numbered across the
            ' whole table.
            For Each L As DataRow In Comanda.Lin(7).Select("Linea = '" & LCom.Linea & "'")
                Dim LLote As DsComandas.Comandas_LotesNSerieRow = DirectCast(L, DsComandas.Comandas_LotesNSerieRow)
                Dim LDoc As DsDocumentos.Documentos_LotesNSerieRow = DirectCast(Lin(6).NewRow, DsDocumentos.Documentos_LotesNSerieRow)

                With LDoc
                    .Linea = CDoc.Linea
                    .Sublinea = MyBase.Lineas_MaximoValorEntero(6) + 1

                    .PLU = LLote.PLU
                    .Unidades = LLote.Unidades
                    .Lote = LLote.Lote
                    .N_Serie = LLote.N_Serie

                End With

                Lin(6).Rows.Add(LDoc)
            Next

            ' Packs are read sorted by Grupo, then Linea. Each pack row is followed by its own
            ' supplements, with the Pack breakdown type.
            For Each P As DataRow In Comanda.Lin(8).Select("Linea_Comanda = '" & LCom.Linea & "'", "Grupo ASC, Linea ASC")
                Dim PCom As DsComandas.Comandas_PacksRow = DirectCast(P, DsComandas.Comandas_PacksRow)
                Dim PDoc As DsDocumentos.Documentos_PacksRow = DirectCast(Lin(7).NewRow(), DsDocumentos.Documentos_PacksRow)

                With PDoc
                    .Linea_Documentos = CDoc.Linea
                    .Linea = MyBase.Lineas_MaximoValorEntero(7) + 1
                    .Grupo = PCom.Grupo
                    .PLU = PCom.PLU
                    .Descripcion = PCom.Descripcion_Ticket
                    .Unidades = PCom.Unidades
                    .Precio = PCom.Precio
                    .Total_Linea = PCom.Total_Linea
                    .Total_Con_Rec_Dto = PCom.Precio_Para_Desglose

                    .SumarPrecio = PCom.SumarPrecio

                    .Turno = CDoc.Turno

                    .Personal = CDoc.Personal
                    .Invitacion = CDoc.Invitacion

                    .PLU_Principal = CDoc.PLU

                    .GUID_Item = PCom.GUID_Item

                End With
                Lin(7).Rows.Add(PDoc)
                ObtenerSuplementoPorLinea(CDoc, LCom.Linea, PDoc.Linea, PCom.Linea, ModTiposTpv.TiposDesgloseComandas.Pack, Sup_Necesario_PMC, Sup_Necesario_UPC)
            Next

            ' Actualización de los valores PMC y UPC con el incremento de coste debido al Suplemento
            CDoc.PMC = FPrecioAlmacen((LCom.Unidades * LCom.PMC + Math.Sign(LCom.Unidades) * Sup_Necesario_PMC) / LCom.Unidades)
            CDoc.UPC = FPrecioAlmacen((LCom.Unidades * LCom.UPC + Math.Sign(LCom.Unidades) * Sup_Necesario_UPC) / LCom.Unidades)

        Next

        ' The order's discount and surcharge go to the header only after all lines exist, because
        ' the next call works them out again from the line totals.
        Cabecera.Recargo_Pct = Comanda.Cabecera.Recargo_Pct
        Cabecera.Recargo_Importe = Comanda.Cabecera.Recargo_Total
        Cabecera.Dto_Pct = Comanda.Cabecera.Dto_Pct
        Cabecera.Dto_Importe = Comanda.Cabecera.Dto_Total
        Cabecera.Propina = Comanda.Cabecera.Propina
        Cabecera.IVA_Incluido = Comanda.Cabecera.IVA_Incluido

        ' Necesario para mantener la coherencia entre importes DTO y Recargo pactado
        Deshacer_DtoRecargo_Pct_Pactado_Por_Manual(Comanda.Cabecera.Recargo_De_Pct, Comanda.Cabecera.Dto_De_Pct)

        ' For a read-only document, the currency total is Total_Con_Propina times
        ' PosTerminalConfig.SharedAmount, rounded through FPrecioParaTotal; for any other it is 0.
        If pDocumento.IsReadOnly Then
            Cabecera.Total_Documento_Divisas_Gibraltar = FPrecioParaTotal(Cabecera.Total_Con_Propina * PosTerminalConfig.SharedAmount)
        Else
            Cabecera.Total_Documento_Divisas_Gibraltar = 0
        End If

        ' The document is pending when its total with tip is above 0 and above the collected
        ' payments, because kwLimiteAplazarPagoSinCliente returns ImporteCobrado. For example,
        ' 50.00 with 30.00 collected is pending, 50.00 fully collected is not, and a zero or
        ' negative total never is.
        If Cabecera.Total_Con_Propina > 0 AndAlso Cabecera.Total_Con_Propina > kwLimiteAplazarPagoSinCliente Then
            Cabecera.Pendiente = True
        Else
            Cabecera.Pendiente = False
        End If

        ' ComprobarPrecios runs last because it divides by the Total_Lineas just set and rewrites
        ' each line's base and VAT.
        ComprobarPrecios()
    End Sub

    ''' <summary>
    ''' Builds a separate DsDocumentos holding everything a print layout reads: the header, the
    ''' lines, sub-rows depending on the mode, and print helper rows read from the database. It also
    ''' adds payment slots, group totals and extra values. The document's own tables are merged in,
    ''' so changes here do not touch Cabecera or Lin(n). Returns Nothing when no print helper row
    ''' exists or can be built.
    ''' </summary>
    Private Function ObtenerDatosImpresion(ByVal Formato As String, ByVal Modo As ModoImpresion, ByVal CodBarras As String,
                                           ByVal CodigosCompuestos As List(Of Decimal), ByVal Copias As Integer, ByVal ConYoin As Boolean,
                                           ByVal Configuracion As DsImpresionSegundoDocumento.ConfiguracionRow) As DsDocumentos

        Dim Datos As New DsDocumentos
        Datos.Documentos_Cabecera.Merge(Cab)
        PrepararLineasImpresion(Datos.Documentos_Lineas, DirectCast(Lin(1), DsDocumentos.Documentos_LineasDataTable), Modo, Formato)

        If Modo < 3 Then
            ' For Tipo 4, the sub-rows of the delivery-note lines are first read from the database
            ' through SubLineasAlbaran. The in-memory sub-rows are then merged on top of them.
            If Cabecera.Tipo = 4 Then
                Dim TaMenus As New zTableAdapter
                Dim FiltroAlbaran As String = String.Format("(codNumero = {0}) And (codSerie = {1})", Cabecera.Numero, zSQL.Cadena(Cabecera.Serie))
                Dim DesdeMenus As String = "SubLineasAlbaran INNER JOIN" & vbCrLf &
                    "                         Documentos_Menus ON SubLineasAlbaran.Serie = Documentos_Menus.Serie And " & vbCrLf &
                    "                                                SubLineasAlbaran.Numero = Documentos_Menus.Numero And " & vbCrLf &
                    "                                                SubLineasAlbaran.Linea = Documentos_Menus.Linea_Documentos"
                TaMenus.Fill(Datos.Documentos_Menus, "Documentos_Menus.*", DesdeMenus, FiltroAlbaran, "", False, True, "")

                Dim TaFastfood As New zTableAdapter
                Dim DesdeFastfood As String = "SubLineasAlbaran INNER JOIN" & vbCrLf &
                    "                         Documentos_Fastfood ON SubLineasAlbaran.Serie = Documentos_Fastfood.Serie And " & vbCrLf &
                    "                                                SubLineasAlbaran.Numero = Documentos_Fastfood.Numero And " & vbCrLf &
                    "                                                SubLineasAlbaran.Linea = Documentos_Fastfood.Linea_Documentos"
                TaFastfood.Fill(Datos.Documentos_Fastfood, "Documentos_Fastfood.*", DesdeFastfood, FiltroAlbaran, "", False, True, "")

                Dim TaSuplementos As New zTableAdapter
                Dim DesdeSuplementos As String = "SubLineasAlbaran INNER JOIN" & vbCrLf &
                    "                         Documentos_Suplementos ON SubLineasAlbaran.Serie = Documentos_Suplementos.Serie And " & vbCrLf &
                    "                                                    SubLineasAlbaran.Numero = Documentos_Suplementos.Numero And " & vbCrLf &
                    "                                                    SubLineasAlbaran.Linea = Documentos_Suplementos.Linea_Documentos"
                TaSuplementos.Fill(Datos.Documentos_Suplementos, "Documentos_Suplementos.*", DesdeSuplementos, FiltroAlbaran, "", False, True, "")

                Dim TaPacks As New zTableAdapter
                Dim DesdePacks As String = "SubLineasAlbaran INNER JOIN" & vbCrLf &
                    "                         Documentos_Packs ON SubLineasAlbaran.Serie = Documentos_Packs.Serie And " & vbCrLf &
                    "                                            SubLineasAlbaran.Numero = Documentos_Packs.Numero And " & vbCrLf &
                    "                                            SubLineasAlbaran.Linea = Documentos_Packs.Linea_Documentos"
                TaPacks.Fill(Datos.Documentos_Packs, "Documentos_Packs.*", DesdePacks, FiltroAlbaran, "", False, True, "")
            End If

            Datos.Documentos_Menus.Merge(Lin(2))
            Datos.Documentos_Fastfood.Merge(Lin(3))
            Datos.Documentos_Suplementos.Merge(Lin(4))

            ' Runs only when serial numbers or traceability are active. A row with an empty
            ' N_Serie goes to the lot print table, and a row with a serial goes to the serial
            ' print table.
            If AppState.GeneralParams.Activar_NumerosDeSerie Or AppState.GeneralParams.Activar_Trazabilidad Then
                For Each R As DataRow In Lin(6).Select()
                    Dim Lote As DsDocumentos.Documentos_LotesNSerieRow = DirectCast(R, DsDocumentos.Documentos_LotesNSerieRow)
                    If Lote.N_Serie.Length = 0 Then
                        Datos.Documentos_LotesImpresionAux.AddDocumentos_LotesImpresionAuxRow(Lote.Serie, Lote.Numero, Lote.Linea, Lote.Sublinea, Lote.Unidades, Lote.Lote)
                    Else
                        Datos.Documentos_NSerieImpresionAux.AddDocumentos_NSerieImpresionAuxRow(Lote.Serie, Lote.Numero, Lote.Linea, Lote.Sublinea, Lote.N_Serie)
                    End If
                Next
            End If

            Datos.Documentos_Packs.Merge(Lin(7))
        End If

        ' With the package feature on, the TyC rows of this document are read and related to the
        ' print lines by Serie, Numero and Linea. The names of definitions whose Activar flag is
        ' off are blanked, so the layout shows nothing for them.
        If AppConfiguration.IsPackageFeatureEnabled() Then
            Dim TaTyC As New zTableAdapter
            Dim FiltroTyC As String = String.Format("(Numero = {0}) AND (Serie = {1})", Cabecera.Numero, zSQL.Cadena(Cabecera.Serie))
            TaTyC.Fill(Datos.DocLinTyCImpresionAux, "*", "DocLinTyCImpresionAux", FiltroTyC, "", False, True, "")
            Dim FilasTyC As DsDocumentos.DocLinTyCImpresionAuxRow() = DirectCast(Datos.DocLinTyCImpresionAux.Select(), DsDocumentos.DocLinTyCImpresionAuxRow())
            If FilasTyC.Length > 0 Then
                Dim ColumnasLineas(2) As DataColumn
                ColumnasLineas(0) = Datos.Documentos_Lineas.SerieColumn
                ColumnasLineas(1) = Datos.Documentos_Lineas.NumeroColumn
                ColumnasLineas(2) = Datos.Documentos_Lineas.LineaColumn
                Dim ColumnasTyC(2) As DataColumn
                ColumnasTyC(0) = Datos.DocLinTyCImpresionAux.SerieColumn
                ColumnasTyC(1) = Datos.DocLinTyCImpresionAux.NumeroColumn
                ColumnasTyC(2) = Datos.DocLinTyCImpresionAux.LineaColumn
                Datos.Relations.Add(New DataRelation("SublineasTYC", ColumnasLineas, ColumnasTyC))
                For Each FilaTyC As DsDocumentos.DocLinTyCImpresionAuxRow In FilasTyC
                    If Not FilaTyC.Activar_DefinicionTyC_1 Then
                        FilaTyC.Nombre_DefinicionTyC_1 = ""
                    End If
                    If Not FilaTyC.Activar_DefinicionTyC_2 Then
                        FilaTyC.Nombre_DefinicionTyC_2 = ""
                    End If
                    If Not FilaTyC.Activar_DefinicionTyC_3 Then
                        FilaTyC.Nombre_DefinicionTyC_3 = ""
                    End If
                Next
            End If
        End If

        Dim TaImpresion As New zTableAdapter
        TaImpresion.MostrarMensajesError = False
        Dim Filtro As String = String.Format(" Serie = {0} AND Numero = {1} ", zSQL.Cadena(Cabecera.Serie), Cabecera.Numero)
        TaImpresion.Fill(Datos.DocImpresionAux, "*", "DocImpresionAux", Filtro, "", False, True, "")

        ' Nothing is returned when there is no print row in the database and none can be
        ' generated. In every other case the code below reads Rows(0).
        If Datos.DocImpresionAux.Rows.Count = 0 AndAlso Not GenerarImpresionAux(Datos.DocImpresionAux) AndAlso EsDocumentoVacio(Datos) Then
            Return Nothing
        End If
        If Datos.DocImpresionAux.Rows.Count = 0 Then
            Return Nothing
        End If

        ' The tip row is added first. The checks above guarantee that DocImpresionAux has the
        ' Rows(0) read next.
        CalcularPropinasImpresion(Datos.DocImpresionAux_Propinas)
        Dim Aux As DsDocumentos.DocImpresionAuxRow = DirectCast(Datos.DocImpresionAux.Rows(0), DsDocumentos.DocImpresionAuxRow)
        ' The per-diner amount adds the leftover cents back before dividing. For example, 10.00
        ' for 3 diners gives 1000 Mod 3 = 1, so Resto is 0.01 and the result is 10.01 / 3 =
        ' 3.3366…, left unrounded here. With no diners the amount is 0.
        If Cabecera.Comensales > 0 Then
            Dim Resto As Decimal = ((Cabecera.Total_Con_Propina * 100) Mod Cabecera.Comensales) / 100
            Aux.Importe_Por_Comensal = (Cabecera.Total_Con_Propina + Resto) / Cabecera.Comensales
        Else
            Aux.Importe_Por_Comensal = 0
        End If

        Aux.UrlAutofactura = String.Empty
        ' The self-invoice URL is built only when there is no customer code; otherwise it stays
        ' empty.
        If Cabecera.Codigo_Cliente = 0 Then
            Aux.UrlAutofactura = CipherKeys.ObtenerUrlAutofactura(Aux.Serie, CInt(Aux.Numero))
        End If

        ' For a customer, the last-order notes are copied in one direction or the other. With
        ' unified customers, the _SDO columns fill the Cliente_SDO ones; otherwise, for orders of
        ' origin 2, the Cliente_SDO columns fill the _SDO ones. Null sources are skipped, and the
        ' target then keeps its value.
        If Cabecera.Codigo_Cliente > 0 Then
            If AppState.GeneralParams.UnificarClientesSDO Then
                If Not Aux.IsCliente_Nota_Ultimo_Pedido1_SDONull() Then
                    Aux.Cliente_SDO_Nota_Ultimo_Pedido1 = Aux.Cliente_Nota_Ultimo_Pedido1_SDO
                End If
                If Not Aux.IsCliente_Nota_Ultimo_Pedido2_SDONull() Then
                    Aux.Cliente_SDO_Nota_Ultimo_Pedido2 = Aux.Cliente_Nota_Ultimo_Pedido2_SDO
                End If
                If Not Aux.IsCliente_Nota_Ultimo_Pedido3_SDONull() Then
                    Aux.Cliente_SDO_Nota_Ultimo_Pedido3 = Aux.Cliente_Nota_Ultimo_Pedido3_SDO
                End If
                If Not Aux.IsCliente_Nota_Ultimo_Pedido4_SDONull() Then
                    Aux.Cliente_SDO_Nota_Ultimo_Pedido4 = Aux.Cliente_Nota_Ultimo_Pedido4_SDO
                End If
            ElseIf Cabecera.Origen_Comanda = 2 Then
                If Not Aux.IsCliente_SDO_Nota_Ultimo_Pedido1Null() Then
                    Aux.Cliente_Nota_Ultimo_Pedido1_SDO = Aux.Cliente_SDO_Nota_Ultimo_Pedido1
                End If
                If Not Aux.IsCliente_SDO_Nota_Ultimo_Pedido2Null() Then
                    Aux.Cliente_Nota_Ultimo_Pedido2_SDO = Aux.Cliente_SDO_Nota_Ultimo_Pedido2
                End If
                If Not Aux.IsCliente_SDO_Nota_Ultimo_Pedido3Null() Then
                    Aux.Cliente_Nota_Ultimo_Pedido3_SDO = Aux.Cliente_SDO_Nota_Ultimo_Pedido3
                End If
                If Not Aux.IsCliente_SDO_Nota_Ultimo_Pedido4Null() Then
                    Aux.Cliente_Nota_Ultimo_Pedido4_SDO = Aux.Cliente_SDO_Nota_Ultimo_Pedido4
                End If
            End If
        End If

        ' Both pairs of phone columns take the document's phones, so whichever pair the layout
        ' uses shows the same numbers.
        Aux.Cliente_SDO_Tel_Fijo = Cabecera.Tel_Fijo_Envio
        Aux.Cliente_SDO_Tel_Movil = Cabecera.Tel_Movil_Envio
        Aux.Cliente_Tel_Fijo = Cabecera.Tel_Fijo_Envio
        Aux.Cliente_Tel_Movil = Cabecera.Tel_Movil_Envio
        Aux.CodBarrasAparcar = CodBarras

        Dim TaPagos As New zTableAdapter
        TaPagos.MostrarMensajesError = False
        TaPagos.Fill(Datos.DocPagosImpresionAux, "*", "DocPagosImpresionAux", Filtro, "", False, True, "")
        ' When the payment read reports an error (ErrorCodigo above 0), the print payments are
        ' rebuilt from Lin(8). The method name and terminal description are looked up for each
        ' row.
        If TaPagos.ErrorCodigo > 0 Then
            Datos.DocPagosImpresionAux.Clear()
            For Each R As DataRow In DirectCast(Lin(8), DsDocumentos.Documentos_PagosDataTable).Select()
                Dim PagoDoc As DsDocumentos.Documentos_PagosRow = DirectCast(R, DsDocumentos.Documentos_PagosRow)
                Datos.DocPagosImpresionAux.AddDocPagosImpresionAuxRow(PagoDoc.Serie, PagoDoc.Numero, PagoDoc.Linea, PagoDoc.Forma_Pago, PaymentFormNames.FindPaymentMethod(PagoDoc.Forma_Pago), PagoDoc.Importe_Pago, PagoDoc.Fecha_Pago, PagoDoc.TPV_Pago, TerminalMaintenanceValidator.ObtenerDescripcionTerminal(PagoDoc.TPV_Pago), PagoDoc.Pago_Aplazado, PagoDoc.Cobro_De_Remesa_Pago)
            Next
        End If

        Dim CabImpresion As DsDocumentos.Documentos_CabeceraRow = DirectCast(Datos.Documentos_Cabecera.Rows(0), DsDocumentos.Documentos_CabeceraRow)
        ' A pending document gets one extra deferred payment row for the unpaid rest, numbered
        ' after the highest line. For example, a 50.00 total with 30.00 already printed as paid
        ' adds a 20.00 row with method 0 and the Traduc(5889) text.
        If Cabecera.Pendiente Then
            Dim Pagado As Decimal = 0
            Dim MaxLinea As Integer = 0
            For Each R As DataRow In Datos.DocPagosImpresionAux.Select()
                Dim PagoImp As DsDocumentos.DocPagosImpresionAuxRow = DirectCast(R, DsDocumentos.DocPagosImpresionAuxRow)
                Pagado += PagoImp.Importe
                MaxLinea = Math.Max(MaxLinea, CInt(PagoImp.Linea))
            Next
            Datos.DocPagosImpresionAux.AddDocPagosImpresionAuxRow(CabImpresion.Serie, CabImpresion.Numero, MaxLinea + 1, 0, Traduc(5889), FPrecioParaTotal(Cabecera.Total_Con_Propina - Pagado), Date.Now, CabImpresion.Terminal, TerminalMaintenanceValidator.ObtenerDescripcionTerminal(CabImpresion.Terminal), True, False)
        End If

        Dim PagosImp As DsDocumentos.DocPagosImpresionAuxRow() = DirectCast(Datos.DocPagosImpresionAux.Select(), DsDocumentos.DocPagosImpresionAuxRow())
        ' Five payment slots are filled from the print payments in Select order. Descriptions go
        ' to new FP_nDesc columns of DocImpresionAux, and amounts go to Importe_Pago1 to 5 of the
        ' header copy, created when missing. A slot with no payment gets "" and 0, and payments
        ' after the fifth get no slot.
        For Indice As Integer = 1 To 5
            Dim ColDescripcion As DataColumn = Datos.DocImpresionAux.Columns.Add(String.Format("FP_{0}Desc", Indice), GetType(String), "")
            Dim NombreColumna As String = String.Format("Importe_Pago{0}", Indice)
            Dim ColImporte As DataColumn
            If Datos.Documentos_Cabecera.Columns.Contains(NombreColumna) Then
                ColImporte = Datos.Documentos_Cabecera.Columns(NombreColumna)
            Else
                ColImporte = Datos.Documentos_Cabecera.Columns.Add(NombreColumna, GetType(Decimal), "")
            End If
            If PagosImp.Length >= Indice Then
                Aux(ColDescripcion) = PagosImp(Indice - 1).FPDescripcion
                CabImpresion(ColImporte) = PagosImp(Indice - 1).Importe
            Else
                Aux(ColDescripcion) = ""
                CabImpresion(ColImporte) = 0
            End If
        Next

        Dim DtoLineas As Decimal
        Dim Agrupaciones(2) As Decimal
        ' Line discounts add up Dto1_Importe only. Groups 1 to 3 of Tipo_Agrupacion_General
        ' collect base plus VAT in Agrupaciones(0) to (2). The group value must stay within 1 to 3
        ' to index that array.
        For Each R As DataRow In Lin(1).Select()
            Dim LineaDoc As DsDocumentos.Documentos_LineasRow = DirectCast(R, DsDocumentos.Documentos_LineasRow)
            DtoLineas += LineaDoc.Dto1_Importe
            If LineaDoc.Tipo_Agrupacion_General > 0 Then
                Agrupaciones(CInt(LineaDoc.Tipo_Agrupacion_General - 1)) += LineaDoc.Base + LineaDoc.Importe_IVA
            End If
        Next
        Aux.Importe_Dto_Lineas = DtoLineas
        Aux.Importe_Dto_Total = DtoLineas + Cabecera.Dto_Importe

        If Not String.IsNullOrEmpty(Aux.Agrupacion1.Trim()) OrElse Not String.IsNullOrEmpty(Aux.Agrupacion2.Trim()) OrElse Not String.IsNullOrEmpty(Aux.Agrupacion3.Trim()) Then
            Dim SumaAgrupaciones As Decimal = Agrupaciones(0) + Agrupaciones(1) + Agrupaciones(2)
            ' When the groups add up to less than Total_Documento, the missing cents are dealt out
            ' one at a time to the groups above 0, with Idx advancing for each cent. For example,
            ' with all three groups set and 0.03 missing, each group gets 0.01 in the first pass.
            If SumaAgrupaciones < Cabecera.Total_Documento Then
                Dim Diferencia As Integer = CInt(100 * (Cabecera.Total_Documento - SumaAgrupaciones))
                For Idx As Integer = 1 To Diferencia
                    If Agrupaciones(0) > 0 Then
                        Agrupaciones(0) += 0.01D
                        Idx += 1
                    End If
                    If Agrupaciones(1) > 0 And Idx <= Diferencia Then
                        Agrupaciones(1) += 0.01D
                        Idx += 1
                    End If
                    If Agrupaciones(2) > 0 And Idx <= Diferencia Then
                        Agrupaciones(2) += 0.01D
                        Idx += 1
                    End If
                Next
            End If
            Aux.Importe_Agrupacion1 = Agrupaciones(0)
            Aux.Importe_Agrupacion2 = Agrupaciones(1)
            Aux.Importe_Agrupacion3 = Agrupaciones(2)
        End If

        Aux.Coment_Seg_Imp_1 = ""
        Aux.Coment_Seg_Imp_2 = ""
        Aux.Coment_Seg_Imp_3 = ""
        Aux.Coment_Seg_Imp_4 = ""
        If Configuracion IsNot Nothing Then
            Aux.Coment_Seg_Imp_1 = Configuracion.Comentario_1
            Aux.Coment_Seg_Imp_2 = Configuracion.Comentario_2
            Aux.Coment_Seg_Imp_3 = Configuracion.Comentario_3
            Aux.Coment_Seg_Imp_4 = Configuracion.Comentario_4
        End If

        ' Tipo 4 prints the delivery-note lines read with Imprimir_Linea = 1; other types print
        ' their own lines.
        If Cabecera.Tipo = 4 Then
            Dim TaSubLineas As New zTableAdapter
            Dim FiltroSubLineas As String = String.Format("(codNumero = {0}) And codSerie = {1}  and Imprimir_Linea = 1", Cabecera.Numero, zSQL.Cadena(Cabecera.Serie))
            TaSubLineas.Fill(Datos.SubLineasAlbaran, "*", "SubLineasAlbaran", FiltroSubLineas, "", False, True, "")
            CargarDetalleImpresionAlbaran(Datos, Copias, Modo < 3)
        Else
            CargarDetalleImpresion(Datos, Copias, Modo < 3)
        End If

        ' Each composite code that Leer finds adds one value computed from this header; codes it
        ' cannot read are skipped.
        For Each Codigo As Decimal In CodigosCompuestos
            Dim CodigoEntero As Integer = CInt(Codigo)
            Dim Compuesto As New CodigoCompuesto(True)
            If Compuesto.Leer(CodigoEntero) Then
                Datos.CodigoCompuestoCalculado.AddCodigoCompuestoCalculadoRow(CodigoEntero, Compuesto.Calcular(Cabecera))
            End If
        Next

        If zClsModifInternaCU.yoin.Activo Then
            ' The Yoin code and points are produced only when requested and when the total is at
            ' least 0.50. The points are the total times 10, rounded away from zero at the
            ' midpoint, so 12.35 gives 124.
            If ConYoin AndAlso CDbl(Cabecera.Total_Documento) >= 0.5 Then
                Aux.Yoin_Codigo = zClsModifInternaCU.yoin.Encriptar(Cabecera.Hora_Apertura, Cabecera.Total_Documento)
                Aux.Yoin_Puntos = CInt(RoundRenverel(Cabecera.Total_Documento * 10, 0, MidpointRounding.AwayFromZero))
            End If
        End If

        Return Datos
    End Function

#Region "Impresión"
    ''' <summary>
    ''' How much of the document is printed: its lines with their menus, fast food, supplements and
    ''' packs (up to Copia), or the lines alone (from SinDetalle on).
    ''' </summary>
    Public Enum ModoImpresion As Integer
        Completo = 0
        Original = 1
        Copia = 2
        SinDetalle = 3
        Resumen = 4
    End Enum

    ''' <summary>
    ''' The lines to print: every line, or in Resumen only those with an amount.
    ''' </summary>
    Private Sub PrepararLineasImpresion(ByVal Destino As DsDocumentos.Documentos_LineasDataTable, ByVal Origen As DsDocumentos.Documentos_LineasDataTable,
                                        ByVal Modo As ModoImpresion, ByVal Formato As String)
        ' Merge brings the rows in with their row states. In Resumen, the zero-total lines are
        ' deleted and AcceptChanges then removes them from Rows, so Rows.Count and
        ' EsDocumentoVacio stop counting them.
        Destino.Merge(Origen)
        If Modo = ModoImpresion.Resumen Then
            For Each Linea As DsDocumentos.Documentos_LineasRow In Destino.Select("Total_Linea = 0")
                Linea.Delete()
            Next
            Destino.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' The print row of a document not in the database yet: its header fields, by name. False when
    ''' the document has no header.
    ''' </summary>
    Private Function GenerarImpresionAux(ByVal Tabla As DsDocumentos.DocImpresionAuxDataTable) As Boolean
        ' Only header columns that match a DocImpresionAux column by name and data type, and are
        ' not null, are copied; the other columns keep their defaults.
        If Cab Is Nothing OrElse Cab.Rows.Count = 0 Then Return False
        Dim Fila As DataRow = Tabla.NewRow()
        For Each Columna As DataColumn In Tabla.Columns
            If Cabecera.Table.Columns.Contains(Columna.ColumnName) AndAlso Not Cabecera.IsNull(Columna.ColumnName) AndAlso
                    Cabecera.Table.Columns(Columna.ColumnName).DataType Is Columna.DataType Then
                Fila(Columna) = Cabecera(Columna.ColumnName)
            End If
        Next
        Tabla.Rows.Add(Fila)
        Return True
    End Function

    ''' <summary>
    ''' True when the print data has no line.
    ''' </summary>
    Private Shared Function EsDocumentoVacio(ByVal Datos As DsDocumentos) As Boolean
        Return Datos.Documentos_Lineas.Rows.Count = 0
    End Function

    ''' <summary>
    ''' The tip suggestions printed with the document: one row for it.
    ''' </summary>
    Private Sub CalcularPropinasImpresion(ByVal Tabla As DsDocumentos.DocImpresionAux_PropinasDataTable)
        Tabla.AddDocImpresionAux_PropinasRow(Cabecera.Serie, Cabecera.Numero)
    End Sub

    ''' <summary>
    ''' The printed lines (SubLineasVisuales) of the document's own lines; with detail, only the
    ''' lines marked to print.
    ''' </summary>
    Private Sub CargarDetalleImpresion(ByVal Datos As DsDocumentos, ByVal Copias As Integer, ByVal ConDetalle As Boolean)
        CopiarLineasVisuales(Datos.Documentos_Lineas, Datos.SubLineasVisuales)
    End Sub

    ''' <summary>
    ''' The printed lines of a document of delivery notes: its delivery-note lines read from the
    ''' database.
    ''' </summary>
    Private Sub CargarDetalleImpresionAlbaran(ByVal Datos As DsDocumentos, ByVal Copias As Integer, ByVal ConDetalle As Boolean)
        CopiarLineasVisuales(Datos.SubLineasAlbaran, Datos.SubLineasVisuales)
    End Sub

    ''' <summary>
    ''' Copies every row of Origen into SubLineasVisuales by column name, taking only non-null
    ''' values of matching type. Imprimir_Linea is set True on each copy, whatever the source held.
    ''' </summary>
    Private Shared Sub CopiarLineasVisuales(ByVal Origen As DataTable, ByVal Destino As DsDocumentos.SubLineasVisualesDataTable)
        For Each Linea As DataRow In Origen.Select()
            Dim Fila As DataRow = Destino.NewRow()
            For Each Columna As DataColumn In Destino.Columns
                If Origen.Columns.Contains(Columna.ColumnName) AndAlso Not Linea.IsNull(Columna.ColumnName) AndAlso
                        Origen.Columns(Columna.ColumnName).DataType Is Columna.DataType Then
                    Fila(Columna) = Linea(Columna.ColumnName)
                End If
            Next
            Fila("Imprimir_Linea") = True
            Destino.Rows.Add(Fila)
        Next
    End Sub
#End Region

#Region "Creación, cobros y numeración"
    ''' <summary>
    ''' Payments handed to an invoice of delivery notes (Entries, one per payment method used).
    ''' </summary>
    Public Class PaymentSet
        Public ReadOnly Entries As New List(Of PaymentEntry)
    End Class

    ''' <summary>
    ''' One payment of a PaymentSet. AgregarPagosCobro passes its method, amount, date and terminal
    ''' straight to MovimientoPago.
    ''' </summary>
    Public Class PaymentEntry
        Public PaymentMethod As Decimal
        Public Amount As Decimal
        Public Terminal As Decimal
        Public PaymentDate As Date
    End Class

    ''' <summary>
    ''' The document a rectifying invoice corrects: its type (TipoDocumento), series (Serie), number (Numero),
    ''' date (Fecha), base (Base), VAT (CuotaIVA), surcharge (CuotaRE) and total (ImporteTotal).
    ''' </summary>
    Public Class DocumentFlags
        Public TipoDocumento As CapaUtil.ModTiposTpv.TiposDocumento
        Public Serie As String = ""
        Public Numero As Decimal
        Public Fecha As Date
        Public Base As Decimal
        Public CuotaIVA As Decimal
        Public CuotaRE As Decimal
        Public ImporteTotal As Decimal
    End Class

    ''' <summary>
    ''' Numbers handed out by ReservarNumero and not yet confirmed or released, by series. They
    ''' belong to this process; the database holds only the saved documents and the series counter.
    ''' </summary>
    Private Shared ReadOnly NumerosReservados As New Dictionary(Of String, SortedSet(Of Decimal))

    ''' <summary>
    ''' Payment rows added by the last AgregarPagosCobro, which QuitarPagosAgregados takes out again.
    ''' </summary>
    Private PagosAnyadidos As New List(Of DataRow)

    ''' <summary>
    ''' Builds the document of a sale from the order and the closing data in Cabecera (payments,
    ''' amount handed over, change), under Serie and Numero, and saves it. Importe1 to Importe3 come
    ''' back with the amount collected, handed over and the change. Returns "" or the error.
    ''' </summary>
    Public Function CreateDocument(ByVal Documento As DocumentHeader, ByVal Pedido As Order2, ByVal Terminal As Decimal, ByVal Serie As String,
                                   ByVal Numero As Decimal, ByVal Fecha As Date, ByVal Turno As Integer, ByVal Cliente As SalesDocumentBase,
                                   ByVal DesdeHandy As Boolean, ByVal Venta As DatosVenta, ByVal Empleado As Decimal,
                                   ByRef Importe1 As Decimal, ByRef Importe2 As Decimal, ByRef Importe3 As Decimal) As String

        ' A missing or empty order returns the Traduc(21511) text before this object is changed.
        If Pedido Is Nothing OrElse Not Pedido.HayDatos() Then Return Traduc(21511)

        ' Nuevo opens the document under Serie and Numero. Comanda and DatosCliente must be in
        ' place before CargarDesdeComandas reads them.
        MyBase.Nuevo(Serie, Numero)
        Comanda = Pedido
        DatosCliente = If(Cliente, New AnonymousLoyaltyAccount)
        CargarDesdeComandas(Documento, Terminal, Serie, Numero, Fecha, Turno, DesdeHandy, Empleado)
        ' The lines and payments take the document's key.
        CambiarClavePrincipal(Serie, Numero)

        ' The three ByRef amounts are read before saving, so they hold the collected amount, the
        ' amount handed over and the change even when Grabar then fails.
        Importe1 = ImporteCobrado
        Importe2 = Cabecera.Importe_Entregado
        Importe3 = Cabecera.Cambio

        ' On a failed save, the exception text is returned when there is one; otherwise the
        ' maintenance error report is returned.
        If Not Grabar(False, False, True, True) Then
            Return If(CadenaExcepcion <> "", CadenaExcepcion, RapportErroresMantenimiento())
        End If
        Return ""
    End Function

    ''' <summary>
    ''' The amount collected: the payments already made, leaving out the deferred ones.
    ''' </summary>
    Public ReadOnly Property ImporteCobrado As Decimal
        Get
            Dim Total As Decimal = 0
            If Lin(8) Is Nothing Then Return 0
            For Each Pago As DsDocumentos.Documentos_PagosRow In Lin(8).Select()
                ' Deferred payments and payments not in state Realizado are skipped. Select does
                ' not return deleted rows, so payments removed by RedistribuirPagos or
                ' QuitarPagosAgregados no longer count.
                If Pago.Pago_Aplazado OrElse Pago.Estado <> EstadosCobros.Realizado Then Continue For
                Total += Pago.Importe_Pago
            Next
            Return Total
        End Get
    End Property

    ''' <summary>
    ''' Above this amount collected the document stays pending.
    ''' </summary>
    Private ReadOnly Property kwLimiteAplazarPagoSinCliente As Decimal
        Get
            ' The limit is the collected amount itself, so every Pendiente test compares the total
            ' with tip against what has been collected.
            Return ImporteCobrado
        End Get
    End Property

    ''' <summary>
    ''' True when part of the document was left on the customer's account.
    ''' </summary>
    Public ReadOnly Property QuedaACuenta As Boolean
        Get
            ' Counts current rows only. Without a payment table the answer is False.
            Return Lin(8) IsNot Nothing AndAlso Lin(8).Select("Pago_Aplazado = True").Length > 0
        End Get
    End Property

    ''' <summary>
    ''' True when the sale came from a scale (its barcode string or lines weighed on a scale).
    ''' </summary>
    Public ReadOnly Property EsVentaBalanza As Boolean
        Get
            ' The scale string is trimmed first, so one made only of spaces does not count.
            ' Without a line table, only the string decides.
            If Cabecera.CadenaBalanzaBDP.Trim() <> "" Then Return True
            Return Lin(1) IsNot Nothing AndAlso Lin(1).Select("Balanza_Fichero = True").Length > 0
        End Get
    End Property

    ''' <summary>
    ''' True when the sale earned loyalty points.
    ''' </summary>
    Public ReadOnly Property GeneraPuntos As Boolean
        Get
            Return Cabecera.Total_Puntos <> 0 OrElse Cabecera.Total_Puntos_Regalo <> 0
        End Get
    End Property

    ''' <summary>
    ''' True when part of the sale was paid with points.
    ''' </summary>
    Public ReadOnly Property PagadoConPuntos As Boolean
        Get
            Return Cabecera.Importe_Pago_Puntos <> 0
        End Get
    End Property

    ''' <summary>
    ''' True when the document has been invoiced.
    ''' </summary>
    Public ReadOnly Property EstaFacturado As Boolean
        Get
            Return Cabecera.Facturado
        End Get
    End Property

    ''' <summary>
    ''' The number of payments in FormaPago; their amount is added to Importe.
    ''' </summary>
    Public Function ContarPagosFormaPago(ByVal FormaPago As Decimal, ByRef Importe As Decimal) As Integer
        Dim Cuantos As Integer = 0
        ' Importe is added to, not reset. For example, passing 5.00 with two payments of 10.00 and
        ' 20.00 returns 2 and leaves Importe at 35.00. Deleted payments are not counted.
        For Each Pago As DsDocumentos.Documentos_PagosRow In Lin(8).Select(String.Format("Forma_Pago = {0}", zSQL.Numero(FormaPago)))
            Cuantos += 1
            Importe += Pago.Importe_Pago
        Next
        Return Cuantos
    End Function

    ''' <summary>
    ''' True when any payment was made on another day than Fecha.
    ''' </summary>
    Public Function HayPagosOtroDia(ByVal Fecha As Date) As Boolean
        For Each Pago As DsDocumentos.Documentos_PagosRow In Lin(8).Select()
            ' Only the day part is compared, so a payment made at any time on Fecha's day counts
            ' as the same day.
            If Pago.Fecha_Pago.Date <> Fecha.Date Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' True when any payment was taken on another terminal.
    ''' </summary>
    Public Function HayPagosOtroTerminal(ByVal Terminal As Decimal) As Boolean
        For Each Pago As DsDocumentos.Documentos_PagosRow In Lin(8).Select()
            If Pago.TPV_Pago <> Terminal Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Replaces the made payments with those of the new distribution in Documento, and takes its
    ''' amount handed over, change, foreign currency amounts and points payment. Anterior is the
    ''' document as it was; the amounts it had come back in Entregado, Cambio and Puntos.
    ''' </summary>
    Public Sub RedistribuirPagos(ByVal Documento As DocumentHeader, ByVal Anterior As DocumentoVenta, ByRef Entregado As Decimal, ByRef Cambio As Decimal, ByRef Puntos As Decimal)
        ' The old amounts are read from Anterior, not from this object, before anything changes.
        Entregado = Anterior.Cabecera.Importe_Entregado
        Cambio = Anterior.Cabecera.Cambio
        Puntos = Anterior.Cabecera.Importe_Pago_Puntos

        ' Only payments in state Realizado are deleted; deferred payments and other states stay.
        ' Entries of Documento with amount 0 are not added, and the new payments are dated today
        ' and carry the closing employee.
        For Each Pago As DataRow In Lin(8).Select(String.Format("Estado = {0}", CInt(EstadosCobros.Realizado)))
            Pago.Delete()
        Next
        If Documento.Lines IsNot Nothing Then
            For Each Pago As PaymentMethodAmount In Documento.Lines
                If Pago._amount = 0 Then Continue For
                MovimientoPago(Pago._paymentMethod.FormaPago_Destino, Pago._amount, Date.Today, Cabecera.Terminal, False, False, "", EstadosCobros.Realizado, Cabecera.Empleado_Cierre, 0, 0, "", TicketStatus.Open)
            Next
        End If

        Cabecera.Importe_Entregado = Documento.TipAmount
        Cabecera.Cambio = Documento.ChangeAmount
        Cabecera.Total_Entregado_Divisas_Gibraltar = Documento.ServiceCharge
        Cabecera.Cambio_Divisas_Gibraltar = Documento.RoundingAmount
        Cabecera.Pendiente = Cabecera.Total_Con_Propina > 0 AndAlso Cabecera.Total_Con_Propina > kwLimiteAplazarPagoSinCliente
    End Sub

    ''' <summary>
    ''' Adds the payments of Pagos to the document (AgregarPagosCobro); QuitarPagosAgregados takes them out again when they could
    ''' not be saved.
    ''' </summary>
    Public Sub AgregarPagosCobro(ByVal Pagos As PaymentSet)
        ' The list is cleared first, so QuitarPagosAgregados can only take back the rows of the
        ' latest call.
        PagosAnyadidos.Clear()
        For Each Pago As PaymentEntry In Pagos.Entries
            PagosAnyadidos.Add(MovimientoPago(Pago.PaymentMethod, Pago.Amount, Pago.PaymentDate, Pago.Terminal, False, False, "", EstadosCobros.Realizado, Cabecera.Empleado_Cierre, 0, 0, "", TicketStatus.Open))
        Next
        Cabecera.Pendiente = Cabecera.Total_Con_Propina > 0 AndAlso Cabecera.Total_Con_Propina > kwLimiteAplazarPagoSinCliente
    End Sub

    Public Sub QuitarPagosAgregados()
        For Each Pago As DataRow In PagosAnyadidos
            ' A row that was added and then deleted becomes Detached, so rows already gone are
            ' skipped rather than deleted a second time. Pendiente is then worked out again from
            ' what is left.
            If Pago.RowState <> DataRowState.Deleted AndAlso Pago.RowState <> DataRowState.Detached Then Pago.Delete()
        Next
        PagosAnyadidos.Clear()
        Cabecera.Pendiente = Cabecera.Total_Con_Propina > 0 AndAlso Cabecera.Total_Con_Propina > kwLimiteAplazarPagoSinCliente
    End Sub

    ''' <summary>
    ''' Builds the invoice of a customer's delivery notes (Albaranes, all of Cliente, of SubCliente
    ''' when it is not 0): one line per delivery-note line, or one per delivery note when Agrupar.
    ''' </summary>
    Public Sub FacturarAlbaranes(ByVal Albaranes As DsDocumentos.Documentos_CabeceraDataTable, ByVal Cliente As Decimal, ByVal FechaDesde As Date, ByVal FechaHasta As Date,
                   ByVal Serie As String, ByVal Agrupar As Boolean, ByVal SubCliente As Decimal, ByVal NombreSubCliente As String, ByVal Terminal As Decimal)

        ' Numero 0 asks ReservarNumero for the next free number of the series. That number stays
        ' reserved in this process until ConfirmNumber, LiberarNumero or LiberarRango releases it.
        Dim Numero As Decimal = 0
        ReservarNumero(Serie, Numero)
        MyBase.Nuevo(Serie, Numero)

        Dim Primero As DsDocumentos.Documentos_CabeceraRow = Nothing
        ' The first delivery note in table order supplies the customer's name, address, tax data
        ' and VAT mode. An empty table leaves those fields as they were.
        For Each Albaran As DsDocumentos.Documentos_CabeceraRow In Albaranes
            Primero = Albaran
            Exit For
        Next

        With Cabecera
            .Tipo = CapaUtil.ModTiposTpv.TiposDocumento.FacturaDeAlbaran
            .Terminal = Terminal
            .Fecha = Date.Today
            .Fecha_Sistema = Date.Today
            .Numero_Documento = NumeroDocumento(Serie, Numero)
            .Hora_Apertura = Date.Now
            .Hora_Cierre = .Hora_Apertura
            .Codigo_Cliente = Cliente
            .SubCliente = SubCliente
            .Nombre_SubCliente = NombreSubCliente
            If Primero IsNot Nothing Then
                .Nombre_Cliente = Primero.Nombre_Cliente
                .Nombre_Fiscal_Largo = Primero.Nombre_Fiscal_Largo
                .Direccion_Cliente = Primero.Direccion_Cliente
                .CP_Cliente = Primero.CP_Cliente
                .Poblacion_Cliente = Primero.Poblacion_Cliente
                .Provincia_Cliente = Primero.Provincia_Cliente
                .Pais_Cliente = Primero.Pais_Cliente
                .CIF_Cliente = Primero.CIF_Cliente
                .TipoDocumento_Cliente = Primero.TipoDocumento_Cliente
                .PaisResidencia_Cliente = Primero.PaisResidencia_Cliente
                .Email_Cliente = Primero.Email_Cliente
                .IVA_Incluido = Primero.IVA_Incluido
            End If
            ' Nota_Cabecera1 shows the billed period as two short dates joined by " - ".
            .Nota_Cabecera1 = String.Format("{0:d} - {1:d}", FechaDesde, FechaHasta)
        End With

        For Each Albaran As DsDocumentos.Documentos_CabeceraRow In Albaranes
            Dim LineasAlbaran As New DsDocumentos.Documentos_LineasDataTable
            Dim Ta As New zTableAdapter
            ' Each delivery note's lines are read from the database with parameters, ordered by
            ' Linea, in one query per delivery note.
            Ta.FillConParametros(LineasAlbaran, "*", "Documentos_Lineas", "Serie = @Serie AND Numero = @Numero",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Albaran.Serie), New SqlClient.SqlParameter("@Numero", Albaran.Numero)}, "Linea")

            ' When grouped, each delivery note becomes one line of 1 unit priced at its
            ' Total_Documento, described by its number and date cut to 40 characters. Its VAT
            ' rate, VAT code and department come from its first line only, and are left unset when
            ' it has no lines.
            If Agrupar Then
                Dim Linea As DsDocumentos.Documentos_LineasRow = DirectCast(Lin(1).NewRow, DsDocumentos.Documentos_LineasRow)
                Linea.Linea = MyBase.Lineas_MaximoValorEntero(1) + 1
                Linea.Descripcion = zRutinas.Left(Albaran.Numero_Documento & " " & Albaran.Fecha.ToShortDateString(), 40)
                Linea.Unidades = 1
                Linea.Precio = Albaran.Total_Documento
                Linea.Total_Sin_Dto_Linea = Albaran.Total_Documento
                Linea.Total_Linea = Albaran.Total_Documento
                Linea.IVA_Incluido = Albaran.IVA_Incluido
                If LineasAlbaran.Count > 0 Then
                    Linea.IVA = LineasAlbaran(0).IVA
                    Linea.Codigo_Iva = LineasAlbaran(0).Codigo_Iva
                    Linea.Departamento = LineasAlbaran(0).Departamento
                End If
                AnyadirLineaDeAlbaran(Linea, Albaran)
            Else
                For Each Origen As DsDocumentos.Documentos_LineasRow In LineasAlbaran
                    Dim Linea As DsDocumentos.Documentos_LineasRow = DirectCast(Lin(1).NewRow, DsDocumentos.Documentos_LineasRow)
                    ' When not grouped, each line is copied whole and then renumbered, so the
                    ' invoice keeps the line detail under its own numbering.
                    CapaUtil.zDatos.CopiaDataRow(Linea, Origen)
                    Linea.Linea = MyBase.Lineas_MaximoValorEntero(1) + 1
                    AnyadirLineaDeAlbaran(Linea, Albaran)
                Next
            End If

            Cabecera.Numero_Articulos += Albaran.Numero_Articulos
            Cabecera.Total_Puntos += Albaran.Total_Puntos
            Cabecera.Total_Puntos_Regalo += Albaran.Total_Puntos_Regalo
            ' The delivery-note rows in Albaranes are marked as invoiced with this number,
            ' terminal and date. They change only in that table; this method does not save them.
            Albaran.Facturado = True
            Albaran.Num_Documento_Facturado = Numero
            Albaran.TPV_Documento_Facturado = Terminal
            Albaran.Fecha_Documento_Facturado = Cabecera.Fecha
        Next

        ' Both percentages are recomputed from the lines. Pendiente then follows from the new
        ' total and the payments collected so far.
        Deshacer_DtoRecargo_Pct_Pactado_Por_Manual(True, True)
        Cabecera.Pendiente = Cabecera.Total_Con_Propina > 0 AndAlso Cabecera.Total_Con_Propina > kwLimiteAplazarPagoSinCliente
    End Sub

    ''' <summary>
    ''' ComprobarPrecios is not run for invoices of delivery notes, so all three adjusted totals
    ''' stay equal to Total_Linea. The line is kept out of reports and carries the delivery note's
    ''' number, terminal, series and date.
    ''' </summary>
    Private Sub AnyadirLineaDeAlbaran(ByVal Linea As DsDocumentos.Documentos_LineasRow, ByVal Albaran As DsDocumentos.Documentos_CabeceraRow)
        Linea.Total_Con_Rec_Dto = Linea.Total_Linea
        Linea.Total_Con_Rec_Dto_Stock = Linea.Total_Linea
        Linea.Total_Real_Linea = Linea.Total_Linea
        Linea.Fecha = Cabecera.Fecha
        Linea.Turno = Cabecera.Turno
        Linea.Imprimir_Linea = True
        Linea.Listar_Informes = False
        Linea.Num_Albaran = Albaran.Numero
        Linea.Terminal_Albaran = Albaran.Terminal
        Linea.Serie_Albaran = Albaran.Serie
        Linea.Fecha_Albaran = Albaran.Fecha
        Lin(1).Rows.Add(Linea)
    End Sub

    ''' <summary>
    ''' Adds to the invoice the payments already collected on its delivery notes.
    ''' </summary>
    Public Sub AgregarCobrosAlbaranes(ByVal Cobros As DsDocumentos.DtCobrosAlbaranesDataTable)
        If Lin(8) Is Nothing Then Return
        For Each Cobro As DsDocumentos.DtCobrosAlbaranesRow In Cobros
            ' Payments from delivery notes are added as remittance collections (CobroRemesa True),
            ' each with its own date and terminal.
            MovimientoPago(Cobro.Forma_Pago, Cobro.Importe_Pago, Cobro.Fecha_Pago, Cobro.TPV_Pago, False, True, "", EstadosCobros.Realizado, Cabecera.Empleado_Cierre, 0, 0, "", TicketStatus.Open)
        Next
        Cabecera.Pendiente = Cabecera.Total_Con_Propina > 0 AndAlso Cabecera.Total_Con_Propina > kwLimiteAplazarPagoSinCliente
    End Sub

    ''' <summary>
    ''' Marks this document as credited and saves it.
    ''' </summary>
    Public Sub ActualizarDocumentoAbonado()
        ' Abonado is set before Grabar so that the saved header carries it. GenerarAbonoConLineas
        ' calls this on the credited source.
        Cabecera.Abonado = True
        Grabar(False, True, True, True)
    End Sub

    ''' <summary>
    ''' Ends the editing of a saved document: its lock is released.
    ''' </summary>
    Public Sub Cerrar()
        Desbloquear()
    End Sub

    ''' <summary>
    ''' The serial numbers sold in the document that are numbers, in Lista. False when there is none.
    ''' </summary>
    Public Function ObtenerNumerosSerie(ByRef Lista As List(Of Decimal)) As Boolean
        ' Lista is created when Nothing and is added to, never cleared, so the result is also True
        ' when only entries passed in by the caller are present. Serials that do not parse as a
        ' Decimal are skipped.
        If Lista Is Nothing Then Lista = New List(Of Decimal)
        If Lin(6) Is Nothing Then Return False
        For Each Lote As DsDocumentos.Documentos_LotesNSerieRow In Lin(6).Select()
            Dim Valor As Decimal
            If Lote.N_Serie.Trim() <> "" AndAlso Decimal.TryParse(Lote.N_Serie.Trim(), Valor) Then Lista.Add(Valor)
        Next
        Return Lista.Count > 0
    End Function

    ''' <summary>
    ''' Adds one payment row to Lin(8) and returns it.
    ''' </summary>
    Private Function MovimientoPago(ByVal FormaPago As Decimal, ByVal Importe As Decimal, ByVal Fecha As Date, ByVal Terminal As Decimal,
                                    ByVal Aplazado As Boolean, ByVal CobroRemesa As Boolean, ByVal IdPago As String, ByVal Estado As EstadosCobros,
                                    ByVal Empleado As Decimal, ByVal Entregado As Decimal, ByVal Cambio As Decimal, ByVal MetaInfo As String,
                                    ByVal Origen As TicketStatus) As DsDocumentos.Documentos_PagosRow
        Dim Pago As DsDocumentos.Documentos_PagosRow = DirectCast(Lin(8).NewRow, DsDocumentos.Documentos_PagosRow)
        With Pago
            ' Linea is the highest payment line plus one. Devolucion is 1 for any negative amount,
            ' so refunds are flagged without a separate argument.
            .Linea = MyBase.Lineas_MaximoValorEntero(8) + 1
            .Forma_Pago = FormaPago
            .Importe_Pago = Importe
            .Fecha_Pago = Fecha
            .TPV_Pago = Terminal
            .Pago_Aplazado = Aplazado
            .Cobro_De_Remesa_Pago = CobroRemesa
            .IdPago = IdPago
            .Estado = Estado
            .Empleado = Empleado
            .Entregado = Entregado
            .Cambio = Cambio
            .MetaInfo = MetaInfo
            .Origen = Origen
            .Devolucion = If(Importe < 0, 1, 0)
        End With
        Lin(8).Rows.Add(Pago)
        Return Pago
    End Function

    ''' <summary>
    ''' Drops the payments copied from the credited document, so the credit note starts unpaid.
    ''' </summary>
    Private Sub ArchivarPagosAbono()
        ' Every current payment row is deleted; from then on Select no longer returns them.
        For Each Pago As DataRow In Lin(8).Select()
            Pago.Delete()
        Next
    End Sub

    ''' <summary>
    ''' Copies the supplements of order line LineaComanda that hang from LineaDesglose (0 the line
    ''' itself) to Lin(4) under document line Documento (sub-line LineaDocumento), and adds their
    ''' cost to CostePMC and CosteUPC.
    ''' </summary>
    Private Sub ObtenerSuplementoPorLinea(ByVal Documento As DsDocumentos.Documentos_LineasRow, ByVal LineaComanda As Decimal, ByVal LineaDocumento As Decimal,
                                          ByVal LineaDesglose As Decimal, ByVal TipoDesglose As ModTiposTpv.TiposDesgloseComandas,
                                          ByRef CostePMC As Decimal, ByRef CosteUPC As Decimal)
        ' Without a supplements table on either side, nothing is copied and the cost sums stay as
        ' they were.
        If Comanda.Lin(4) Is Nothing OrElse Lin(4) Is Nothing Then Return

        Dim Filtro As String = String.Format("Linea_Comandas = {0} AND Tipo_Desglose = {1} AND Linea_Desglose = {2}", zSQL.Numero(LineaComanda), CInt(TipoDesglose), zSQL.Numero(LineaDesglose))
        For Each S As DsComandas.Comandas_SuplementosRow In Comanda.Lin(4).Select(Filtro, "Linea ASC")
            Dim Sup As DsDocumentos.Documentos_SuplementosRow = DirectCast(Lin(4).NewRow, DsDocumentos.Documentos_SuplementosRow)
            With Sup
                .Linea_Documentos = Documento.Linea
                .Linea = MyBase.Lineas_MaximoValorEntero(4) + 1
                .Linea_Desglose = LineaDocumento
                .Fecha = Cabecera.Fecha
                .PLU = S.PLU
                .Descripcion = If(S.Descripcion_Ticket.Trim() <> "", S.Descripcion_Ticket, S.Descripcion)
                .Unidades = S.Unidades
                .Precio = S.Precio
                .Total_Linea = S.Total_Linea
                .Total_Con_Rec_Dto = S.Total_Linea
                .Total_Real_Linea = S.Total_Linea
                .IVA = S.IVA
                .IVA_Incluido = Cabecera.IVA_Incluido
                .Departamento = S.Departamento
                .Departamento_Principal = S.Departamento_Principal
                .Personal = S.Personal
                .Regalo = S.Regalo
                .Invitacion = S.Invitacion
                .Turno = Documento.Turno
                .Precio_Teorico_Venta = S.Precio_Teorico_Venta
                .PMC = S.PMC
                .UPC = S.UPC
                .Num_Proporcion = S.Numero_Proporcion
                .Uds_Proporcion = S.Uds_Proporcion
                .PLU_Descontar_Proporcion = S.PLU_Descontar_Proporcion
                .Suplemento_De_Menu = S.Suplemento_De_Menu
                .Puntos_Regalo = S.Puntos_Regalo
                .Tipo_Vip = S.Tipo_Vip
                .PLU_Principal = Documento.PLU
                .PLU_Mitad2 = Documento.PLU_Aux_Combinado
                .GUID_Item = S.GUID_Item
                .Tipo_Opcion_Idioma = If(S.Descripcion_Modificada, 1, 0)
            End With
            Lin(4).Rows.Add(Sup)

            ' The cost adds absolute units times unit cost, so two supplements at PMC 0.20 add
            ' 0.40 whether the units are 2 or -2. The caller applies the line's sign.
            CostePMC += Math.Abs(S.Unidades) * S.PMC
            CosteUPC += Math.Abs(S.Unidades) * S.UPC
        Next
    End Sub

    ''' <summary>
    ''' A discount or surcharge given as an amount keeps that amount and loses the agreed
    ''' percentage; one given as a percentage is worked out again from the lines. The header totals
    ''' and the tax breakdown are then rebuilt from the lines.
    ''' </summary>
    Private Sub Deshacer_DtoRecargo_Pct_Pactado_Por_Manual(ByVal RecargoDePct As Boolean, ByVal DtoDePct As Boolean)
        Dim TotalLineas As Decimal = 0
        For Each L As DsDocumentos.Documentos_LineasRow In Lin(1).Select()
            TotalLineas += L.Total_Linea
        Next

        With Cabecera
            .Total_Lineas = TotalLineas
            .Dto_Base = TotalLineas
            ' For example, lines totalling 100.00 with Dto_Pct 10 give Dto_Importe 10.00 and
            ' Recargo_Base 90.00, and Recargo_Pct 5 then gives Recargo_Importe 4.50. When a flag
            ' is False, the amount already in the header stays and its percentage becomes 0.
            If DtoDePct Then
                .Dto_Importe = FPrecioParaTotal(TotalLineas * .Dto_Pct / 100)
            Else
                .Dto_Pct = 0
            End If
            .Recargo_Base = TotalLineas - .Dto_Importe
            If RecargoDePct Then
                .Recargo_Importe = FPrecioParaTotal(.Recargo_Base * .Recargo_Pct / 100)
            Else
                .Recargo_Pct = 0
            End If

            Dim Dinero As New zClsDinero()
            For Each L As DsDocumentos.Documentos_LineasRow In Lin(1).Select()
                Dinero.SumarDinero(New zClsDineroUnitario(L.Total_Linea, L.Codigo_Iva, L.IVA, .IVA_Incluido))
            Next
            ' The net of surcharge minus discount (4.50 - 10.00 = -5.50 in the example above) is
            ' fed into the VAT breakdown. This happens only when there is at least one rate to
            ' receive it.
            If .Recargo_Importe - .Dto_Importe <> 0 AndAlso Dinero.NumeroIvas > 0 Then
                Dinero.SumarDinero(.Recargo_Importe - .Dto_Importe)
            End If
            Dinero.OrdenarPorIva()

            ' The five header slots are filled in rate order from the sorted breakdown. A sixth or
            ' later rate adds its base and VAT into slot 5 and overwrites that slot's code and
            ' rate.
            Dim Codigos() As Decimal = {0, 0, 0, 0, 0}
            Dim Ivas() As Decimal = {0, 0, 0, 0, 0}
            Dim Bases() As Decimal = {0, 0, 0, 0, 0}
            Dim Cuotas() As Decimal = {0, 0, 0, 0, 0}
            For i As Integer = 0 To Dinero.NumeroIvas - 1
                ' More than five rates are added to the fifth slot.
                Dim k As Integer = Math.Min(i, 4)
                Codigos(k) = Dinero.Desglose(i).CodigoIva
                Ivas(k) = Dinero.Desglose(i).Iva
                Bases(k) += FPrecioParaTotal(Dinero.Desglose(i).ValorBase)
                Cuotas(k) += FPrecioParaTotal(Dinero.Desglose(i).ValorIva)
            Next
            .Codigo_IVA1 = Codigos(0) : .IVA1 = Ivas(0) : .Base1 = Bases(0) : .Importe_IVA1 = Cuotas(0)
            .Codigo_IVA2 = Codigos(1) : .IVA2 = Ivas(1) : .Base2 = Bases(1) : .Importe_IVA2 = Cuotas(1)
            .Codigo_IVA3 = Codigos(2) : .IVA3 = Ivas(2) : .Base3 = Bases(2) : .Importe_IVA3 = Cuotas(2)
            .Codigo_IVA4 = Codigos(3) : .IVA4 = Ivas(3) : .Base4 = Bases(3) : .Importe_IVA4 = Cuotas(3)
            .Codigo_IVA5 = Codigos(4) : .IVA5 = Ivas(4) : .Base5 = Bases(4) : .Importe_IVA5 = Cuotas(4)

            ' Total_Documento is rebuilt from the rounded bases and VAT amounts, not from the line
            ' totals. The tip is added on top for Total_Con_Propina.
            .Total_Documento = Bases.Sum() + Cuotas.Sum()
            .Total_Con_Propina = .Total_Documento + .Propina
        End With
    End Sub

    ''' <summary>
    ''' Spreads the header discount and surcharge over the lines in proportion to their totals, so
    ''' that the lines add up to the document; the rounding rest goes to the largest line.
    ''' </summary>
    Private Sub ComprobarPrecios()
        ' Ajuste is surcharge minus discount. For example, -5.50 spread over lines of 60.00 and
        ' 40.00 (Total_Lineas 100.00) gives shares of -3.30 and -2.20, so Total_Con_Rec_Dto
        ' becomes 56.70 and 37.80. With no lines or a zero Total_Lineas, the method returns before
        ' any division.
        Dim Ajuste As Decimal = Cabecera.Recargo_Importe - Cabecera.Dto_Importe
        Dim Lineas() As DataRow = Lin(1).Select()
        If Lineas.Length = 0 OrElse Cabecera.Total_Lineas = 0 Then Return

        Dim Repartido As Decimal = 0
        Dim Mayor As DsDocumentos.Documentos_LineasRow = Nothing
        For Each L As DsDocumentos.Documentos_LineasRow In Lineas
            Dim Parte As Decimal = FPrecioParaTotal(Ajuste * L.Total_Linea / Cabecera.Total_Lineas)
            L.Total_Con_Rec_Dto = L.Total_Linea + Parte
            L.Total_Con_Rec_Dto_Stock = L.Total_Con_Rec_Dto
            L.Total_Real_Linea = L.Total_Con_Rec_Dto
            Repartido += Parte
            If Mayor Is Nothing OrElse Math.Abs(L.Total_Linea) > Math.Abs(Mayor.Total_Linea) Then Mayor = L
        Next
        ' Shares rounded by FPrecioParaTotal may not add up to Ajuste. The rest goes to the line
        ' with the largest absolute Total_Linea, the first one on a tie.
        If Repartido <> Ajuste Then
            Mayor.Total_Con_Rec_Dto += Ajuste - Repartido
            Mayor.Total_Con_Rec_Dto_Stock = Mayor.Total_Con_Rec_Dto
            Mayor.Total_Real_Linea = Mayor.Total_Con_Rec_Dto
        End If

        ' Base and Importe_IVA are worked out again from the adjusted Total_Real_Linea, so they
        ' include the line's share of the header discount and surcharge.
        For Each L As DsDocumentos.Documentos_LineasRow In Lineas
            Dim Dinero As New zClsDinero(TipoRedondeo.VentasParaTotal)
            Dinero.Asignar(L.Total_Real_Linea, L.IVA, L.IVA_Incluido, 0)
            L.Base = Dinero.ValorBase()
            L.Importe_IVA = Dinero.ValorIva()
        Next
    End Sub

    ''' <summary>
    ''' Reserves the number of the next document of Serie, or Numero when it is given, so that no
    ''' other sale of this process takes it before the document is saved.
    ''' </summary>
    Public Shared Sub ReservarNumero(ByVal Serie As String, ByRef Numero As Decimal)
        ' The lock on the shared dictionary makes threads of this process that reserve at the same
        ' time get different numbers.
        SyncLock NumerosReservados
            Dim Reservados As SortedSet(Of Decimal) = Nothing
            If Not NumerosReservados.TryGetValue(Serie, Reservados) Then
                Reservados = New SortedSet(Of Decimal)
                NumerosReservados.Add(Serie, Reservados)
            End If
            ' A number above 0 is reserved as given, and reserving it again changes nothing
            ' because SortedSet ignores duplicates. Otherwise the next number is one above the
            ' largest of the last saved number, the series counter and the numbers reserved here.
            ' For example, saved 41, counter 43 and reserved {44} give 45.
            If Numero <= 0 Then
                Dim Ultimo As Decimal = 0
                ObtenerUltimoNumero(Serie, Ultimo, Nothing)
                Dim Series As New FiscalRegistry(False)
                If Series.Leer(Serie) AndAlso Not Series.RowSerie.IsNull("Contador_Documentos") Then
                    Ultimo = Math.Max(Ultimo, Series.RowSerie.Contador_Documentos)
                End If
                If Reservados.Count > 0 Then Ultimo = Math.Max(Ultimo, Reservados.Max)
                Numero = Ultimo + 1
            End If
            Reservados.Add(Numero)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Gives back the reserved numbers from Desde to Hasta of every series.
    ''' </summary>
    Public Shared Sub LiberarRango(ByVal Desde As Decimal, ByVal Hasta As Decimal)
        SyncLock NumerosReservados
            For Each Reservados As SortedSet(Of Decimal) In NumerosReservados.Values
                ' The range applies to every series at once, so releasing 10 to 12 frees those
                ' numbers in all series alike.
                Reservados.RemoveWhere(Function(n) n >= Desde AndAlso n <= Hasta)
            Next
        End SyncLock
    End Sub

    ''' <summary>
    ''' Gives back one reserved number of Serie.
    ''' </summary>
    Public Shared Sub LiberarNumero(ByVal Serie As String, ByVal Numero As Decimal)
        SyncLock NumerosReservados
            Dim Reservados As SortedSet(Of Decimal) = Nothing
            ' An unknown series or number is ignored.
            If NumerosReservados.TryGetValue(Serie, Reservados) Then Reservados.Remove(Numero)
        End SyncLock
    End Sub

    ''' <summary>
    ''' The number of this saved document is taken for good: the reservation ends and the series
    ''' counter moves up to it.
    ''' </summary>
    Public Sub ConfirmNumber()
        LiberarNumero(Cabecera.Serie, Cabecera.Numero)
        FiscalRegistry.ActualizarUltimoNumero(Cabecera.Serie, Cabecera.Numero, "", True)
    End Sub

    ''' <summary>
    ''' The highest number saved in Serie and the date of that document (0 and the minimum date
    ''' when the series has no document).
    ''' </summary>
    Public Shared Sub ObtenerUltimoNumero(ByVal Serie As String, ByRef Numero As Decimal, ByRef Fecha As Date)
        Dim Tabla As New DsDocumentos.Documentos_CabeceraDataTable
        Dim Ta As New zTableAdapter
        ' TOP 1 ordered by Numero DESC gives the highest number. Fecha is that document's date,
        ' which need not be the latest date in the series; ObtenerFechaUltimaFactura reads
        ' MAX(Fecha) for that.
        Ta.FillConParametros(Tabla, "TOP 1 *", "Documentos_Cabecera", "Serie = @Serie",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie)}, "Numero DESC", True)
        If Tabla.Count = 0 Then
            Numero = 0
            Fecha = zSQL.FechaMinima
        Else
            Numero = Tabla(0).Numero
            Fecha = Tabla(0).Fecha
        End If
    End Sub

    ''' <summary>
    ''' The date of the latest document of Serie, the minimum date when it has none.
    ''' </summary>
    Public Shared Function ObtenerFechaUltimaFactura(ByVal Serie As String) As Date
        Dim Ta As New zTableAdapter
        Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT MAX(Fecha) FROM Documentos_Cabecera WHERE Serie = @Serie",
                                                               New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie)})
        ' MAX over no rows returns NULL, which is read here as FechaMinima.
        If Valor Is Nothing OrElse IsDBNull(Valor) Then Return zSQL.FechaMinima
        Return CDate(Valor)
    End Function

    ''' <summary>
    ''' The number of the invoice in which the document of Serie and Numero was invoiced, 0 when it
    ''' has not been invoiced.
    ''' </summary>
    Public Shared Function ObtenerNumeroDocumentoGS(ByVal Serie As String, ByVal Numero As Decimal) As Decimal
        Dim Ta As New zTableAdapter
        Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT Num_Documento_Facturado FROM Documentos_Cabecera WHERE Serie = @Serie AND Numero = @Numero",
                                                               New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie), New SqlClient.SqlParameter("@Numero", Numero)})
        ' A missing document and a NULL column both give 0.
        If Valor Is Nothing OrElse IsDBNull(Valor) Then Return 0
        Return CDec(Valor)
    End Function
#End Region

#Region "IDocumentoFiscalNativo"
    ''' <summary>
    ''' Reads and writes the header column directly. CargarDesdeComandas sets it to "", and
    ''' AsignarAbonoDeDocumento copies it from the credit note.
    ''' </summary>
    Public Property VendedorNIF As String Implements IDocumentoFiscalNativo.VendedorNIF
        Get
            Return Cabecera.VendedorNIF
        End Get
        Set(value As String)
            Cabecera.VendedorNIF = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the fiscal signing results. The GenerarAbono methods and AsignarAbonoDeDocumento
    ''' blank these same four fields on the documents they build.
    ''' </summary>
    Public Sub AsignaResultadoFirma(sQR As String, sIdentificativo As String, sIdentificativoSub1 As String, sIdentificativoSub2 As String) Implements IDocumentoFiscalNativo.AsignaResultadoFirma
        Cabecera.ControlFiscalQR = sQR
        Cabecera.ControlFiscalIdentificativo = sIdentificativo
        Cabecera.ControlFiscalIdentificativo1 = sIdentificativoSub1
        Cabecera.ControlFiscalIdentificativo2 = sIdentificativoSub2
    End Sub

    Public Function TerminalDeFactura() As Integer Implements IDocumentoFiscalNativo.TerminalDeFactura
        Return CInt(Cabecera.Terminal)
    End Function

    Public Function SerieDeFactura() As String Implements IDocumentoFiscalNativo.SerieDeFactura
        Return Cabecera.Serie
    End Function

    Public Sub GrabarCorreccion() Implements IDocumentoFiscalNativo.GrabarCorreccion
        Grabar(False, True, True, True)
    End Sub

    ''' <summary>
    ''' The sale as the fiscal control sends it: the customer when it is identified, the header and
    ''' one line per document line; InfoFraRectificada is the DocumentFlags of a corrected document.
    ''' </summary>
    Public Function ObtenerFacturaInfo(InfoGlobal As InfoGlobalControlFiscal, InfoFraRectificada As Object, Optional EsChequeo As Boolean = False, Optional RecargarInfoCliente As Boolean = False) As FacturaInfo Implements IDocumentoFiscalNativo.ObtenerFacturaInfo
        Dim Info As New FacturaInfo
        ' A recipient counts only when it has a document type above 0 and a non-blank tax id. With
        ' a recipient the document is a full invoice, otherwise a simplified one, and a corrected
        ' document turns either into its rectifying kind.
        Dim ConCliente As Boolean = Cabecera.TipoDocumento_Cliente > 0 AndAlso Cabecera.CIF_Cliente.Trim() <> ""
        ' TryCast gives Nothing for any object that is not DocumentFlags, which is then treated as
        ' no corrected document.
        Dim Rectificada As DocumentFlags = TryCast(InfoFraRectificada, DocumentFlags)

        If Rectificada IsNot Nothing Then
            Info.TipoDocumento = If(ConCliente, EnumeracionesFiscales.TipoDocumentoEmitir.RectificativaFactura, EnumeracionesFiscales.TipoDocumentoEmitir.RectificativaFacturaSimplificada)
            Info.FacturaRectificada_Serie = Rectificada.Serie
            Info.FacturaRectificada_Numero = Rectificada.Numero.ToString("0")
            Info.FacturaRectificada_Fecha = Rectificada.Fecha
            Info.FacturaRectificada_Base = Rectificada.Base
            Info.FacturaRectificada_CuotaIVA = Rectificada.CuotaIVA
            Info.FacturaRectificada_CuotaRE = Rectificada.CuotaRE
            Info.FacturaRectificada_ImporteTotal = Rectificada.ImporteTotal
        Else
            Info.TipoDocumento = If(ConCliente, EnumeracionesFiscales.TipoDocumentoEmitir.Factura, EnumeracionesFiscales.TipoDocumentoEmitir.FacturaSimplificada)
        End If

        If ConCliente Then
            Info.Destinatario_Identificador.AsignarDesdeTipoDocumento_Cliente(Cabecera.CIF_Cliente, Cabecera.TipoDocumento_Cliente, Cabecera.PaisResidencia_Cliente)
            ' The long fiscal name is preferred; the short name is used when it is blank.
            Info.Destinatario_Descripcion = If(Cabecera.Nombre_Fiscal_Largo.Trim() <> "", Cabecera.Nombre_Fiscal_Largo, Cabecera.Nombre_Cliente)
            Info.Destinatario_CodigoPostal = Cabecera.CP_Cliente
            Info.Destinatario_Direccion = Cabecera.Direccion_Cliente
        End If

        Info.CabeceraFactura_Serie = Cabecera.Serie
        Info.CabeceraFactura_Numero = Cabecera.Numero.ToString("0")
        Info.CabeceraFactura_Terminal = Cabecera.Terminal.ToString("0")
        Info.CabeceraFactura_FechaHora = Cabecera.Hora_Cierre
        Info.CabeceraFactura_FechaOperacion = Cabecera.Fecha
        Info.CabeceraFactura_Descripcion = Cabecera.Numero_Documento
        Info.CabeceraFactura_ImporteTotal = Cabecera.Total_Documento
        Info.ControlarDesajusteLineas = True

        ' Only Lin(1) is sent. Each line's base, VAT and total are recomputed from
        ' Total_Real_Linea, and the unit price is the base per unit, or 0 when Unidades is 0 so
        ' that no division by zero happens.
        For Each L As DsDocumentos.Documentos_LineasRow In Lin(1).Select()
            Dim Dinero As New zClsDinero()
            Dinero.Asignar(L.Total_Real_Linea, L.IVA, L.IVA_Incluido, 0)
            Dim Base As Decimal = Dinero.ValorBase()
            Dim Unitario As Decimal = If(L.Unidades <> 0, Base / L.Unidades, 0)
            Info.Lineas.Add(New FacturaInfo_Linea(L.Descripcion, L.Unidades, Dinero.ValorConIva(), Base, L.IVA, Unitario,
                                                  EnumeracionesFiscales.TipoItemLinea.Producto, CType(L.ExencionIVA, EnumeracionesFiscales.TipoOperacionIVA),
                                                  Dinero.ValorIva(), 0D, 0D, 0D, L.Departamento))
        Next
        Return Info
    End Function
#End Region

#Region "Consultas"
    ''' <summary>
    ''' The document number as it is printed and searched: the series followed by the number padded
    ''' to 8 digits, so Serie "A" with Numero 42 gives "A00000042".
    ''' </summary>
    Public Shared Function NumeroDocumento(ByVal Serie As String, ByVal Numero As Decimal) As String
        ' PadLeft never cuts, so a number of more than 8 digits such as 123456789 is kept whole as
        ' "A123456789". The "0" format rounds away any decimals.
        Return Serie & Numero.ToString("0").PadLeft(8, "0"c)
    End Function

    ''' <summary>
    ''' Reads the document with that series and number, with all its tables. A missing document
    ''' comes back empty (HayDatos False).
    ''' </summary>
    Public Shared Function LeerDocumento(ByVal Serie As String, ByVal Numero As Decimal) As DocumentoVenta
        ' All eight tables are linked so that every Lin(n) can be read. The return value of Leer
        ' is not looked at here.
        Dim Documento As New DocumentoVenta(True, True, True, True, True, True, True, True)
        Documento.Leer(Serie, Numero)
        Return Documento
    End Function

    ''' <summary>
    ''' The total of the documents of type Tipo of a terminal's day, of shift Turno when it is
    ''' above 0.
    ''' </summary>
    Public Shared Function ImportePorTipo(ByVal Tipo As Decimal, ByVal Fecha As Date, ByVal Terminal As Decimal, ByVal Turno As Decimal) As Decimal
        Return ValorDelTurno("SUM(Total_Con_Propina)", Tipo, Fecha, Terminal, Turno)
    End Function

    ''' <summary>
    ''' The first and last document numbers of those documents, 0 when there are none.
    ''' </summary>
    Public Shared Function NumeroInicial(ByVal Tipo As Decimal, ByVal Fecha As Date, ByVal Terminal As Decimal, ByVal Turno As Decimal) As Decimal
        Return ValorDelTurno("MIN(Numero)", Tipo, Fecha, Terminal, Turno)
    End Function

    Public Shared Function NumeroFinal(ByVal Tipo As Decimal, ByVal Fecha As Date, ByVal Terminal As Decimal, ByVal Turno As Decimal) As Decimal
        Return ValorDelTurno("MAX(Numero)", Tipo, Fecha, Terminal, Turno)
    End Function

    ''' <summary>
    ''' A Turno of 0 or below leaves the shift out of the WHERE, so the whole day is used. SUM, MIN
    ''' and MAX over no rows give NULL, which comes back as 0. Fecha is passed without its time part
    ''' and compared with equality.
    ''' </summary>
    Private Shared Function ValorDelTurno(ByVal Expresion As String, ByVal Tipo As Decimal, ByVal Fecha As Date, ByVal Terminal As Decimal, ByVal Turno As Decimal) As Decimal
        Dim Parametros As New List(Of SqlClient.SqlParameter) From {
            New SqlClient.SqlParameter("@Tipo", Tipo),
            New SqlClient.SqlParameter("@Fecha", Fecha.Date),
            New SqlClient.SqlParameter("@Terminal", Terminal)}
        Dim Sql As String = "SELECT " & Expresion & " FROM Documentos_Cabecera WHERE Tipo = @Tipo AND Fecha = @Fecha AND Terminal = @Terminal"
        If Turno > 0 Then
            Sql &= " AND Turno = @Turno"
            Parametros.Add(New SqlClient.SqlParameter("@Turno", Turno))
        End If

        Dim Ta As New zTableAdapter
        Dim Valor As Object = Ta.EjecutarEscalarConParametros(Sql, Parametros)
        If Valor Is Nothing OrElse IsDBNull(Valor) Then Return 0
        Return CDec(Valor)
    End Function

    ''' <summary>
    ''' The payment rows of the documents whose header meets Condicion (a WHERE on
    ''' Documentos_Cabecera).
    ''' </summary>
    Public Shared Function Obtener_Filas_FormasPago_Nuevo(ByVal Condicion As String) As DsInformesPuente.DtFormasPagoNuevoDataTable
        Dim Tabla As New DsInformesPuente.DtFormasPagoNuevoDataTable
        Dim Ta As New zTableAdapter
        ' Condicion is placed as SQL text in the WHERE of the join. Both tables have Serie and
        ' Numero, so those columns must be written with their table name. Rows come sorted by
        ' series, number and line.
        Ta.FillMasivo(Tabla, "Documentos_Pagos.*",
                      "Documentos_Pagos INNER JOIN Documentos_Cabecera ON Documentos_Pagos.Serie = Documentos_Cabecera.Serie AND Documentos_Pagos.Numero = Documentos_Cabecera.Numero",
                      Condicion, "Documentos_Pagos.Serie, Documentos_Pagos.Numero, Documentos_Pagos.Linea", True, True)
        Return Tabla
    End Function
#End Region

End Class
