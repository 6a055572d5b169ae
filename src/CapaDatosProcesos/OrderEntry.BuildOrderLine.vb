' Builds one new order line row for an article, or returns Nothing when the article cannot or
' should not be sold at that moment. Attributes come from the profile article row when one is
' given and from the base article row otherwise. Interactive steps then run in order: free
' description, price confirmation, scale weighing and unit control, any of which can abort. The
' caller's context supplies the price and discount and may be changed by the price step. The row
' comes from NewRow and is not added to any table here, so the caller must add it.
#Region "Imports"

Imports System.ComponentModel
Imports System.ServiceModel.Dispatcher
Imports VellaLio.Taxes.Shared
Imports BrabeRo
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports CapaDatosProcesos.DataProcesos
Imports CapaRecursos
Imports CapaUtil
Imports CapaUtil.ModTiposTpv
Imports CapaUtil.zCifrado
Imports CapaUtil.zDecimales
Imports CapaUtil.zFechas
Imports CapaUtil.zRutinas
Imports CapaUtil.zXML
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Newtonsoft.Json.Linq
Imports Perifericos
Imports Syncfusion.XlsIO.Parser.Biff_Records
Imports System.Data.SqlClient
Imports DominioCustomerAndFood_TPV.Dominio.Comandas
Imports System.ServiceModel.Description
Imports System.ServiceModel
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel.Channels

#End Region

Partial Public Class OrderEntry
    Implements IDisposable
    Implements IEmisorMensajes
    Implements IProveedorDisenyosImpresion

#Region "Atributos"

