' Hands the form's setting controls, one `Add` call each, to the `CapaUtil.zClsFoco` object
' supplied by the caller. Which controls are passed depends on `FeatureFlags` edition checks, the
' `_hasFullAccess` field and the current `Visible` state of `Num_Decimales_Precio_Venta`. Controls
' in the general, supplier-account, synchronisation and centralised-close groups are passed on
' every call, while client accounts, stock warnings, vouchers, reports and languages depend on the
' edition. A control whose condition is false is never passed, so whatever `oFoco` does with
' registered controls does not reach it. The flags and `_hasFullAccess` are read at call time, so
' both, and the visibility of the decimals control, must be settled before this method runs.
Partial Class ConfigurationForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' The `oFoco` object comes from the caller and is neither created nor cleared here, so calling
    ''' this twice with the same object passes every qualifying control to `Add` a second time.
    ''' Controls reach `oFoco` in the order of these calls, so moving a line changes the sequence
    ''' the object receives.
    ''' </summary>
    Private Sub RegisterSettingControls(ByVal oFoco As CapaUtil.zClsFoco)

        ' Decides whether the client-account fields below are passed; both branches assign it, so
        ' its value never comes from the Boolean default.
        Dim bPermitirEditarNoFiscal As Boolean

        ' `And` here does not short-circuit, so both flag functions are always called. The result
        ' is False only for Pendiente without Express. For example, Pendiente=True and
        ' Express=False gives False; Pendiente=True and Express=True gives True; Pendiente=False
        ' gives True whatever Express returns.
        If (FeatureFlags.EsVersion_Pendiente() And Not FeatureFlags.EsVersion_Express()) Then
            bPermitirEditarNoFiscal = False
        Else
            bPermitirEditarNoFiscal = True
        End If

        ' **********************************************************
        ' GENERAL
        ' **********************************************************
        oFoco.Add(Me.Codigo)

        ' From here on, some calls leave the second argument empty and pass a third by position;
        ' its value is kept per control exactly as written, and changing it only affects what
        ' `oFoco` receives for that control.
        oFoco.Add(Me.Al_Cerrar_Dia_Con_Turno, , 1)
        oFoco.Add(Me.Al_Cerrar_Dia_Sin_Turno, , 1)

        ' Only the client-account start and digit fields depend on the Pendiente/Express result;
        ' the matching supplier fields below are passed in every edition.
        If bPermitirEditarNoFiscal Then
            oFoco.Add(Me.Inicio_Cta_Clientes)
            oFoco.Add(Me.Digitos_Cta_Clientes)
        End If

        ' Passed unconditionally, unlike the client pair just above.
        oFoco.Add(Me.Inicio_Cta_Proveedores)
        oFoco.Add(Me.Digitos_Cta_Proveedores)

        oFoco.Add(Me.Impresora_Informes, , 0)
        oFoco.Add(Me.Impresora_Cajon, , 0)
        oFoco.Add(Me.Hora_Informes)
        oFoco.Add(Me.Tipo_Impresion_Informes, , 1)
        oFoco.Add(Me.Informes_Codigo_Desc, , 2)

        oFoco.Add(Me.Usar_ParamGeneral_ParamTerminal, , 2)
        oFoco.Add(Me.SerieCompras_Por_Defecto)

        oFoco.Add(Me.Omitir_Unid_Act_Almacen)

        oFoco.Add(Me.Tipo_Control_Stock, , 2)
        oFoco.Add(Me.Act_Stock_Recibir_Comunicaciones)

        ' Plain `And` evaluates both checks. The stock warning control is passed only when the
        ' edition is neither Restaurante nor Tienda; either one being true leaves it out.
        If (False = (FeatureFlags.EsVersion_Restaurante()) And (False = FeatureFlags.EsVersion_Tienda())) Then
            oFoco.Add(Me.AvisarEnTpv_StockNegativo)
        End If

        ' `AndAlso` stops at the first check: when Peluqueria is true, `EsVersion_Demo` is not
        ' called and traceability is not passed.
        If (False = (FeatureFlags.EsVersion_Peluqueria()) AndAlso (False = (FeatureFlags.EsVersion_Demo()))) Then
            oFoco.Add(Me.Activar_Trazabilidad)
        End If

        oFoco.Add(Me.Activar_NumerosDeSerie)

        oFoco.Add(Me.PrecioCosteAlbaCompra_PorArticulo_PorAlmacen, , 1)
        oFoco.Add(Me.PrecioCosteBeneficio_PorArticulo_PorAlmacen, , 1)
        oFoco.Add(Me.Visualizar_Unidades_EnComprobacionStock)

        oFoco.Add(Me.Exportar_ComprobacionStock, , 0)


        oFoco.Add(Me.BondsCheck)


        oFoco.Add(Me.Activar_Fidelizacion)

        oFoco.Add(Me.Activar_Idiomas_EnDocumentos)

        oFoco.Add(Me.Activar_Demo_Vending)

        oFoco.Add(Me.Activar_Demo_Jalsavelnda)

        oFoco.Add(Me.EnPlus_HeredarColorDepar)

        oFoco.Add(Me.Activar_Demo_SyleNex, , False)


        oFoco.Add(Me.ControlFiscalActivo)

        oFoco.Add(Me.ControlFiscalTipo)

        oFoco.Add(Me.TextValue)

        ' This depends on the control's current `Visible` value, not on a flag. Whatever sets that
        ' visibility must run before this method, or the control is left out even if it later
        ' becomes visible.
        If (Me.Num_Decimales_Precio_Venta.Visible = True) Then

            oFoco.Add(Me.Num_Decimales_Precio_Venta, , 2)
        End If
        ' The units-decimals control is passed regardless of the price-decimals visibility check
        ' just above.
        oFoco.Add(Me.Num_Decimales_Unidades_Venta, , 3)

        ' Ventas Comanda
        oFoco.Add(Me.ImporteMaximoFacturarComanda, CapaUtil.zModTipos.TipoRes.Precio)
        oFoco.Add(Me.Agrupacion1)
        oFoco.Add(Me.Agrupacion2)
        oFoco.Add(Me.Agrupacion3)


        ' *********
        '  VENTAS
        ' *********

        oFoco.Add(Me.ActivarReservas, , 1)
        ' The opening and closing times for tables carry the `HoraMin` type as the second
        ' argument, unlike most calls, which leave it empty.
        oFoco.Add(Me.Tiempo_Apertura_Mesas_Anterior, CapaUtil.zModTipos.TipoRes.HoraMin)
        oFoco.Add(Me.Tiempo_Cierre_Mesas, CapaUtil.zModTipos.TipoRes.HoraMin)

        oFoco.Add(Me.OptionChoiceA)
        oFoco.Add(Me.Precio_Mitades_Fastfood, , 1)
        oFoco.Add(Me.OptionChoiceB)
        oFoco.Add(Me.Opcion_Buscador, , 1)
        oFoco.Add(Me.Numero_Cocina)
        oFoco.Add(Me.Digitos_Numero_Cocina, , 3)
        oFoco.Add(Me.BondsOption, , 0)
        ' Reads the `_hasFullAccess` field at call time, so it must already hold its final value;
        ' without full access the Handy exit warning is not passed.
        If (_hasFullAccess = True) Then
            oFoco.Add(Me.Avisar_Salida_Handy, , 0)
        End If
        oFoco.Add(Me.ColorHosText)
        oFoco.Add(Me.ColorHos)
        oFoco.Add(Me.EnSeparacionDeMesas_Tpv, , 0)
        oFoco.Add(Me.EnDivisionDeMesas_Tpv, , 0)


        ' Everything inside is passed only in the Express edition. The green-point control is
        ' further limited to Express builds that are neither Peluqueria nor Demo, using the same
        ' short-circuit pattern as the traceability check.
        If (FeatureFlags.EsVersion_Express = True) Then

            If (False = (FeatureFlags.EsVersion_Peluqueria()) AndAlso (False = FeatureFlags.EsVersion_Demo())) Then
                oFoco.Add(Me.Punto_Verde_En_Ventas)
            End If

            oFoco.Add(Me.SerieFacturacion_Por_Defecto)
            oFoco.Add(Me.Visualizar_Coste_EnVenta)
            oFoco.Add(Me.Visualizar_Beneficio_EnVenta)


            ' Like the rest of this block, these two option controls are passed only when Express
            ' is true.
            oFoco.Add(Me.OptionChoiceD)
            oFoco.Add(Me.OptionChoiceC)

        End If

        ' `Or` evaluates all three checks. Any one being true passes both voucher controls, so a
        ' Demo build gets them even when Peluqueria is false.
        If (FeatureFlags.EsVersion_Peluqueria() = True) Or (FeatureFlags.EsVersion_Demo() = True) Or (FeatureFlags.EsVersion_Pendiente() = True) Then
            oFoco.Add(Me.Control_Numeracion_Vales)
            oFoco.Add(Me.NoSumarImporteEnCaja_ValesRecibidos)
        End If

        ' `OrElse` means Demo is only consulted when Tienda is false. The value is typed
        ' `Numerico9` through the second argument.
        If (FeatureFlags.EsVersion_Tienda() = True) OrElse (FeatureFlags.EsVersion_Demo) Then
            oFoco.Add(Me.Plu_Entregas_Cta_Encargos, CapaUtil.zModTipos.TipoRes.Numerico9)
        End If


        ' Tienda alone decides these two; Demo does not add them, unlike the control just above.
        If (FeatureFlags.EsVersion_Tienda()) Then
            oFoco.Add(Me.PedirFechaEncargosPan)
            oFoco.Add(Me.Descripcion_ACuenta)
        End If


        ' Both controls belong to Peluqueria builds only.
        If (FeatureFlags.EsVersion_Peluqueria = True) Then
            oFoco.Add(Me.NoVerderBonos_SinClienteAsignado)
            oFoco.Add(Me.PreguntarEnviarEmail_AlCrearCliente_Pel)
        End If

        ' These two search and demo options are passed in every edition.
        oFoco.Add(Me.SearchOption, , 1)
        oFoco.Add(Me.DemoOption, , 0)
        ' Needs both full access and a Tienda build; failing either leaves `SettingOption1` out.
        If (_hasFullAccess = True) AndAlso (FeatureFlags.EsVersion_Tienda() = True) Then
            oFoco.Add(Me.SettingOption1, , 0)
        End If
        oFoco.Add(Me.ColorTdfText)
        oFoco.Add(Me.ColorTdf)

        ' ********************************************************
        ' Sincronizacion Base de Datos.
        ' ********************************************************
        oFoco.Add(Me.Sincronizacion_Activar)
        ' The synchronisation controls are all passed in every edition. The state of the
        ' activation control is not consulted here, so its dependent fields are passed even when
        ' synchronisation is off.
        oFoco.Add(Me.Sincronizacion_NombreMaquinaAgente)
        oFoco.Add(Me.Sincronizacion_IPAgenteRemoto)
        oFoco.Add(Me.Sincronizacion_PuertoAgenteRemoto, , 9022)
        oFoco.Add(Me.Sincronizacion_TokenAcceso)
        oFoco.Add(Me.Sincronizacion_DescripcionBD)
        oFoco.Add(Me.Sincronizacion_IntervaloEnvio, , 0)
        oFoco.Add(Me.Sincronizacion_IntervaloRecepcion, , 0)

        '' COMANDAS
        oFoco.Add(Me.Num_Comanda_SDO)
        ' The order-ticket group is passed in every edition, except the few controls guarded by
        ' edition checks below.
        oFoco.Add(Me.Tipo_Oferta_SDO, , 1)
        oFoco.Add(Me.Tipo_Precio_Oferta)
        oFoco.Add(Me.Dto_Oferta)
        oFoco.Add(Me.Aplicar_OfertaSDO_En_Tickets)
        oFoco.Add(Me.Usar_DirecTel_En_Comandas_SDO)
        oFoco.Add(Me.UnificarClientesSDO)
        oFoco.Add(Me.Abc_Plus)
        oFoco.Add(Me.Plus_Empleados)
        oFoco.Add(Me.Departamento_Ventas)
        ' The same Restaurante-or-Tienda test guards several controls in this group. An edition
        ' that is neither, such as a Peluqueria-only build, gets none of them but still gets the
        ' unguarded controls in between.
        If FeatureFlags.EsVersion_Restaurante Or FeatureFlags.EsVersion_Tienda Then
            oFoco.Add(Me.Departamentos_Personal)
        End If

        oFoco.Add(Me.Departamentos_General)
        oFoco.Add(Me.Plus_Venta)

        ' Only Peluqueria adds the products/services control, which sits between the always-passed
        ' `Plus_Venta` and `IvaAbonos`.
        If FeatureFlags.EsVersion_Peluqueria Then
            oFoco.Add(Me.Plus_Productos_Servicios)
        End If

        oFoco.Add(Me.IvaAbonos)

        oFoco.Add(Me.ABC_PlusDepartamentos)
        If FeatureFlags.EsVersion_Restaurante Or FeatureFlags.EsVersion_Tienda Then
            oFoco.Add(Me.Plus_Personal)
        End If

        oFoco.Add(Me.Plus_General)
        oFoco.Add(Me.Plus_Depar_Venta)
        If FeatureFlags.EsVersion_Restaurante Or FeatureFlags.EsVersion_Tienda Then
            oFoco.Add(Me.Plus_Depar_Personal)
        End If

        oFoco.Add(Me.Plus_Depar_General)
        oFoco.Add(Me.Opc_Consumiciones)
        ' Per-room items are limited to Restaurante, narrower than the Restaurante-or-Tienda
        ' checks around it.
        If FeatureFlags.EsVersion_Restaurante Then
            oFoco.Add(Me.Plus_Por_Salones)
        End If
        oFoco.Add(Me.Departamentos_Empleados)
        If FeatureFlags.EsVersion_Restaurante Or FeatureFlags.EsVersion_Tienda Then
            oFoco.Add(Me.Agrupacion_Articulos)
        End If

        oFoco.Add(Me.Nombre_Impuesto_Largo)
        oFoco.Add(Me.Nombre_Impuesto_Corto)


        ' Reports are split first on Restaurante and then on the reduced flag. Each Restaurante
        ' build receives exactly one of the two lists below, and non-Restaurante builds receive
        ' neither.
        If FeatureFlags.EsVersion_Restaurante Then
            ' The full list is used only when `EsVersion_Reducida` is False. Adding a report
            ' control here does not add it to the reduced list; the two lists are separate.
            If (FeatureFlags.EsVersion_Reducida = False) Then
                oFoco.Add(Me.Apuntes_Caja)
                oFoco.Add(Me.Tickets_Barra)
                oFoco.Add(Me.Tickets_Mesas)
                oFoco.Add(Me.Facturas_Albaranes)
                oFoco.Add(Me.Facturas_Rectificativas)
                oFoco.Add(Me.InfDepar_Ventas)
                oFoco.Add(Me.InfDepar_Personal)
                oFoco.Add(Me.InfDepar_General)
                oFoco.Add(Me.InfPlus_Venta)
                oFoco.Add(Me.InfPlus_Personal)
                oFoco.Add(Me.InfPlus_General)
                oFoco.Add(Me.InfPlus_Depar_Ventas)
                oFoco.Add(Me.Abonos_Documentos)
                oFoco.Add(Me.Descuentos)
                oFoco.Add(Me.Resumen_Diario)
                oFoco.Add(Me.Proporciones)
                oFoco.Add(Me.InfPlus_Desglosados)


                ' Still inside the full Restaurante list; these follow the earlier report controls
                ' in the call sequence.
                oFoco.Add(Me.Seguimiento_Articulo)
                oFoco.Add(Me.FeatureToggle14)
                oFoco.Add(Me.FeatureToggle19)
                oFoco.Add(Me.FeatureToggle48)


                oFoco.Add(Me.InfPlus_Depar_Personal)
                oFoco.Add(Me.InfPlus_Depar_General)
                oFoco.Add(Me.Horas)
                oFoco.Add(Me.Anulaciones)
                oFoco.Add(Me.Empleados)
                oFoco.Add(Me.Total_Ventas)
                oFoco.Add(Me.Arqueo_Caja)
                oFoco.Add(Me.Abonos)
                oFoco.Add(Me.Comisiones)
                oFoco.Add(Me.Comisiones_Plus)
                oFoco.Add(Me.Mesas)
                oFoco.Add(Me.Invitaciones)
                oFoco.Add(Me.Personal)
                oFoco.Add(Me.Detalle_Horas)
                oFoco.Add(Me.Plus_Descuentos)
                oFoco.Add(Me.Suplementos)
                oFoco.Add(Me.Margenes)
                oFoco.Add(Me.Num_Plus_por_Salon)
                oFoco.Add(Me.Num_AperturasCajon_Detallado)
                oFoco.Add(Me.FeatureToggle24)
                oFoco.Add(Me.FeatureToggle53)
                oFoco.Add(Me.Propinas)
                oFoco.Add(Me.Invitaciones_Mesas)
                oFoco.Add(Me.Menus)

                ' Part of the same non-reduced Restaurante sequence.
                oFoco.Add(Me.FastFood)
                oFoco.Add(Me.Resumen_Iva)
                oFoco.Add(Me.InfPlus_Empleados)
                oFoco.Add(Me.Tickets_Empleados)
                oFoco.Add(Me.InfAbc_Plus)
                oFoco.Add(Me.Combinados)
                oFoco.Add(Me.Anulaciones_Mesas)
                oFoco.Add(Me.Caja_Por_Conceptos)
                oFoco.Add(Me.Albaranes)

                oFoco.Add(Me.Articulos_Horas)

                oFoco.Add(Me.Agrupacion_Plus)
                oFoco.Add(Me.Aperturas_Cajon)
                oFoco.Add(Me.Doc_Empleado_Resumido)
                oFoco.Add(Me.Num_DiasSemana)

                oFoco.Add(Me.TotalVentas)
                oFoco.Add(Me.DocumentosConComprobante)
                oFoco.Add(Me.FeatureToggle42)
                oFoco.Add(Me.InvitacionesMotivosAgrupado)

                oFoco.Add(Me.InfDepartamentos_Empleados)
                oFoco.Add(Me.Packs)
                oFoco.Add(Me.InvitacionesMotivos)
                oFoco.Add(Me.CajaTerminales)
                oFoco.Add(Me.DiferenciaPrecios)

                oFoco.Add(Me.Caja_Fra_Detallado)
                oFoco.Add(Me.Traspasos)
                oFoco.Add(Me.Traspasos_Mesas)
                oFoco.Add(Me.LineasDetalle_CajonAutom)

                ' These toggles end the full list; anything appended here is passed only to
                ' non-reduced Restaurante builds.
                oFoco.Add(Me.FeatureToggle01)
                oFoco.Add(Me.FeatureToggle02)
                oFoco.Add(Me.FeatureToggle07)
                oFoco.Add(Me.FeatureToggle10)
                oFoco.Add(Me.FeatureToggle29)
                oFoco.Add(Me.FeatureToggle40)

            Else
                ' Reduced Restaurante builds get this list instead of the one above. It is made of
                ' different controls, so the two lists never overlap in one run.
                oFoco.Add(Me.OptionCheck36)
                oFoco.Add(Me.OptionCheck35)
                oFoco.Add(Me.OptionCheck34)
                oFoco.Add(Me.OptionCheck46)
                oFoco.Add(Me.OptionCheck45)
                oFoco.Add(Me.OptionCheck44)
                oFoco.Add(Me.OptionCheck43)
                oFoco.Add(Me.OptionCheck42)
                oFoco.Add(Me.OptionCheck41)
                oFoco.Add(Me.OptionCheck40)
                oFoco.Add(Me.OptionCheck39)
                oFoco.Add(Me.OptionCheck38)
                oFoco.Add(Me.OptionCheck37)
                oFoco.Add(Me.OptionCheck52)
                oFoco.Add(Me.OptionCheck51)
                oFoco.Add(Me.OptionCheck50)
                oFoco.Add(Me.CheckSetting26)
                oFoco.Add(Me.CheckSetting25)
                oFoco.Add(Me.ActivarFacturas)
                oFoco.Add(Me.FeatureToggle22)
                oFoco.Add(Me.FeatureToggle51)
                oFoco.Add(Me.OptionCheck48)
                oFoco.Add(Me.OptionCheck47)
                oFoco.Add(Me.OptionCheck55)
                oFoco.Add(Me.OptionCheck54)
                oFoco.Add(Me.OptionCheck53)
                oFoco.Add(Me.OptionCheck66)
                oFoco.Add(Me.OptionCheck65)
                oFoco.Add(Me.OptionCheck64)
                oFoco.Add(Me.OptionCheck63)
                oFoco.Add(Me.OptionCheck62)
                oFoco.Add(Me.OptionCheck61)
                oFoco.Add(Me.OptionCheck60)
                oFoco.Add(Me.OptionCheck59)
                oFoco.Add(Me.OptionCheck58)
                oFoco.Add(Me.OptionCheck57)
                oFoco.Add(Me.OptionCheck56)
                oFoco.Add(Me.CheckSetting5)
                oFoco.Add(Me.CheckSetting34)
                oFoco.Add(Me.CheckSetting33)
                oFoco.Add(Me.InvitacionesCortesia)
                oFoco.Add(Me.FeatureToggle54)
                oFoco.Add(Me.CheckSetting3)
                oFoco.Add(Me.CheckSetting2)
                oFoco.Add(Me.CheckSetting1)
                oFoco.Add(Me.OptionCheck70)
                oFoco.Add(Me.OptionCheck69)
                oFoco.Add(Me.OptionCheck68)
                oFoco.Add(Me.OptionCheck67)
                oFoco.Add(Me.CheckSetting7)
                oFoco.Add(Me.CheckSetting6)
                oFoco.Add(Me.CheckSetting22)
                oFoco.Add(Me.CheckSetting21)
                oFoco.Add(Me.CheckSetting20)
                oFoco.Add(Me.CheckSetting19)
                oFoco.Add(Me.CheckSetting18)
                oFoco.Add(Me.CheckSetting4)
                oFoco.Add(Me.OptionCheck49)
                oFoco.Add(Me.CheckSetting35)
                oFoco.Add(Me.CheckSetting32)
                ' Still in the reduced list, and passed only when `EsVersion_Reducida` is True.
                oFoco.Add(Me.TotalVentasActivo)
                oFoco.Add(Me.FeatureToggle41)
                oFoco.Add(Me.ActivarBandejaPedidos)
                oFoco.Add(Me.StockCheck)
                oFoco.Add(Me.ProductCheck)
                oFoco.Add(Me.VoucherCheck)
                oFoco.Add(Me.AutoCheckB)
                oFoco.Add(Me.EmailCheckC)
                oFoco.Add(Me.FeatureToggle05)
                oFoco.Add(Me.FeatureToggle09)
                oFoco.Add(Me.FeatureToggle12)
                oFoco.Add(Me.FeatureToggle17)
                oFoco.Add(Me.FeatureToggle27)
                oFoco.Add(Me.FeatureToggle31)
                oFoco.Add(Me.FeatureToggle34)
                oFoco.Add(Me.FeatureToggle35)
                oFoco.Add(Me.FeatureToggle36)
                oFoco.Add(Me.FeatureToggle45)
            End If

        End If

        ' Runs independently of the Restaurante block, so a build whose flags satisfy both
        ' conditions receives both sets of controls. `OrElse` skips the Demo check when Pendiente
        ' is true.
        If FeatureFlags.EsVersion_Pendiente OrElse FeatureFlags.EsVersion_Demo Then
            oFoco.Add(Me.ExtraFlag20)
            oFoco.Add(Me.ExtraFlag19)
            oFoco.Add(Me.ExtraFlag18)
            oFoco.Add(Me.ExtraFlag17)
            oFoco.Add(Me.ExtraFlag16)
            oFoco.Add(Me.ExtraFlag15)
            oFoco.Add(Me.ExtraFlag14)
            oFoco.Add(Me.ExtraFlag21)
            oFoco.Add(Me.ExtraFlag22)
            ' Inside the Pendiente-or-Demo block, only Demo adds this extra detail control; a
            ' Pendiente-only build skips it.
            If FeatureFlags.EsVersion_Demo Then
                oFoco.Add(Me.Detalle_PlusTyC)
            End If
            oFoco.Add(Me.ActivarTerminales)
            oFoco.Add(Me.BudgetCheck)
            oFoco.Add(Me.EmailCheckA)
            oFoco.Add(Me.FeatureToggle03)
            oFoco.Add(Me.FeatureToggle20)
            oFoco.Add(Me.FeatureToggle55)
            oFoco.Add(Me.ExtraFlag12)
            oFoco.Add(Me.ExtraFlag11)
            oFoco.Add(Me.ExtraFlag01)
            oFoco.Add(Me.ExtraFlag10)
            oFoco.Add(Me.ExtraFlag09)
            oFoco.Add(Me.ExtraFlag08)
            oFoco.Add(Me.ExtraFlag13)
            oFoco.Add(Me.ExtraFlag07)
            ' The rest of this block is shared by Pendiente and Demo builds alike.
            oFoco.Add(Me.CheckSetting8)
            oFoco.Add(Me.CheckSetting27)
            oFoco.Add(Me.ActivarAbonos)
            oFoco.Add(Me.ReturnCheck)
            oFoco.Add(Me.FeatureToggle15)
            oFoco.Add(Me.FeatureToggle25)
            oFoco.Add(Me.FeatureToggle43)
            oFoco.Add(Me.ExtraFlag05)
            oFoco.Add(Me.ExtraFlag04)
            oFoco.Add(Me.ExtraFlag03)
            oFoco.Add(Me.ExtraFlag02)
            oFoco.Add(Me.ExtraFlag24)
            oFoco.Add(Me.ExtraFlag23)
            oFoco.Add(Me.ExtraFlag06)
            oFoco.Add(Me.CheckSetting10)
            oFoco.Add(Me.CheckSetting9)
            oFoco.Add(Me.CheckSetting28)
            oFoco.Add(Me.DiscountCheck)
            oFoco.Add(Me.CashDrawerCheck)
            oFoco.Add(Me.FeatureToggle30)
            oFoco.Add(Me.FeatureToggle37)
            oFoco.Add(Me.FeatureToggle49)
        End If

        ' Tienda-only block. For a Tienda build with no other flag set, the method also skips the
        ' stock warning and the Restaurante reports, adds the Tienda-side controls above, and adds
        ' `SettingOption1` only with full access.
        If (FeatureFlags.EsVersion_Tienda()) Then
            oFoco.Add(Me.OptionCheck13)
            oFoco.Add(Me.OptionCheck12)
            oFoco.Add(Me.FeatureToggle47)
            oFoco.Add(Me.OptionCheck11)
            oFoco.Add(Me.OptionCheck10)
            oFoco.Add(Me.OptionCheck09)
            oFoco.Add(Me.OptionCheck08)
            oFoco.Add(Me.OptionCheck07)
            oFoco.Add(Me.OptionCheck06)
            oFoco.Add(Me.OptionCheck05)
            oFoco.Add(Me.OptionCheck04)
            oFoco.Add(Me.OptionCheck03)
            oFoco.Add(Me.OptionCheck02)
            oFoco.Add(Me.OptionCheck01)
            oFoco.Add(Me.CheckSetting12)
            oFoco.Add(Me.CheckSetting16)
            oFoco.Add(Me.CheckSetting24)
            oFoco.Add(Me.ActivarComandas)
            oFoco.Add(Me.InvitacionesPorMotivo)
            oFoco.Add(Me.OrderCheck)
            oFoco.Add(Me.AutoCheckA)
            oFoco.Add(Me.FeatureToggle04)
            oFoco.Add(Me.FeatureToggle21)
            oFoco.Add(Me.FeatureToggle50)
            oFoco.Add(Me.FeatureToggle33)
            oFoco.Add(Me.ExtraFlag27)
            oFoco.Add(Me.ExtraFlag26)
            oFoco.Add(Me.ExtraFlag25)
            oFoco.Add(Me.OptionCheck21)
            oFoco.Add(Me.OptionCheck20)
            oFoco.Add(Me.OptionCheck19)
            oFoco.Add(Me.OptionCheck18)
            oFoco.Add(Me.OptionCheck17)
            oFoco.Add(Me.OptionCheck16)
            oFoco.Add(Me.OptionCheck15)
            oFoco.Add(Me.OptionCheck14)
            oFoco.Add(Me.OptionCheck22)
            oFoco.Add(Me.OptionCheck33)
            ' Still Tienda-only; these continue the same block and are skipped entirely in other
            ' editions.
            oFoco.Add(Me.CheckSetting11)
            oFoco.Add(Me.CheckSetting23)
            oFoco.Add(Me.CheckSetting31)
            oFoco.Add(Me.ActivarReservas2)
            oFoco.Add(Me.ActivarStockAlmacen)
            oFoco.Add(Me.DeliveryCheck)
            oFoco.Add(Me.EmailCheckB)
            oFoco.Add(Me.FeatureToggle08)
            oFoco.Add(Me.FeatureToggle26)
            oFoco.Add(Me.FeatureToggle56)
            oFoco.Add(Me.FeatureToggle44)
            oFoco.Add(Me.OptionCheck32)
            oFoco.Add(Me.OptionCheck31)
            oFoco.Add(Me.OptionCheck30)
            oFoco.Add(Me.OptionCheck29)
            oFoco.Add(Me.OptionCheck28)
            oFoco.Add(Me.OptionCheck27)
            oFoco.Add(Me.OptionCheck26)
            oFoco.Add(Me.OptionCheck25)
            oFoco.Add(Me.OptionCheck24)
            oFoco.Add(Me.OptionCheck23)
            oFoco.Add(Me.CheckSetting13)
            oFoco.Add(Me.CheckSetting15)
            oFoco.Add(Me.CheckSetting17)
            oFoco.Add(Me.CheckSetting14)
            oFoco.Add(Me.CheckSetting30)
            oFoco.Add(Me.CheckSetting29)
            oFoco.Add(Me.CouponCheck)
            oFoco.Add(Me.TableTransferCheck)
            oFoco.Add(Me.TransferCheck)
            oFoco.Add(Me.FeatureToggle11)
            oFoco.Add(Me.FeatureToggle16)
            oFoco.Add(Me.FeatureToggle38)
        End If

        ' Peluqueria-only block. It does not depend on Demo, so a Demo build without the
        ' Peluqueria flag does not receive these controls.
        If (FeatureFlags.EsVersion_Peluqueria()) Then
            oFoco.Add(Me.Opcion02)
            oFoco.Add(Me.Opcion01)
            oFoco.Add(Me.Opcion04)
            oFoco.Add(Me.Opcion03)
            oFoco.Add(Me.Opcion09)
            oFoco.Add(Me.Opcion08)
            oFoco.Add(Me.Opcion07)
            oFoco.Add(Me.Opcion06)
            oFoco.Add(Me.Opcion05)
            oFoco.Add(Me.Opcion12)
            oFoco.Add(Me.Opcion11)
            oFoco.Add(Me.Opcion10)
            oFoco.Add(Me.Opcion14)
            oFoco.Add(Me.Opcion13)
            oFoco.Add(Me.Opcion15)
            oFoco.Add(Me.Opcion16)
            oFoco.Add(Me.Opcion17)
            oFoco.Add(Me.Opcion18)
            oFoco.Add(Me.CustomerCheck)
            oFoco.Add(Me.EmailCheckD)
            oFoco.Add(Me.FeatureToggle06)
            oFoco.Add(Me.FeatureToggle23)
            oFoco.Add(Me.Opcion19)
            oFoco.Add(Me.Opcion20)
            oFoco.Add(Me.Opcion21)
            oFoco.Add(Me.Opcion22)
            oFoco.Add(Me.Opcion26)
            oFoco.Add(Me.Opcion25)
            oFoco.Add(Me.Opcion24)
            oFoco.Add(Me.Opcion23)
            oFoco.Add(Me.Opcion27)
            oFoco.Add(Me.Opcion29)
            oFoco.Add(Me.Opcion28)
            oFoco.Add(Me.Opcion30)
            ' The remaining controls in this block are passed on the same Peluqueria condition.
            oFoco.Add(Me.SalesLinesCheck)
            oFoco.Add(Me.PaymentCheck)
            oFoco.Add(Me.InvoiceCheck)
            oFoco.Add(Me.ReceiptCheck)
            oFoco.Add(Me.TicketCheck)
            oFoco.Add(Me.PrintCheck)
            oFoco.Add(Me.AutoCheckC)
            oFoco.Add(Me.FeatureToggle13)
            oFoco.Add(Me.FeatureToggle18)
            oFoco.Add(Me.FeatureToggle28)
            oFoco.Add(Me.FeatureToggle32)
            oFoco.Add(Me.FeatureToggle39)
            oFoco.Add(Me.FeatureToggle46)
            oFoco.Add(Me.FeatureToggle52)
        End If

        ' ********************************************************
        '   Cierre Centralizado 
        ' ********************************************************
        oFoco.Add(Me.CierreCentralizado_ImpresionDINA4)
        ' The centralised-close controls are passed in every edition. They keep their own explicit
        ' third arguments, separate from the general report printer settings earlier.
        oFoco.Add(Me.CierreCentralizado_ImpresoraInformes, , 0)
        oFoco.Add(Me.CierreCentralizado_HoraInformes)
        oFoco.Add(Me.CierreCentralizado_ListarInformesPor, , 2)

        ' Customer access control is passed only in Peluqueria builds, after the centralised-close
        ' group.
        If (FeatureFlags.EsVersion_Peluqueria) Then
            oFoco.Add(Me.Control_Acceso_Clientes)
        End If

        '   IDIOMAS MULTIDIOMA VENTA 
        If (FeatureFlags.EsVersion_Restaurante = True) Then
            ' The sales-language controls are passed only for Restaurante, always as a whole. Each
            ' extra language adds its active flag, description and flag-image path in the same
            ' order, so a new language should follow that pattern.
            oFoco.Add(Me.Activar_Idioma_Venta_Carta)
            oFoco.Add(Me.Descripcion_Idioma1)

            oFoco.Add(Me.Ruta_Bandera_Idioma1)

            oFoco.Add(Me.Idioma2_Activo)
            oFoco.Add(Me.Descripcion_Idioma2)
            oFoco.Add(Me.Ruta_Bandera_Idioma2)

            ' Third language set, in the same active/description/path order as the second.
            oFoco.Add(Me.Idioma3_Activo)
            oFoco.Add(Me.Descripcion_Idioma3)
            oFoco.Add(Me.Ruta_Bandera_Idioma3)

            ' Fourth and last language set passed by this method.
            oFoco.Add(Me.Idioma4_Activo)
            oFoco.Add(Me.Descripcion_Idioma4)
            oFoco.Add(Me.Ruta_Bandera_Idioma4)
        End If

    End Sub

End Class
