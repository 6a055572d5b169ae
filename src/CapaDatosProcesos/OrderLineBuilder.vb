' Builds detached Comandas_Lineas rows for an order from a terminal article. Each attribute comes
' from the article's profile row when one is given and from its base article row otherwise.
' Interaction with the user goes out through events: MessageRaised reports an unsaleable article,
' TextEditRequested asks for a free description and PriceCheckRequested asks to confirm a price,
' and each handler writes its answer back through ByRef arguments. Prices and discounts come from
' the ArticlePriceCalculator passed in, while tax, employee and points settings come from
' mLineaBase, mPuntosActivos and mCalculoPrecio. The new row is taken from the line table
' mPedido.Lin(1) and handed back without being added to it.
Imports CapaDatos
Imports CapaUtil
Imports System.Windows.Forms
Imports Traducs.Traducs

Partial Public Class OrderLineBuilder

#Region "DECLARACIONES"

    Private mInicializado As Boolean
    ''' <summary>
    ''' Template for every built line: its Codigo_IVA, IVA, Empleado and
    ''' EmpleadoQueEfectuaLaInvitacion are copied into each new row, so it must be set before
    ''' CrearNuevaLineaDesdePerfil runs.
    ''' </summary>
    Private mLineaBase As DsComandas.Comandas_LineasRow
    Private mConfigTpv As PosTerminalConfig
    ''' <summary>
    ''' Read for IsMixed when points are written, where a mixed calculation gets the gift-points
    ''' value and any other gets the earning-points values. This is the field, not the CuerpoSub
    ''' argument that the line prices come from.
    ''' </summary>
    Private mCalculoPrecio As ArticlePriceCalculator
    Private mCantidadActual As Decimal
    ''' <summary>
    ''' The order the lines are built for.
    ''' </summary>
    Private mPedido As Order2

    Private mTablaPacks As DsComandas.Comandas_PacksDataTable
    Private mTablaSuplementos As DsComandas.Comandas_SuplementosDataTable
    Private mTablaSuplementosMenu As DsComandas.Comandas_SuplementosDataTable
    Private mTablaSuplementosPack As DsComandas.Comandas_SuplementosDataTable
    Private mPackActual As DsComandas.Comandas_PacksRow
    Private mIndicePack As Integer
    Private mPackAbierto As Boolean

    Private mModoMenu As Boolean
    Private mModoFastFood As Boolean
    ''' <summary>
    ''' When False, every points column of a new line is written as zero, whatever the article
    ''' defines.
    ''' </summary>
    Private mPuntosActivos As Boolean
    Private mIndiceLinea As Integer

    Private mMapaMesas As WaiterTableMap

    Private mUltimaCondicion As Integer

    Private mTotalLineas As Decimal
    Private mTotalDescuentos As Decimal
    Private mTotalPuntos As Decimal
    Private mTotalSuplementos As Decimal

    Private mTextosProporcion As System.Collections.Generic.Dictionary(Of Integer, String)

    Private mFilaSeleccionada As Integer
    Private mColumnaSeleccionada As Integer

#End Region

#Region "EVENTOS"

    ''' <summary>
    ''' Handlers answer through ByRef arguments of the delegates below; a request with no handler
    ''' leaves the caller's initial values, which CrearNuevaLineaDesdePerfil chooses so that nothing
    ''' changes.
    ''' </summary>
    Public Event LineIndexChanged As LineIndexHandler
    Public Event LineUpdated As LineUpdateHandler
    Public Event SupplementsRequested As SupplementsHandler
    Public Event RefreshRequested As RefreshHandler
    Public Event MessageRaised As MessageHandler
    Public Event ConfirmationRequested As ConfirmationHandler
    Public Event TextEditRequested As TextEditHandler
    Public Event TableSelectRequested As TableSelectHandler
    Public Event PriceCheckRequested As PriceCheckHandler