#End Region

    ''' <summary>
    ''' The returned row is detached (NewRow) and fully filled. Every abort path returns Nothing
    ''' after any message has been shown, so callers only need a null check. CodigoDeptoPrincipal is
    ''' non-zero when the line belongs under a main department; it selects the profile's sub print
    ''' level and grouping and is stored in Departamento_Principal.
    ''' </summary>
    Private Function BuildOrderLine(ByVal order As Order2, ByVal profileArticle As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal article As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow, ByVal context As ArticleLineContext, ByVal units As Decimal, ByVal manualWeight As Boolean, ByVal sizeColor As CapaUtil.ModTiposTpv.TallaColorCopa, Optional ByVal CodigoDeptoPrincipal As Decimal = 0) As CapaDatos.DsComandas.Comandas_LineasRow

        ' nuevoPrecio starts at 0 and is only meaningful once the price-change handler has filled
        ' it. pesoBalanza and pesoEstable are passed to the scale call.
        Dim nuevoPrecio As Decimal, pesoBalanza As Decimal
        Dim pesoEstable As Boolean

        If article Is Nothing Then Return Nothing

        ' AndAlso binds tighter than OrElse. The test is therefore (profile row present and not
        ' sellable) or (base article not sellable), and the base article's flag is checked even
        ' when a profile row exists.
        If Not profileArticle Is Nothing AndAlso Not profileArticle.Vendible OrElse Not article.Es_Vendible Then
            MessageBoxError(Traducs.Traducs.Traduc(9166), False, False)
            Return Nothing
        End If

        ' With PLU zero, the names and descriptions of the three dimensions are blanked so the TyC
        ' text columns come out empty. The dimension numbers and TyC itself are still copied as
        ' given.
        If sizeColor.PLU = 0 Then
            sizeColor.NombreD1 = "" : sizeColor.DescripcionD1 = ""
            sizeColor.NombreD2 = "" : sizeColor.DescripcionD2 = ""
            sizeColor.NombreD3 = "" : sizeColor.DescripcionD3 = ""
        End If

        Dim codigo As Decimal
        Dim descripcion As String
        Dim descTicket As String
        Dim descCocina As String
        Dim descDisplay As String
        Dim descripcionLibre As Boolean
        Dim confirmarPrecio As Boolean
        Dim deptoVenta As Decimal
        Dim impresorasAux As String
        Dim codigoIva As Decimal
        Dim iva As Decimal
        Dim avisarModifPrecio As Boolean
        Dim noAvisarSiCero As Boolean
        Dim precioModificable As Boolean
        Dim noImprimirSiCero As Boolean
        Dim esPeso As Boolean
        Dim nivelImpresion As Decimal
        Dim tipoAgrupacion As Decimal
        Dim tipoDesglose As ModTiposTpv.TiposDesgloseComandas
        Dim codigoDesglose As Decimal
        Dim pmc As Decimal
        Dim upc As Decimal
        Dim puntosExtra As Decimal
        Dim puntosPorImporte As Decimal
        Dim puntosRegalar As Decimal
        Dim puntosRegalo As Decimal
        Dim tipoOferta As Decimal
        Dim descripRegalo As String
        Dim prefijoOferta As String
        Dim productoServicio As Decimal
        Dim regimenIva As Integer
        ' Profile values replace base article values completely; no field mixes the two sources.
        ' Temporada is the only attribute read from the base article afterwards.
        If Not profileArticle Is Nothing Then
            codigo = profileArticle.Cod_Articulo
            descripcion = profileArticle.Descripcion
            descTicket = profileArticle.Descripcion_Ticket
            descCocina = profileArticle.Descripcion_Cocina
            descDisplay = profileArticle.Descripcion_Display
            descripcionLibre = profileArticle.Descripcion_Libre
            confirmarPrecio = profileArticle.Confimacion_Precio
            deptoVenta = profileArticle.Cod_Depto_Venta
            codigoIva = profileArticle.Cod_Iva_Venta
            iva = profileArticle.Iva
            impresorasAux = profileArticle.Impresoras_Aux
            avisarModifPrecio = profileArticle.Avisar_Modif_Precio_Peso
            noAvisarSiCero = profileArticle.No_Avisar_Si_Precio_O_Unid_Cero
            precioModificable = profileArticle.Precio_Modificable
            noImprimirSiCero = profileArticle.No_Imprimir_Ticket_Si_Valor_Cero
            esPeso = profileArticle.Es_Peso
            ' A zero CodigoDeptoPrincipal uses the normal print level and grouping. Any other
            ' value uses the _Sub variants. The base-article branch has no such switch.
            If CodigoDeptoPrincipal = 0 Then
                nivelImpresion = profileArticle.Nivel_Impresion
                tipoAgrupacion = profileArticle.Tipo_Agrupacion_General
            Else
                nivelImpresion = profileArticle.Nivel_Impresion_Sub
                tipoAgrupacion = profileArticle.Tipo_Agrupacion_General_Sub
            End If
            pmc = profileArticle.PMC
            upc = profileArticle.UPC
            ' The first positive association wins, in the order menu, fast food, treatment. For
            ' example, menu 0 and fast food 12 give FASTFOOD with code 12. The profile branch
            ' never yields PACK.
            If profileArticle.CodigoAsocMenu > 0 Then
                codigoDesglose = profileArticle.CodigoAsocMenu
                tipoDesglose = TiposDesgloseComandas.MENU
            ElseIf profileArticle.CodigoAsocFastFood > 0 Then
                codigoDesglose = profileArticle.CodigoAsocFastFood
                tipoDesglose = TiposDesgloseComandas.FASTFOOD
            ElseIf profileArticle.CodigoAsocTratamiento > 0 Then
                codigoDesglose = profileArticle.CodigoAsocTratamiento
                tipoDesglose = TiposDesgloseComandas.TRATAMIENTO
            Else
                codigoDesglose = 0
                tipoDesglose = TiposDesgloseComandas.SinDesglose
            End If
            ' Points fields are zeroed unless the article is flagged for points, so stale values
            ' in the row are never carried into the line.
            If profileArticle.Articulo_Con_Puntos Then
                puntosExtra = profileArticle.Puntos_Extras
                puntosPorImporte = profileArticle.Puntos_Por_Cada_X_Importe
                puntosRegalar = profileArticle.Puntos_Regalar_Y_Puntos
            Else
                puntosExtra = 0
                puntosPorImporte = 0
                puntosRegalar = 0
            End If
            ' Gift points apply only to articles marked as gifts; otherwise they are 0.
            If profileArticle.Articulo_Regalo Then puntosRegalo = profileArticle.Puntos_Necesarios_Art_Regalo Else puntosRegalo = 0
            tipoOferta = profileArticle.Tipo_Oferta_Activa
            descripRegalo = profileArticle.Oferta2_Descrip_Regalo
            prefijoOferta = profileArticle.Prefijo_Texto_Oferta
            productoServicio = profileArticle.Producto_Servicio
            regimenIva = profileArticle.RegimenIvaForzado
        Else
            codigo = article.Codigo
            descripcion = article.Descripcion
            descTicket = article.Descripcion_Ticket
            descCocina = article.Descripcion_Cocina
            descDisplay = article.Descripcion_Display
            descripcionLibre = article.Es_Descripcion_Libre
            confirmarPrecio = article.Es_Confirmacion_Precio
            deptoVenta = article.Cod_Depto_Venta
            codigoIva = article.Codigo_IVA_Venta
            iva = article.Iva
            impresorasAux = article.Impresora_Aux
            avisarModifPrecio = article.Es_Avisar_Modific_Precio_Peso
            noAvisarSiCero = article.Es_No_Avisar_Si_Precio_O_Uds_Cero
            precioModificable = article.Precio_Modificable
            noImprimirSiCero = article.Es_No_Imprimir_Ticket_Si_Cero
            esPeso = article.Es_Peso
            nivelImpresion = article.Nivel_Impresion
            tipoAgrupacion = article.Tipo_Agrupacion_General
            pmc = article.PMC
            upc = article.UPC
            ' Same priority as the profile branch, with PACK checked last. PACK can only come from
            ' the base article.
            If article.CodigoAsocMenu > 0 Then
                codigoDesglose = article.CodigoAsocMenu
                tipoDesglose = TiposDesgloseComandas.MENU
            ElseIf article.CodigoAsocFastFood > 0 Then
                codigoDesglose = article.CodigoAsocFastFood
                tipoDesglose = TiposDesgloseComandas.FASTFOOD
            ElseIf article.CodigoAsocTratamiento > 0 Then
                codigoDesglose = article.CodigoAsocTratamiento
                tipoDesglose = TiposDesgloseComandas.TRATAMIENTO
            ElseIf article.CodigoAsocPack > 0 Then
                codigoDesglose = article.CodigoAsocPack
                tipoDesglose = TiposDesgloseComandas.PACK
            Else
                codigoDesglose = 0
                tipoDesglose = TiposDesgloseComandas.SinDesglose
            End If
            If article.Es_Articulo_Con_Puntos Then
                puntosExtra = article.Puntos_Extra
                puntosPorImporte = article.Puntos_Por_Cada_X_Importe
                puntosRegalar = article.Puntos_Regalar_Y_Puntos
            Else
                puntosExtra = 0
                puntosPorImporte = 0
                puntosRegalar = 0
            End If


            If article.Es_Articulo_Regalo Then puntosRegalo = article.Puntos_Necesarios_Articulo_Regalo Else puntosRegalo = 0

            ' Recupera la información de oferta
            tipoOferta = article.Tipo_Oferta_Activa
            descripRegalo = article.Oferta2_Descrip_Regalo
            prefijoOferta = article.Prefijo_Texto_Oferta

            productoServicio = article.Producto_Servicio
            regimenIva = article.RegimenIvaForzado

        End If

        ' The handler receives the prompt, the description and the flag. The new text is taken
        ' only when the handler clears permitirModificacion and returns non-blank text. With no
        ' handler the flag stays True and the description is unchanged.
        If descripcionLibre Then
            Dim permitirModificacion As Boolean = True
            Dim nuevaDescripcion As String = descripcion
            If _messageRequested IsNot Nothing Then
                _messageRequested.Invoke(Traducs.Traducs.Traduc(9169), nuevaDescripcion, permitirModificacion)
            End If
            If permitirModificacion = False AndAlso nuevaDescripcion.Trim <> "" Then
                ' The text is cut to 40 characters first and trimmed after, so the result can be
                ' shorter than 40. A real change replaces the ticket, kitchen and display texts as
                ' well.
                nuevaDescripcion = zRutinas.Left(nuevaDescripcion, 40, False)
                nuevaDescripcion = nuevaDescripcion.Trim
                If nuevaDescripcion <> descripcion Then
                    descripcion = nuevaDescripcion
                    descCocina = descripcion
                    descTicket = descripcion
                    descDisplay = descripcion
                End If
            End If
        End If
        ' Blank or whitespace-only secondary descriptions fall back to the main description, so
        ' the printed and displayed texts are never empty when the main one is not.
        If descTicket.Trim = "" Then descTicket = descripcion
        If descCocina.Trim = "" Then descCocina = descripcion
        If descDisplay.Trim = "" Then descDisplay = descripcion
        ' A positive _forcedLevel overrides the print level from either source; zero or negative
        ' leaves it alone.
        If _forcedLevel > 0 Then
            nivelImpresion = _forcedLevel
        End If


        ' The warning sound repeats only when it is configured and enabled for price confirmation.
        ' Repetitions and interval are cast to Integer for the handler.
        If confirmarPrecio Then
            '> Lanza evento de confirmacion de precios
            Dim permitirPrecio As Boolean = True
            If _configuration.PlaysMissingItemSound AndAlso _configuration.MissingItemSound.Ejecutar_EnConfirmacionDePrecios Then
                If _confirmationRepeat IsNot Nothing Then
                    _confirmationRepeat.Invoke(CInt(_configuration.MissingItemSound.Repeticiones), CInt(_configuration.MissingItemSound.Intervalo))
                End If
            End If
            If _priceChange IsNot Nothing Then
                ' The handler sees the current rounded price and writes the entered one into
                ' nuevoPrecio. Clearing permitirPrecio accepts it: the unrounded price becomes
                ' nuevoPrecio and Precio is recomputed through FPrecio. _isSplit later marks the
                ' line as Precio_Manual.
                _priceChange.Invoke(descripcion, context._discountDetails.Precio, nuevoPrecio, permitirPrecio)
            End If
            If permitirPrecio = False Then
                context._isSplit = True
                context._discountDetails.PrecioSinRedondear = nuevoPrecio
                context._discountDetails.Precio = FPrecio(context._discountDetails.PrecioSinRedondear)
            End If
        End If
        Dim numTransaccion As String = ""
        ' When this fiscal flag is on, the whole scale step is skipped. The line is then marked
        ' Peso_Aproximado, and the flag also becomes the fallback for Articulo_De_Peso.
        Dim pesoAproximado As Boolean = _fiscalState.IsColorEnabled
        If Not pesoAproximado Then
            Dim precioBalanza As Decimal = 0
            Dim pesadaConfirmada As Boolean = False
            ' A zero waiter code is sent when no waiter is current. A False result aborts without
            ' creating a line.
            If Not ScaleLock.VenderPLU(If(CurrentWaiter IsNot Nothing, CurrentWaiter.Codigo, 0D), esPeso, descDisplay, context._discountDetails.PrecioSinRedondear, manualWeight, units, precioBalanza, pesadaConfirmada, pesoBalanza, pesoEstable, _isWeighing, AppConfig.Settings.WeighingOptions) Then
                Return Nothing
            Else
                ' The weighing transaction id is kept for Num_Transaccion_Balanza. It is read
                ' before the confirmation, so a refused confirmation discards it.
                numTransaccion = ScaleLock.IdentificadorPesaje()
                ' The operator confirms units, price and discount as formatted by FUds and
                ' FPorcentaje. Refusing aborts the line.
                If Not ConfirmarPesada(esPeso, descripcion, descDisplay, FUds(units), context._discountDetails.Precio, FPorcentaje(context._discountDetails.Dto), False, context._isFree) Then Return Nothing
                If _isWeighing Then
                    ' The ticket display total is units times the unrounded price. For example,
                    ' 0.5 by 12.00 shows 6.00.
                    TicketPrinter.ShowWeighedItem(descDisplay, units, context._discountDetails.PrecioSinRedondear, units * context._discountDetails.PrecioSinRedondear, esPeso)
                End If

            End If
        End If

        ' The first CheckUnits call passes the article code and units. The second returns True
        ' when there is a message to show.
        If DocumentLedger.IsUnitControlActive() Then

            Dim mensaje As String = ""
            DocumentLedger.CheckUnits(codigo, units, 0D)
            If DocumentLedger.CheckUnits(mensaje) Then
                ' Level 1 warns and continues, and level 2 warns and aborts. Any other level asks
                ' a Yes/No question with Yes as the default, and No aborts.
                If DocumentLedger.WarningLevel = 1 OrElse DocumentLedger.WarningLevel = 2 Then
                    MostrarAviso(mensaje, False)
                    If DocumentLedger.WarningLevel = 2 Then Return Nothing
                ElseIf MessageBoxPregunta(mensaje & vbNewLine & Traducs.Traducs.Traduc(4171), System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.DialogResult.Yes) = System.Windows.Forms.DialogResult.No Then
                    Return Nothing
                End If
            End If
        End If

        ' The row is only shaped by the order's Lin(1) table here; adding it is the caller's job.
        Dim linea As CapaDatos.DsComandas.Comandas_LineasRow = CType(order.Lin(1).NewRow, CapaDatos.DsComandas.Comandas_LineasRow)
        linea.PLU = codigo
        linea.Descripcion = descripcion
        linea.Unidades = FUds(units)
        linea.Precio = context._discountDetails.Precio
        linea.Suplemento = 0D
        ' Totals and discount amounts start at zero. Only percentages and prices are set here.
        linea.Total_Sin_Dto_Linea = 0D
        linea.Dto1_Pct = context._discountDetails.Dto
        ' The discount counts as a percentage only when it is positive, so zero leaves the flag
        ' False.
        linea.Dto1_De_Pct = (context._discountDetails.Dto > 0)
        linea.Dto2_Pct = 0D
        linea.Dto1_Importe = 0D
        linea.Dto2_Importe = 0D
        linea.Total_Linea = 0D
        linea.Departamento = deptoVenta
        linea.Departamento_Principal = CodigoDeptoPrincipal
        linea.Descripcion_Ticket = descTicket
        linea.Descripcion_Display = descDisplay
        linea.Descripcion_Cocina = descCocina
        ' A negative result means no forced tax code, and the article's code and rate are used.
        ' Otherwise the forced code is paired with the rate from ObtenerIVACocktails.
        Dim codigoIvaForzado As Decimal = IVACocktailsYNoCocktails()
        If codigoIvaForzado < 0 Then
            linea.Codigo_IVA = codigoIva
            linea.IVA = iva
        Else
            linea.Codigo_IVA = codigoIvaForzado
            linea.IVA = ObtenerIVACocktails()
        End If
        If CurrentWaiter IsNot Nothing Then linea.Empleado = CurrentWaiter.Codigo Else linea.Empleado = 0
        Dim ahora As Date = Date.Now
        ' The date part comes from the order header and the time of day from the clock. A line
        ' added after midnight to an order opened the day before still carries the header's day.
        linea.Hora = New Date(order.Cabecera.Fecha.Year, order.Cabecera.Fecha.Month, order.Cabecera.Fecha.Day, ahora.Hour, ahora.Minute, ahora.Second)
        linea.Invitacion = False
        linea.Motivo_Invitacion = ""
        linea.Linea_Pax_Auto = False
        linea.Linea_Apertura_Auto = False
        linea.Personal = False
        linea.Regalo = context._isFree
        linea.Hora_Feliz = False
        ' True only when the price-confirmation step accepted an entered price.
        linea.Precio_Manual = context._isSplit
        linea.Dto1_Manual = False
        linea.Dos_Por_Uno = False
        linea.No_Imprimir_Ticket_Si_Valor_Cero = noImprimirSiCero
        linea.Precio_Modificable = precioModificable
        linea.Descripcion_Modificada = False
        linea.Confir_Peso_Importe = avisarModifPrecio
        linea.No_Avisar_Si_Precio_O_Unid_Cero = noAvisarSiCero
        linea.Precio_Teorico_Venta = context._discountDetails.Precio2
        ' These keep a snapshot of the price at creation, with the supplement and discount before
        ' invitation set to zero.
        linea.Precio_Sin_Invita = linea.Precio
        linea.Suplemento_Sin_Invita = 0D
        linea.Dto1_Pct_Sin_Invita = 0D
        linea.Dto1_Importe_Sin_Invita = 0D
        linea.PMC = pmc
        linea.UPC = upc
        linea.PLU_Aux_Combinado = 0D
        linea.Descripcion_Base = ""
        linea.Descripcion_Auxiliar = ""
        linea.Departamento_Aux_Combinado = 0D
        linea.Departamento_Principal_Aux_Combinado = 0D
        linea.Precio_Teor_Base_Comb = 0D
        linea.Precio_Teor_Aux_Comb = 0D
        linea.UPC_Base_Combinado = 0D
        linea.PMC_Base_Combinado = 0D
        linea.UPC_Aux_Combinado = 0D
        linea.PMC_Aux_Combinado = 0D
        ' The line defaults to a single proportion of itself: factor 1, the same units, and its
        ' own PLU as the one to discount.
        linea.Numero_Proporcion = 1D
        linea.Es_Proporcion = False
        linea.Uds_Proporcion = linea.Unidades
        linea.PLU_Descontar_Proporcion = linea.PLU
        linea.Tipo_Venta1 = 1D
        linea.Tipo_Venta2 = 1D
        linea.Tipo_Venta3 = 1D
        linea.Tipo_Agrupacion_General = tipoAgrupacion
        linea.Imp_Aux = impresorasAux
        linea.Nivel_Impresion = nivelImpresion
        linea.Uds_Impre_Cocina = 0D
        linea.Tipo_Desglose = tipoDesglose
        linea.Codigo_Desglose = codigoDesglose
        linea.Codigo_Desglose_Mitad2 = 0D
        linea.PLU_Mitad2 = 0D
        linea.Mitad_Base_Comun = 0D
        ' Loyalty points are copied only when loyalty is enabled and the terminal is not retail.
        ' Gift points below need an open session on a retail terminal, so no line gets both kinds.
        If _configuration.HasLoyalty AndAlso Not IsRetail Then
            linea.Puntos_PLU = puntosExtra
            linea.Puntos_Por_x_Importe = puntosPorImporte
            linea.Puntos_Regalar_x_Puntos = puntosRegalar
        Else
            linea.Puntos_PLU = 0D
            linea.Puntos_Por_x_Importe = 0D
            linea.Puntos_Regalar_x_Puntos = 0D
        End If
        linea.Total_Puntos_Linea = 0D
        If IsSessionOpen AndAlso IsRetail Then
            linea.Puntos_Regalo = puntosRegalo
        Else
            linea.Puntos_Regalo = 0D
        End If
        linea.Puntos_Regalo_Suplemento = 0D
        linea.Total_Puntos_Regalo = 0D
        linea.Listada_Slip = False
        linea.Comprobante_Emitido = False
        linea.Creada_Handy = IsHandy
        linea.VieneDeLaDivision = False
        linea.VieneDeLaSeparacion = False
        linea.Tipo_Vip = 0D
        linea.Linea_Oferta = 0D
        linea.Tipo_Oferta_Tda = tipoOferta
        linea.Tipo_Oferta_Tda_Aplicada = tipoOferta
        ' Only an active offer of type 1 marks the article type as 2 and may prefix the
        ' description. Every other case stores 1.
        If context._discountDetails.ConOferta2 AndAlso tipoOferta = 1 Then
            linea.Tipo_Articulo_Oferta_Tda = 2D
            'Si ha recuperado el prefijo se añade a la descripción
            If prefijoOferta.Trim <> "" Then
                'Si el prefijo ya está en la descripción no se añade
                If Not linea.Descripcion.StartsWith(prefijoOferta.Trim, StringComparison.Ordinal) Then
                    ' The presence test uses the trimmed prefix, but the untrimmed prefix is
                    ' prepended before the cut to 40 characters. For example, prefix "2x1" and
                    ' description "Agua" give "2x1 Agua".
                    linea.Descripcion = zRutinas.Left(prefijoOferta & " " & linea.Descripcion, 40, False)
                End If
            End If
        Else
            linea.Tipo_Articulo_Oferta_Tda = 1D
        End If
        linea.Descrip_Oferta_Tda = descripRegalo
        linea.TextoOfertaEnDescripcion = prefijoOferta
        ' The price before the offer is always the current price. The discount before the offer is
        ' copied only without an active offer and is zeroed when one applies.
        linea.Precio_Sin_Oferta_Tda = linea.Precio
        If Not context._discountDetails.ConOferta2 Then
            linea.Dto1_Pct_Sin_Oferta_Tda = linea.Dto1_Pct
            linea.Dto1_Importe_Sin_Oferta_Tda = linea.Dto1_Importe
            linea.Dto1_De_Pct_Sin_Oferta_Tda = linea.Dto1_De_Pct
        Else
            linea.Dto1_Pct_Sin_Oferta_Tda = 0D
            linea.Dto1_Importe_Sin_Oferta_Tda = 0D
            linea.Dto1_De_Pct_Sin_Oferta_Tda = False
        End If
        linea.PLU_Oferta = 0D
        linea.Encargo = 0D
        ' Outside weighing mode, the line counts as weighed if the scale reports a weighing, and
        ' otherwise takes the approximate-weight flag. In weighing mode it follows the article's
        ' own weight flag.
        If Not _isWeighing Then
            linea.Articulo_De_Peso = If(ScaleLock.HePesado(), True, pesoAproximado)
        Else
            linea.Articulo_De_Peso = esPeso
        End If
        linea.Tara = 0D
        linea.Tara_Predefinida = False
        linea.RelacionesPublicas = 0D
        linea.Entrada = False
        linea.Consumicion = False
        linea.Tipo_Precio_Cons = -1D
        linea.Numero_Consumicion = 0D
        linea.Codigo_Guardarropa = 0D
        linea.Numero_Percha = 0D
        linea.Tipo_Bono = 0D
        linea.Numero_Bono = 0D
        linea.Numero_Elemento_Bono = 0D
        linea.Tipo_Recarga = 0D
        linea.Recarga_HistTerm = 0D
        linea.Recarga_HistNum = 0D
        linea.TyC = sizeColor.TyC
        linea.TyCD1 = sizeColor.NumD1
        linea.TyCNombre_D1 = sizeColor.NombreD1
        linea.TyCDescripcion_D1 = sizeColor.DescripcionD1
        linea.TyCD2 = sizeColor.NumD2
        linea.TyCNombre_D2 = sizeColor.NombreD2
        linea.TyCDescripcion_D2 = sizeColor.DescripcionD2
        linea.TyCD3 = sizeColor.NumD3
        linea.TyCNombre_D3 = sizeColor.NombreD3
        linea.TyCDescripcion_D3 = sizeColor.DescripcionD3
        linea.Rebajas = False
        ' Temporada always comes from the base article, even when a profile row supplied
        ' everything else.
        linea.Temporada = article.Temporada
        linea.Temporada_Activa = _configuration.DiscountTermsText
        linea.Obligatoriedad_Menu = True
        linea.Num_Transaccion_Balanza = numTransaccion
        ' Both GUID columns start at zGUID.VALOR_NULO.
        linea.GUID_Item = zGUID.VALOR_NULO
        linea.GUID_Descuento = zGUID.VALOR_NULO
        linea.Terminal_Destino_Separacion = 0D
        linea.Linea_Aparcada = False
        linea.Vending = False
        linea.Jalsavelnda = False
        linea.Weblink = False
        linea.Peso_Aproximado = pesoAproximado
        ' A submesa number of 0 is stored as 1, so every line belongs to at least the first
        ' submesa. IIf evaluates both branches and returns Object, hence the CInt.
        linea.Submesa = CInt(IIf(_submesaNumber = 0, 1, _submesaNumber))
        linea.EmpleadoQueEfectuaLaInvitacion = 0D
        linea.LinMenuSupSeparadosAuto = False
        linea.LoyaltyId = ""
        linea.Producto_Servicio = productoServicio
        linea.RegimenIvaForzado = regimenIva
        ' Weighing mode is reset only after the row is fully filled, just before it is returned.
        ScaleLock.InicializaModoPesado()
        Return linea

    End Function

#Region "Eventos"

    ''' <summary>
    ''' These public events are raised elsewhere in the class and are separate from the delegate
    ''' fields invoked above.
    ''' </summary>
    Public Event ConfirmationRepeated As ConfirmationRepeatHandler
    Public Event LineAdded As IdHandler
    Public Event LineRemoved2 As LineRemovedHandler
    Public Event OrderClosed As MultiAmountHandler

#End Region

#Region "Propiedades"

    ''' <summary>
    ''' The read-only auto properties below can only be assigned inside the class's constructor.
    ''' Callers get the instance and cannot replace it.
    ''' </summary>
    Public ReadOnly Property FunctionList As List(Of ModTiposTpv.FuncionesTpv)

    Public ReadOnly Property QuantityList As List(Of Decimal)

    Public ReadOnly Property Device As WaiterTableMap

#End Region

End Class