#End Region

    Public ReadOnly Property CurrentPrice As Decimal

    ''' <summary>
    ''' Fills a new line row for one article and a quantity. The article attributes are first copied
    ''' into locals from the profile row when it is given, otherwise from the base row, so the row
    ''' fill below does not depend on the source. Before the row is created, the proportion may
    ''' replace the descriptions, the user may edit a free description and may confirm a price,
    ''' which is written into CuerpoSub.Result. Returns Nothing for a missing or unsaleable article;
    ''' otherwise the row is returned detached.
    ''' </summary>
    Private Function CrearNuevaLineaDesdePerfil(ByVal ArticuloPerfilLin As DsPerfilesTpv.Tpv_ArticulosPerfilRow,
                                                ByVal ArticuloLin As DsParametrosTpv.Tpv_ArticulosRow,
                                                ByVal CuerpoSub As ArticlePriceCalculator,
                                                ByVal decmCantidadAAplicar As Decimal,
                                                ByVal ItemBaseParaComisionConVtasSeleccionAutoNum As Integer,
                                                ByVal ComponerDescripcionAdicionalDeProporcion As Boolean,
                                                Optional ByVal [Departamento_Principal_Combinado] As Decimal = 0) As DsComandas.Comandas_LineasRow
        'Devuelve el registro pendiente de insertar en la tabla de Comandas_Lineas
        If ArticuloLin Is Nothing Then
            ' No message is raised for a missing article; the caller just gets Nothing.
            Return Nothing
        End If

        ' The profile's Vendible is checked only when a profile row is given, while the base row's
        ' Es_Vendible is always checked; either flag being False rejects the article with a
        ' message.
        If (ArticuloPerfilLin IsNot Nothing AndAlso Not ArticuloPerfilLin.Vendible) OrElse Not ArticuloLin.Es_Vendible Then
            RaiseEvent MessageRaised(Traduc(9166), MessageBoxIcon.Error)
            Return Nothing
        End If

        Dim PLUArt As Decimal,
            DescArt As String,
            DescArtMOSTRAR_En_TICKET As String,
            DescArtMOSTRAR_En_Cocina As String,
            DescArtMOSTRAR_Display As String,
            DescLibre As Boolean,
            ConfimPrecio As Boolean,
            DeptoVenta As Decimal,
            IvaVenta As Decimal,
            Iva As Decimal,
            ImpresorasAux As String,
            AvisarModifPrecioPeso As Boolean,
            NOAvisarSiPrecioOUItidadCero As Boolean,
            PrecioModificable As Boolean,
            NoImprimirSiPrecio_O_Unidades_Cero As Boolean,
            EsArticuloPeso As Boolean,
            decmTara As Decimal,
            NivelImpresion As Decimal,
            TipoAgrupacion As Decimal
        Dim DescProporcion As String,
            UdsDescontarProporcion As Decimal, PLUDescontarProporcion As Decimal
        Dim PMC As Decimal, UPC As Decimal
        Dim CodigoDesglose As Decimal, TipoDesglose As CapaUtil.ModTiposTpv.TiposDesgloseComandas
        Dim PuntosExtra As Decimal, PuntosPorImporte As Decimal, PuntosRegalar As Decimal,
            PuntosNecesariosRegalo As Decimal
        Dim TipoOferta As Decimal, TituloOferta As String, DescripcionOferta As String
        Dim EsEntrada As Boolean, ProductoServicio As Decimal, RegimenIvaForzado As Integer

        ' The profile row wins over the base row for every attribute here; Codigo_Guardarropa is
        ' read from ArticuloLin further down in both cases.
        If ArticuloPerfilLin IsNot Nothing Then
            With ArticuloPerfilLin
                PLUArt = .Cod_Articulo
                DescArt = .Descripcion
                DescArtMOSTRAR_En_TICKET = .Descripcion_Ticket
                DescArtMOSTRAR_En_Cocina = .Descripcion_Cocina
                DescArtMOSTRAR_Display = .Descripcion_Display
                DescLibre = .Descripcion_Libre
                ConfimPrecio = .Confimacion_Precio
                DeptoVenta = .Cod_Depto_Venta
                IvaVenta = .Cod_Iva_Venta
                Iva = .Iva
                ImpresorasAux = .Impresoras_Aux
                AvisarModifPrecioPeso = .Avisar_Modif_Precio_Peso
                NOAvisarSiPrecioOUItidadCero = .No_Avisar_Si_Precio_O_Unid_Cero
                PrecioModificable = .Precio_Modificable
                NoImprimirSiPrecio_O_Unidades_Cero = .No_Imprimir_Ticket_Si_Valor_Cero
                EsArticuloPeso = .Es_Peso
                decmTara = .Tara

                ' A nonzero combined principal department selects the _Sub print level and
                ' grouping; the base-row branch has no such columns and always uses the normal
                ' ones.
                If [Departamento_Principal_Combinado] = 0 Then
                    NivelImpresion = .Nivel_Impresion
                    TipoAgrupacion = .Tipo_Agrupacion_General
                Else
                    NivelImpresion = .Nivel_Impresion_Sub
                    TipoAgrupacion = .Tipo_Agrupacion_General_Sub
                End If

                ' Proportion numbers 2 to 9 pick the matching description, units to deduct and PLU
                ' to deduct. Any other value, including 0 and 1, falls to the whole article:
                ' proportion 1's description, 1 unit and the article's own code. With 3 and
                ' Cantidad_Descontar_Proporcion_3 = 0.5, a quantity of 2 later gives
                ' Uds_Proporcion 1 and halves UPC and PMC.
                Select Case ItemBaseParaComisionConVtasSeleccionAutoNum
                    Case 2
                        DescProporcion = .Descripcion_Proporcion_2
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_2
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_2
                    Case 3
                        DescProporcion = .Descripcion_Proporcion_3
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_3
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_3
                    Case 4
                        DescProporcion = .Descripcion_Proporcion_4
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_4
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_4
                    Case 5
                        DescProporcion = .Descripcion_Proporcion_5
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_5
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_5
                    Case 6
                        DescProporcion = .Descripcion_Proporcion_6
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_6
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_6
                    Case 7
                        DescProporcion = .Descripcion_Proporcion_7
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_7
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_7
                    Case 8
                        DescProporcion = .Descripcion_Proporcion_8
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_8
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_8
                    Case 9
                        DescProporcion = .Descripcion_Proporcion_9
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_9
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_9
                    Case Else
                        'Por defecto, la proporción base (toda la proporción)
                        DescProporcion = .Descripcion_Proporcion_1
                        UdsDescontarProporcion = 1
                        PLUDescontarProporcion = .Cod_Articulo
                End Select

                PMC = .PMC
                UPC = .UPC

                ' The first positive code wins in the order menu, fast food, treatment, pack. An
                ' article with both a menu and a pack code is broken down as a menu, and one with
                ' none gets code 0 and SinDesglose.
                If .CodigoAsocMenu > 0 Then
                    CodigoDesglose = .CodigoAsocMenu
                    TipoDesglose = CapaUtil.ModTiposTpv.TiposDesgloseComandas.Menu
                ElseIf .CodigoAsocFastFood > 0 Then
                    CodigoDesglose = .CodigoAsocFastFood
                    TipoDesglose = CapaUtil.ModTiposTpv.TiposDesgloseComandas.FastFood
                ElseIf .CodigoAsocTratamiento > 0 Then
                    CodigoDesglose = .CodigoAsocTratamiento
                    TipoDesglose = CapaUtil.ModTiposTpv.TiposDesgloseComandas.Tratamiento
                ElseIf .CodigoAsocPack > 0 Then
                    CodigoDesglose = .CodigoAsocPack
                    TipoDesglose = CapaUtil.ModTiposTpv.TiposDesgloseComandas.Pack
                Else
                    CodigoDesglose = 0
                    TipoDesglose = CapaUtil.ModTiposTpv.TiposDesgloseComandas.SinDesglose
                End If

                ' Earning points are read only for articles flagged for points; whether they reach
                ' the line also depends on mPuntosActivos and mCalculoPrecio below.
                If .Articulo_Con_Puntos Then
                    PuntosExtra = .Puntos_Extras
                    PuntosPorImporte = .Puntos_Por_Cada_X_Importe
                    PuntosRegalar = .Puntos_Regalar_Y_Puntos
                Else
                    PuntosExtra = 0
                    PuntosPorImporte = 0
                    PuntosRegalar = 0
                End If

                ' Points needed for a gift are kept only for gift articles, otherwise 0.
                If .Articulo_Regalo Then
                    PuntosNecesariosRegalo = .Puntos_Necesarios_Art_Regalo
                Else
                    PuntosNecesariosRegalo = 0
                End If

                TipoOferta = .Tipo_Oferta_Activa
                TituloOferta = .Oferta2_Descrip_Regalo
                DescripcionOferta = .Prefijo_Texto_Oferta
                EsEntrada = .Entrada
                ProductoServicio = .Producto_Servicio
                RegimenIvaForzado = .RegimenIvaForzado
            End With
        Else
            ' Same mapping as the profile branch, with the base row's column names; the default
            ' proportion PLU here is .Codigo.
            With ArticuloLin
                PLUArt = .Codigo
                DescArt = .Descripcion
                DescArtMOSTRAR_En_TICKET = .Descripcion_Ticket
                DescArtMOSTRAR_En_Cocina = .Descripcion_Cocina
                DescArtMOSTRAR_Display = .Descripcion_Display
                DescLibre = .Es_Descripcion_Libre
                ConfimPrecio = .Es_Confirmacion_Precio
                DeptoVenta = .Cod_Depto_Venta
                IvaVenta = .Codigo_IVA_Venta
                Iva = .Iva
                ImpresorasAux = .Impresora_Aux
                AvisarModifPrecioPeso = .Es_Avisar_Modific_Precio_Peso
                NOAvisarSiPrecioOUItidadCero = .Es_No_Avisar_Si_Precio_O_Uds_Cero
                PrecioModificable = .Precio_Modificable
                NoImprimirSiPrecio_O_Unidades_Cero = .Es_No_Imprimir_Ticket_Si_Cero
                EsArticuloPeso = .Es_Peso
                decmTara = .Tara
                NivelImpresion = .Nivel_Impresion
                TipoAgrupacion = .Tipo_Agrupacion_General

                Select Case ItemBaseParaComisionConVtasSeleccionAutoNum
                    Case 2
                        DescProporcion = .Descripcion_Proporcion_2
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_2
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_2
                    Case 3
                        DescProporcion = .Descripcion_Proporcion_3
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_3
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_3
                    Case 4
                        DescProporcion = .Descripcion_Proporcion_4
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_4
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_4
                    Case 5
                        DescProporcion = .Descripcion_Proporcion_5
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_5
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_5
                    Case 6
                        DescProporcion = .Descripcion_Proporcion_6
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_6
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_6
                    Case 7
                        DescProporcion = .Descripcion_Proporcion_7
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_7
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_7
                    Case 8
                        DescProporcion = .Descripcion_Proporcion_8
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_8
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_8
                    Case 9
                        DescProporcion = .Descripcion_Proporcion_9
                        UdsDescontarProporcion = .Cantidad_Descontar_Proporcion_9
                        PLUDescontarProporcion = .PLU_Descontar_Proporcion_9
                    Case Else
                        'Por defecto, la proporción base (toda la proporción)
                        DescProporcion = .Descripcion_Proporcion_1
                        UdsDescontarProporcion = 1
                        PLUDescontarProporcion = .Codigo
                End Select

                PMC = .PMC
                UPC = .UPC

                If .CodigoAsocMenu > 0 Then
                    CodigoDesglose = .CodigoAsocMenu
                    TipoDesglose = CapaUtil.ModTiposTpv.TiposDesgloseComandas.Menu
                ElseIf .CodigoAsocFastFood > 0 Then
                    CodigoDesglose = .CodigoAsocFastFood
                    TipoDesglose = CapaUtil.ModTiposTpv.TiposDesgloseComandas.FastFood
                ElseIf .CodigoAsocTratamiento > 0 Then
                    CodigoDesglose = .CodigoAsocTratamiento
                    TipoDesglose = CapaUtil.ModTiposTpv.TiposDesgloseComandas.Tratamiento
                ElseIf .CodigoAsocPack > 0 Then
                    CodigoDesglose = .CodigoAsocPack
                    TipoDesglose = CapaUtil.ModTiposTpv.TiposDesgloseComandas.Pack
                Else
                    CodigoDesglose = 0
                    TipoDesglose = CapaUtil.ModTiposTpv.TiposDesgloseComandas.SinDesglose
                End If

                If .Es_Articulo_Con_Puntos Then
                    PuntosExtra = .Puntos_Extra
                    PuntosPorImporte = .Puntos_Por_Cada_X_Importe
                    PuntosRegalar = .Puntos_Regalar_Y_Puntos
                Else
                    PuntosExtra = 0
                    PuntosPorImporte = 0
                    PuntosRegalar = 0
                End If

                If .Es_Articulo_Regalo Then
                    PuntosNecesariosRegalo = .Puntos_Necesarios_Articulo_Regalo
                Else
                    PuntosNecesariosRegalo = 0
                End If

                TipoOferta = .Tipo_Oferta_Activa
                TituloOferta = .Oferta2_Descrip_Regalo
                DescripcionOferta = .Prefijo_Texto_Oferta
                EsEntrada = .Entrada
                ProductoServicio = .Producto_Servicio
                RegimenIvaForzado = .RegimenIvaForzado
            End With
        End If

        ' The combined-article and second-half values stay at zero or empty in this method and are
        ' written to the row as such.
        Dim PLUAuxCombinado As Decimal = 0,
            PLUMitad2 As Decimal = 0,
            DescripcionBase As String = "",
            DescripcionAuxiliar As String = "",
            DeptoAuxCombinado As Decimal = 0,
            DeptoPrincipalAuxCombinado As Decimal = 0,
            PrecioTeorBaseComb As Decimal = 0,
            PrecioTeorAuxComb As Decimal = 0,
            PMCBaseCombinado As Decimal = 0,
            PMCAuxCombinado As Decimal = 0,
            UPCBaseCombinado As Decimal = 0,
            UPCAuxCombinado As Decimal = 0,
            CodigoDesgloseMitad2 As Decimal = 0

        ' The proportion replaces all four descriptions only when the caller asks for it and its
        ' description is non-blank, and this happens before the free-text edit below sees them.
        If ComponerDescripcionAdicionalDeProporcion AndAlso DescProporcion.Trim.Length > 0 Then
            DescArt = DescProporcion
            DescArtMOSTRAR_En_TICKET = DescProporcion
            DescArtMOSTRAR_En_Cocina = DescProporcion
            DescArtMOSTRAR_Display = DescProporcion
        End If

        Dim DescripcionModificada As Boolean = False
        ' Cancelado starts True, so without a handler nothing changes. An accepted answer is
        ' passed through zRutinas.Left with length 40 and trimmed, and counts as modified only if
        ' it then differs from the current text: with DescArt Burger, an answer of "  Burger "
        ' trims back to Burger and leaves the flag False.
        If DescLibre Then
            Dim Cancelado As Boolean = True
            Dim RespuestaTexto As String = DescArt
            RaiseEvent TextEditRequested(Traduc(9169), RespuestaTexto, Cancelado)
            If Not Cancelado AndAlso RespuestaTexto.Trim.Length > 0 Then
                RespuestaTexto = CapaUtil.zRutinas.Left(RespuestaTexto, 40, False)
                RespuestaTexto = RespuestaTexto.Trim
                If RespuestaTexto <> DescArt Then
                    DescripcionModificada = True
                    DescArt = RespuestaTexto
                    DescArtMOSTRAR_En_Cocina = DescArt
                    DescArtMOSTRAR_En_TICKET = DescArt
                    DescArtMOSTRAR_Display = DescArt
                End If
            End If
        End If

        ' Blank ticket, kitchen or display texts fall back to the final description, so these
        ' checks must stay after the proportion and edit steps.
        If DescArtMOSTRAR_En_TICKET.Trim.Length = 0 Then
            DescArtMOSTRAR_En_TICKET = DescArt
        End If
        If DescArtMOSTRAR_En_Cocina.Trim.Length = 0 Then
            DescArtMOSTRAR_En_Cocina = DescArt
        End If
        If DescArtMOSTRAR_Display.Trim.Length = 0 Then
            DescArtMOSTRAR_Display = DescArt
        End If

        Dim PrecioSugerido As Decimal = 0
        ' NoAceptado starts True, so the price is kept unless a handler clears it. An accepted
        ' price marks CuerpoSub as IsHalfPrice, which becomes Precio_Manual. It replaces Price1
        ' when the line is not eat-in and Price3 when it is. Since Precio takes RoundedPrice1 and
        ' Precio_Sin_Invita takes RoundedPrice3, an eat-in line keeps its Precio and carries the
        ' confirmed price in Precio_Sin_Invita.
        If ConfimPrecio Then
            Dim NoAceptado As Boolean = True
            RaiseEvent PriceCheckRequested(DescArt, CuerpoSub.Result.RoundedPrice1, PrecioSugerido, NoAceptado)
            If Not NoAceptado Then
                CuerpoSub.IsHalfPrice = True
                If Not CuerpoSub.IsEatIn Then
                    CuerpoSub.Result.Price1 = PrecioSugerido
                    CuerpoSub.Result.RoundedPrice1 = CapaUtil.zDecimales.FPrecio(CuerpoSub.Result.Price1)
                Else
                    CuerpoSub.Result.Price3 = PrecioSugerido
                    CuerpoSub.Result.RoundedPrice3 = CapaUtil.zDecimales.FPrecio(CuerpoSub.Result.Price3)
                End If
            End If
        End If

        ' With that setting on, a negative tare turns the quantity into -1, whatever the caller
        ' passed.
        If AppConfig.emt.atek AndAlso decmTara < 0 Then
            decmCantidadAAplicar = -1
        End If

        ' Always False in this method.
        Dim TaraPredefinida As Boolean = False
        ' NewRow gives a row with the table's schema and defaults but outside its Rows collection;
        ' adding it is left to the caller.
        Dim NuevaLinea As DsComandas.Comandas_LineasRow = DirectCast(mPedido.Lin(1).NewRow(), DsComandas.Comandas_LineasRow)
        With NuevaLinea
            .PLU = PLUArt
            .Descripcion = DescArt
            ' The quantity is rounded by FUds here, while Uds_Proporcion below multiplies the
            ' unrounded value.
            .Unidades = CapaUtil.zDecimales.FUds(decmCantidadAAplicar)
            .Precio = CuerpoSub.Result.RoundedPrice1
            .Suplemento = 0
            .Total_Sin_Dto_Linea = 0
            ' The first discount is percentage-based whenever Price4 is positive.
            .Dto1_Pct = CuerpoSub.Result.Price4
            .Dto1_De_Pct = CuerpoSub.Result.Price4 > 0
            .Dto2_Pct = 0
            .Dto1_Importe = 0
            .Dto2_Importe = 0
            .Total_Linea = 0
            .Departamento = DeptoVenta
            .Departamento_Principal = [Departamento_Principal_Combinado]
            .Descripcion_Ticket = DescArtMOSTRAR_En_TICKET
            .Descripcion_Display = DescArtMOSTRAR_Display
            .Descripcion_Cocina = DescArtMOSTRAR_En_Cocina
            .Codigo_IVA = mLineaBase.Codigo_IVA
            .IVA = mLineaBase.IVA
            .Empleado = mLineaBase.Empleado
            Dim Ahora As Date = Date.Now
            ' Keeps the date of mPedido.Cabecera.Fecha and takes only the time from the clock. A session
            ' dated the previous day therefore stays on that day after midnight.
            .Hora = New Date(mPedido.Cabecera.Fecha.Year, mPedido.Cabecera.Fecha.Month, mPedido.Cabecera.Fecha.Day, Ahora.Hour, Ahora.Minute, Ahora.Second)
            ' The CuerpoSub flags map to differently named columns: IsEatIn to Invitacion,
            ' IsPromotion to Personal, IsMixed to Regalo and IsHalfPrice to Precio_Manual.
            .Invitacion = CuerpoSub.IsEatIn
            .Motivo_Invitacion = CuerpoSub.ProfileName
            .Linea_Pax_Auto = False
            .Linea_Apertura_Auto = False
            .Personal = CuerpoSub.IsPromotion
            .Regalo = CuerpoSub.IsMixed
            .Hora_Feliz = CuerpoSub.Result.Flag2
            .Precio_Manual = CuerpoSub.IsHalfPrice
            .Dto1_Manual = False
            .Dos_Por_Uno = False
            .No_Imprimir_Ticket_Si_Valor_Cero = NoImprimirSiPrecio_O_Unidades_Cero
            .Precio_Modificable = PrecioModificable
            .Descripcion_Modificada = DescripcionModificada
            .Confir_Peso_Importe = AvisarModifPrecioPeso
            .No_Avisar_Si_Precio_O_Unid_Cero = NOAvisarSiPrecioOUItidadCero
            ' Each price keeps the calculator's rounded value: RoundedPrice2 as the theoretical
            ' sale price and RoundedPrice3 as the price without invitation, with Price5 as the
            ' matching discount.
            .Precio_Teorico_Venta = CuerpoSub.Result.RoundedPrice2
            .Precio_Sin_Invita = CuerpoSub.Result.RoundedPrice3
            .Suplemento_Sin_Invita = 0
            .Dto1_Pct_Sin_Invita = CuerpoSub.Result.Price5
            .Dto1_Importe_Sin_Invita = 0
            ' Costs are scaled by the proportion's units only, not by the quantity: UPC 4.00 with
            ' 0.5 units to deduct stores 2.00, after FPrecioAlmacen rounding.
            .UPC = CapaUtil.zDecimales.FPrecioAlmacen(UPC * UdsDescontarProporcion)
            .PMC = CapaUtil.zDecimales.FPrecioAlmacen(PMC * UdsDescontarProporcion)
            .PLU_Aux_Combinado = PLUAuxCombinado
            .Descripcion_Base = DescripcionBase
            .Descripcion_Auxiliar = DescripcionAuxiliar
            .Departamento_Aux_Combinado = DeptoAuxCombinado
            .Departamento_Principal_Aux_Combinado = DeptoPrincipalAuxCombinado
            .Precio_Teor_Base_Comb = PrecioTeorBaseComb
            .Precio_Teor_Aux_Comb = PrecioTeorAuxComb
            .UPC_Base_Combinado = UPCBaseCombinado
            .PMC_Base_Combinado = PMCBaseCombinado
            .UPC_Aux_Combinado = UPCAuxCombinado
            .PMC_Aux_Combinado = PMCAuxCombinado
            .Numero_Proporcion = ItemBaseParaComisionConVtasSeleccionAutoNum
            If ComponerDescripcionAdicionalDeProporcion Then
                .Es_Proporcion = True
            Else
                .Es_Proporcion = False
            End If
            ' Units in stock terms: a quantity of 3 of a proportion deducting 0.5 gives 1.5,
            ' rounded by FUds.
            .Uds_Proporcion = CapaUtil.zDecimales.FUds(decmCantidadAAplicar * UdsDescontarProporcion)
            .PLU_Descontar_Proporcion = PLUDescontarProporcion
            .Tipo_Venta1 = 1
            .Tipo_Venta2 = 1
            .Tipo_Venta3 = 1
            .Tipo_Agrupacion_General = TipoAgrupacion
            .Imp_Aux = ImpresorasAux
            .Nivel_Impresion = NivelImpresion
            .Uds_Impre_Cocina = 0
            .Tipo_Desglose = TipoDesglose
            .Codigo_Desglose = CodigoDesglose
            .Codigo_Desglose_Mitad2 = CodigoDesgloseMitad2
            .PLU_Mitad2 = PLUMitad2
            .Mitad_Base_Comun = 0
            ' Earning points and gift points are exclusive. With points active, a mixed
            ' mCalculoPrecio gets only Puntos_Regalo and any other calculation gets only the three
            ' earning columns; with points inactive, all four are 0.
            If mPuntosActivos AndAlso Not mCalculoPrecio.IsMixed Then
                .Puntos_PLU = PuntosExtra
                .Puntos_Por_x_Importe = PuntosPorImporte
                .Puntos_Regalar_x_Puntos = PuntosRegalar
            Else
                .Puntos_PLU = 0
                .Puntos_Por_x_Importe = 0
                .Puntos_Regalar_x_Puntos = 0
            End If
            .Total_Puntos_Linea = 0
            If mPuntosActivos AndAlso mCalculoPrecio.IsMixed Then
                .Puntos_Regalo = PuntosNecesariosRegalo
            Else
                .Puntos_Regalo = 0
            End If
            .Puntos_Regalo_Suplemento = 0
            .Total_Puntos_Regalo = 0
            .Listada_Slip = False
            .Comprobante_Emitido = False
            .VieneDeLaDivision = False
            .VieneDeLaSeparacion = False
            ' Tipo_Vip takes the calculator's LineNumber, and Tipo_Precio_Cons below takes its
            ' ComboIndex.
            .Tipo_Vip = CuerpoSub.LineNumber
            .Linea_Oferta = 0
            .Tipo_Oferta_Tda = TipoOferta
            .Tipo_Oferta_Tda_Aplicada = TipoOferta
            .Tipo_Articulo_Oferta_Tda = 1
            .Descrip_Oferta_Tda = TituloOferta
            .TextoOfertaEnDescripcion = DescripcionOferta
            ' Copies the .Precio set above, so this must stay after it; for a line that is not
            ' eat-in, a confirmed price thus also becomes the price without shop offer.
            .Precio_Sin_Oferta_Tda = .Precio
            .Dto1_Pct_Sin_Oferta_Tda = 0
            .Dto1_Importe_Sin_Oferta_Tda = 0
            .Dto1_De_Pct_Sin_Oferta_Tda = False
            .PLU_Oferta = 0
            .Encargo = 0
            .Articulo_De_Peso = EsArticuloPeso
            .Tara = decmTara
            .Tara_Predefinida = TaraPredefinida
            .RelacionesPublicas = 0
            .Entrada = EsEntrada
            .Consumicion = CuerpoSub.IsTakeAway
            .Tipo_Precio_Cons = CuerpoSub.ComboIndex
            .Numero_Consumicion = 0
            ' Read from the base row even when a profile row supplied everything else.
            .Codigo_Guardarropa = ArticuloLin.Codigo_Guardarropa
            .Tipo_Bono = 0
            .Numero_Bono = 0
            .Numero_Elemento_Bono = 0
            .Producto_Servicio = ProductoServicio
            .RegimenIvaForzado = RegimenIvaForzado
            .Tipo_Recarga = 0
            .Recarga_HistTerm = 0
            .Recarga_HistNum = 0
            .TyC = False
            .TyCD1 = 0
            .TyCNombre_D1 = ""
            .TyCDescripcion_D1 = ""
            .TyCD2 = 0
            .TyCNombre_D2 = ""
            .TyCDescripcion_D2 = ""
            .TyCD3 = 0
            .TyCNombre_D3 = ""
            .TyCDescripcion_D3 = ""
            .Rebajas = CuerpoSub.Result.IsExempt
            .Temporada = ""
            .Temporada_Activa = ""
            .Obligatoriedad_Menu = True
            .Num_Transaccion_Balanza = ""
            .GUID_Item = CapaUtil.zGUID.VALOR_NULO
            .GUID_Descuento = CapaUtil.zGUID.VALOR_NULO
            .Terminal_Destino_Separacion = 0
            .Linea_Aparcada = False
            .Vending = True
            .Jalsavelnda = False
            .Peso_Aproximado = False
            .Weblink = False
            .Submesa = 1
            ' Copied from mLineaBase like the tax and employee fields above.
            .EmpleadoQueEfectuaLaInvitacion = mLineaBase.EmpleadoQueEfectuaLaInvitacion
            .LinMenuSupSeparadosAuto = False
            .LoyaltyId = ""
        End With

        Return NuevaLinea
    End Function

    ''' <summary>
    ''' Integer values 0 to 6 in declaration order, so stored numbers map back to these names by
    ''' value.
    ''' </summary>
    Public Enum OrderStage As Integer
        Open = 0
        Pending = 1
        Cooking = 2
        Served = 3
        Billed = 4
        Closed = 5
        Cancelled = 6
    End Enum

#Region "DELEGADOS"

    Public Delegate Sub LineIndexHandler(ByVal Indice As Integer)
    Public Delegate Sub LineUpdateHandler(ByVal CodTabl As Integer, ByVal CodDetalle As Integer, ByVal Precio As Decimal, ByVal Importe As Decimal, ByVal Limpiar As Boolean)
    Public Delegate Sub SupplementsHandler(ByVal TablaSupScan As DsComandas.Comandas_SuplementosDataTable, ByVal NewPack As DsComandas.Comandas_PacksRow)
    Public Delegate Sub RefreshHandler()
    Public Delegate Sub MessageHandler(Mensaje As String, Icono As MessageBoxIcon)
    ''' <summary>
    ''' DialogResultadoModal is ByRef so the handler writes back the user's choice.
    ''' </summary>
    Public Delegate Sub ConfirmationHandler(Mensaje As String, ModoBotones As MessageBoxButtons, Icono As MessageBoxIcon, BotonPorDefecto As MessageBoxDefaultButton, ByRef DialogResultadoModal As DialogResult)
    ''' <summary>
    ''' CrearNuevaLineaDesdePerfil passes its cancel flag as ElegirModificado. It starts the flag at
    ''' True and reads False as acceptance of RespuestaDeUsuario.
    ''' </summary>
    Public Delegate Sub TextEditHandler(Mensaje As String, ByRef RespuestaDeUsuario As String, ByRef ElegirModificado As Boolean)
    ''' <summary>
    ''' CodRegaloElegido and Cancelado are ByRef to carry the handler's answer.
    ''' </summary>
    Public Delegate Sub TableSelectHandler(Tbx As DataTable, ByRef CodRegaloElegido As Integer, ByRef Cancelado As Boolean)
    ''' <summary>
    ''' The handler puts the accepted price in CalculoPrecio and sets NoAceptado to False; Precio is
    ''' the rounded price shown for confirmation.
    ''' </summary>
    Public Delegate Sub PriceCheckHandler(DescArt As String, Precio As Decimal, ByRef CalculoPrecio As Decimal, ByRef NoAceptado As Boolean)

#End Region

End Class
