Partial Public Class PosSettingsForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Registers every settings control with focos, one call per control, in the order written.
    ''' focos must not be Nothing. The grid column below is added before focos is first used, so a
    ''' Nothing argument fails only after PrecioGrid has already changed.
    ''' </summary>
    Private Sub RegisterSettingsControls(ByVal focos As CapaUtil.zClsFoco)

        'Columna Descripcion de la malla
        If Not PrecioGrid.DisplayLayout.Bands(0).Columns.Exists("Descripcion") Then
            ' An unbound "Descripcion" column is added to band 0 only when it is absent. Because
            ' of the Exists test, a second call of this method finds the column and skips the Add,
            ' so band 0 still holds a single column with that key.
            PrecioGrid.DisplayLayout.Bands(0).Columns.Add("Descripcion")
        End If

        'Turnos en la malla
        Dim restriccionT As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Ninguna)
        ' restriccionT reaches focos only once, in the AddGridR call for the Turno column, so the
        ' flag and SQL settings set from here on take effect only through that call.
        restriccionT.ColumnaBotonBusqueda = True
        ' SQL_Tabla and GridInfo_Tabla are separate properties that both hold "Turnos". Renaming
        ' the table means changing both strings.
        restriccionT.SQL_Tabla = "Turnos"
        ' SQL_Columnas lists the two columns that GridInfo_Buscar and GridInfo_Mostrar name, so
        ' renaming either one means changing this list as well.
        restriccionT.SQL_Columnas = "Codigo,Descripcion"
        restriccionT.GridInfo_Tabla = "Turnos"

        restriccionT.GridInfo_Buscar = "Codigo"
        restriccionT.GridInfo_Mostrar = "Descripcion"
        ' The destination must match the key of the column added above and registered in the grid
        ' block below.
        restriccionT.GridInfo_ColumnaDestino = "Descripcion"

        ' Restriccion sin moneda
        Dim restriccion1 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Numerico9)
        ' restriccion1 differs from a fresh Numerico9 restriction only by MostrarMoneda = False.
        ' This one instance goes to eleven controls unconditionally, from ImpresoraTicketsEditor
        ' to ImpAux_PresupuestosTpv, and to a twelfth, ComensalesEditor, when the web module is
        ' on. A control that needs different settings therefore needs its own zClsRestriccion,
        ' because a change made here reaches all of them.
        restriccion1.MostrarMoneda = False

        ' El codigo
        focos.Add(Codigo, CapaUtil.zModTipos.TipoRes.Ninguna)

        'La descripcion
        focos.Add(Descripcion, CapaUtil.zModTipos.TipoRes.Ninguna)

        'Terminal Bloqueado
        focos.Add(Terminal_Bloqueado, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Motivo_Bloqueo, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(TerminalMasterCaja, CapaUtil.zModTipos.TipoRes.Ninguna)

        'Local 
        focos.Add(Codigo_Local, CapaUtil.zModTipos.TipoRes.Numerico9)


        'Almacen
        focos.Add(Almacen_Salida, CapaUtil.zModTipos.TipoRes.Numerico9)
        focos.Add(Almacen_Salida_Comandas_Externas, CapaUtil.zModTipos.TipoRes.Numerico9)
        focos.Add(Motivo_Regularizacion, CapaUtil.zModTipos.TipoRes.Numerico9)


        'Impresoras
        focos.Add(Impresora_Cajon, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Impresora_Informes, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Impresora_Display, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Impresora_Pedidos_Almacen, CapaUtil.zModTipos.TipoRes.Ninguna, 0)

        'Monitor de entrega
        focos.Add(MonitorDeEntrega_Activo, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Direccion_MonitorDeEntrega, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(AvisoBarra_MonitorDeEntrega, CapaUtil.zModTipos.TipoRes.Ninguna, 1)
        focos.Add(AvisoMesas_MonitorDeEntrega, CapaUtil.zModTipos.TipoRes.Ninguna, 1)

        ' From here, text editors such as TextEditor25 and TextEditor28 register with Ninguna and
        ' two arguments, while the numeric editors between them take Numerico9, 0 and
        ' restriccion1. For example, ImpresoraTicketsEditor gets four arguments and TextEditor25
        ' only two.
        focos.Add(TextEditor25, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(ImpresoraTicketsEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccion1)
        focos.Add(FacturasCopiesEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccion1)
        focos.Add(ImpresoraComprobanteTicEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccion1)
        focos.Add(TextEditor28, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(FastFoodCodeNumeric, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccion1)
        focos.Add(FacturasExtraEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccion1)
        focos.Add(FastFoodNumeric, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccion1)
        ' These two controls are registered only when FeatureFlags.zModuloWeb() returns True. With
        ' the web module off, focos never receives them. The same check guards three more blocks
        ' below.
        If FeatureFlags.zModuloWeb() Then
            ' These two lines follow the same pattern as the block above: the text editor takes
            ' two arguments and the numeric editor takes Numerico9, 0 and restriccion1.
            focos.Add(TextEditor34, CapaUtil.zModTipos.TipoRes.Ninguna)
            focos.Add(ComensalesEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccion1)
        End If


        focos.Add(SerieFraCliente, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(FacturasPrinterEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccion1)
        focos.Add(NumericEditor42, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccion1)
        focos.Add(TextEditor45, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(AlbaranesSecondEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccion1)
        focos.Add(TextEditor49, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(AlbaranesPrinterEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccion1)
        focos.Add(ImpAux_PresupuestosTpv, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccion1)
        focos.Add(ConCliente_PermitirFacSim, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(ConCliente_PermitirAlbaran, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(ConCliente_PermitirFacAlbaran, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(OpcionParaCerrarAlCobrar, CapaUtil.zModTipos.TipoRes.Ninguna)

        ' Cajón portamonedas.
        focos.Add(AbrirCajonDespuesDeCerrar, CapaUtil.zModTipos.TipoRes.Ninguna)

        ' TURNOS.
        focos.AddGrid(PrecioGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Nothing)
        ' Codigo and Linea are the two grid columns registered as Numerico9. Turno, Descripcion
        ' and Tipo_Precio all use Ninguna.
        focos.AddGridR(PrecioGrid, "Codigo", CapaUtil.zModTipos.TipoRes.Numerico9)
        focos.AddGridR(PrecioGrid, "Linea", CapaUtil.zModTipos.TipoRes.Numerico9)
        ' Only this column carries restriccionT, so the Turnos lookup is reached from Turno and
        ' its result is aimed at "Descripcion".
        focos.AddGridR(PrecioGrid, "Turno", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, restriccionT)
        ' Registered as plain text. It is the destination column named by restriccionT, so its key
        ' must stay "Descripcion" in both places.
        focos.AddGridR(PrecioGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.Ninguna)
        ' Tipo_Precio is the only grid column given a third argument, the Integer 1.
        focos.AddGridR(PrecioGrid, "Tipo_Precio", CapaUtil.zModTipos.TipoRes.Ninguna, 1)

        ' Cierre
        focos.Add(Enviar_Recaudacion_Cierre_Dia, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Enviar_Recaudacion_PorEmail_AlCierre, CapaUtil.zModTipos.TipoRes.Ninguna)
        ' Codigo_Config_Email passes 0 and an explicit Nothing in the restriction position. Unlike
        ' the numeric editors above, it therefore does not receive restriccion1.
        focos.Add(Codigo_Config_Email, CapaUtil.zModTipos.TipoRes.Numerico9, 0, Nothing)
        focos.Add(Exportar_Datos_Cierre_Dia, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Codigo_Plantilla_Export_Datos, CapaUtil.zModTipos.TipoRes.Ninguna)

        focos.Add(Actualizar_Almacen_En_Cierre, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Enviar_Datos_Por_Red_AlCierre, CapaUtil.zModTipos.TipoRes.Ninguna)            'Envío datos por la red
        focos.Add(Enviar_Datos_Red_Cierre_Turno, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Enviar_Datos_Comunicaciones_Cierre, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Enviar_Datos_Comunicaciones_Cierre_Turno, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Codigo_Plantilla_Com, CapaUtil.zModTipos.TipoRes.Ninguna)

        ' Tikets APARCADOS
        focos.Add(Aparca_Tic_Empleado, CapaUtil.zModTipos.TipoRes.Ninguna, 0, Nothing)
        focos.Add(Coment_Tic_Aparcados, CapaUtil.zModTipos.TipoRes.Ninguna, 0)                    'Comentario grabado en tickets aparcados.
        focos.Add(Imprimir_Comprobante_Aparcar, CapaUtil.zModTipos.TipoRes.Ninguna)              'Imprimir comprobante al aparcar tickets.
        ' Impresora_Comprobante_Tic_Aparc is Numerico9 with two arguments only, while
        ' ImpresoraComprobanteTicEditor above is registered with 0 and restriccion1.
        focos.Add(Impresora_Comprobante_Tic_Aparc, CapaUtil.zModTipos.TipoRes.Numerico9)

        focos.Add(Activar_Diseno_Barra, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Referencia_TicAparcado, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(AlRecuperar_TicAparcado, CapaUtil.zModTipos.TipoRes.Ninguna, 1)

        ' Auto Comanda.
        focos.Add(Activar_Menus_Auto, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Activar_FastFood_Auto, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(DevoluIVA, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Esperar_Avisos_Jalsavelnda, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Peticion_FPEnTicketsSDO, CapaUtil.zModTipos.TipoRes.Ninguna)


        ' Formas de Pago.
        focos.Add(Forma_Pago1, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Forma_Pago2, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Forma_Pago3, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Forma_Pago4, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Forma_Pago5, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Forma_Pago6, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Forma_Pago7, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Forma_Pago8, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Forma_Pago9, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Forma_Pago10, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(FormaPago_ParaErrores, CapaUtil.zModTipos.TipoRes.Ninguna, 1, Nothing)
        focos.Add(Nombre_Precio1, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Nombre_Precio2, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Nombre_Precio3, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Nombre_Precio4, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Nombre_Precio5, CapaUtil.zModTipos.TipoRes.Ninguna)

        'Combinados 
        focos.Add(Desactivar_Combinado_Auto, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(NoDesactivar_Combinado_AL_Cerrar_Ticket, CapaUtil.zModTipos.TipoRes.Ninguna)

        'Otras características de la comanda
        focos.Add(Visualizar_Camarero_Comanda, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Visualizar_Nivel_Comandas, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(VisualizarEtiquetaComprobanteEnTpv, CapaUtil.zModTipos.TipoRes.Ninguna)


        'Carga de perfiles.
        focos.Add(Perfil_Plus, CapaUtil.zModTipos.TipoRes.Ninguna, 0, Nothing)
        ' Registered only when the web module is enabled, like the other zModuloWeb() blocks.
        If FeatureFlags.zModuloWeb() Then
            ' Repartidor_PorDefecto passes 0, as Perfil_Plus does. Camarero_Defecto, just after
            ' the If, is registered whether or not the web module is on.
            focos.Add(Repartidor_PorDefecto, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        End If
        focos.Add(Camarero_Defecto, CapaUtil.zModTipos.TipoRes.Ninguna)


        ' Atributo MAXIPANTALLA-DEFECTO
        focos.Add(MaxiPantalla_Defecto, CapaUtil.zModTipos.TipoRes.Ninguna, 0)

        ' Atributo precio SDO.
        focos.Add(Tipo_Precio_SDO, CapaUtil.zModTipos.TipoRes.Ninguna, 1)
        ' Descuento is the only control in this method registered as Porcentaje, and it passes
        ' Nothing as its third argument.
        focos.Add(Descuento, CapaUtil.zModTipos.TipoRes.Porcentaje, Nothing)
        focos.Add(Tipo_Precio_Personal, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(DesactivarPagoDirectoConsumoPersonal, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Tipo_Precio_Regalo, CapaUtil.zModTipos.TipoRes.Ninguna)

        ' Suplementos
        focos.Add(Depar_Defecto_Suplementos, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)

        ' Pago_Directo passes 1 and Forma_Pago_Directo_Tarjeta passes 0. The four lines that
        ' follow pass Nothing, with Sistema_Acsesos putting 1 before it.
        focos.Add(Pago_Directo, CapaUtil.zModTipos.TipoRes.Ninguna, 1)
        focos.Add(Forma_Pago_Directo_Tarjeta, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Sistema_Acsesos, CapaUtil.zModTipos.TipoRes.Ninguna, 1, Nothing)
        focos.Add(Pedir_Comensales, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        focos.Add(Obligatorio_EntrarComensales, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        focos.Add(Multiseleccion_Lineas, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)

        'Seguridad
        focos.Add(Con_Dto_Linea, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Imprimir_Ticket, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Entrada_Deposito, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Con_Suplementos, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(No_Cerrar_Dias_Si_Tickets_Aparcados, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(No_Cerrar_Dia_Si_Mesa_Con_Saldo, CapaUtil.zModTipos.TipoRes.Ninguna)
        ' Day-closing check added only with the web module enabled. The unconditional closing
        ' checks around it are registered either way.
        If FeatureFlags.zModuloWeb() Then
            focos.Add(No_Cerrar_Dia_Si_Tickets_SDO_Pendientes, CapaUtil.zModTipos.TipoRes.Ninguna)
        End If
        focos.Add(No_Cerrar_Turno_Si_Tickets_Aparcados, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(No_Cerrar_Turno_Si_Mesa_Con_Saldo, CapaUtil.zModTipos.TipoRes.Ninguna)
        ' Shift-closing counterpart of the block above, under the same zModuloWeb() condition.
        If FeatureFlags.zModuloWeb() Then
            focos.Add(No_Cerrar_Turno_Si_Tickets_SDO_Pendientes, CapaUtil.zModTipos.TipoRes.Ninguna)
        End If
        focos.Add(Mejor_Precio_Cliente, CapaUtil.zModTipos.TipoRes.Ninguna)

        focos.Add(Mantener_PrecioManual_Barra, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Mantener_PrecioManual_Salon, CapaUtil.zModTipos.TipoRes.Ninguna)

        focos.Add(Pedir_Motivo_Abonos, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Pedir_Motivo_Invitaciones, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Pedir_Motivo_Anulaciones, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Pedir_Motivo_AnulacionesComprobante, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Pedir_Motivo_AnulacionesCocina, CapaUtil.zModTipos.TipoRes.Ninguna)
        ' Peticion_Cambio and Peticion_Cambio_Mesas pass 0 and Cantidad_Sola passes 1, while the
        ' five Pedir_Motivo checks before them pass no third argument.
        focos.Add(Peticion_Cambio, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Peticion_Cambio_Mesas, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(Cantidad_Sola, CapaUtil.zModTipos.TipoRes.Ninguna, 1)

        ' Display Cliente
        focos.Add(Texto_Display_Linea_Inicial1, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Texto_Display_Linea_Inicial2, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Texto_Display_Cortesia_Linea1, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Texto_Display_Cortesia_Linea2, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Texto_Display_Linea_Final1, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Texto_Display_Linea_Final2, CapaUtil.zModTipos.TipoRes.Ninguna)
        ' Three controls in this method use Unidades: this one, Fondo_Espera_Tiempo_Activacion and
        ' Tiempo_Bloqueo_Automatico. This one and Tiempo_Bloqueo_Automatico pass Nothing as the
        ' third argument, and Fondo_Espera_Tiempo_Activacion passes only two arguments.
        focos.Add(Tiempo_Display_Mensaje_Cortesia, CapaUtil.zModTipos.TipoRes.Unidades, Nothing)
        focos.Add(VisualizacionDisplayPeso, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(BorrarDisplayDespuesDeTicket, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Cerrar_Sin_Imprimir, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(VisualizarOpcion_EnviosEmail, CapaUtil.zModTipos.TipoRes.Ninguna)

        'Aviso Sobre La Caja
        focos.Add(Imp_Aviso_Caja1, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Imp_Aviso_Caja2, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Imp_Aviso_Caja3, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Apagar_Ordenador, CapaUtil.zModTipos.TipoRes.Ninguna, 1)

        focos.Add(AvisarSiClienteConTicketsPendientes, CapaUtil.zModTipos.TipoRes.Ninguna)

        ' CheckEditor05 is registered before CheckEditor04. focos receives controls in the written
        ' order, not in the order of the numbers in their names.
        focos.Add(CheckEditor05, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(CheckEditor04, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Activar_Fondo_Espera, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Fondo_Espera_Salon_Imagen, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Fondo_Espera_Tiempo_Activacion, CapaUtil.zModTipos.TipoRes.Unidades)
        focos.Add(Fondo_Espera_Ruta_Imagen, CapaUtil.zModTipos.TipoRes.Ninguna)

        ' Control Empleados.
        focos.Add(Control_Empleados, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Empleado_Grafico, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Recuperar_Empleado_Ultima_Linea, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(No_Permitir_Cambio_Empleado_Por_Operacion, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Empleados_Solo_Con_Dispositivo, CapaUtil.zModTipos.TipoRes.Ninguna)

        focos.Add(Comentario_Repeticiones_TicFac, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Numero_Max_Repeticiones_TicFac, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Numero_Max_Repeticiones_Justificantes, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Texto_Emision_Comprobante, CapaUtil.zModTipos.TipoRes.Ninguna)

        ' Tipo Agrupacion.
        focos.Add(Tipo_Agrupacion, CapaUtil.zModTipos.TipoRes.Ninguna, 1)

        ' Tiempo bloqueo automatico.
        focos.Add(Tiempo_Bloqueo_Automatico, CapaUtil.zModTipos.TipoRes.Unidades, Nothing)
        ' The third argument is a string, so all four characters, leading zeros included, are
        ' passed as written. An integer 0 would carry a single digit. The third arguments in this
        ' method differ in type (Integer, Boolean, String and Nothing), so a new line should copy
        ' the form used by a control of the same kind.
        focos.Add(Password_Bloqueo, CapaUtil.zModTipos.TipoRes.Ninguna, "0000")

        'Opcion_AnularApuntesCaja
        focos.Add(Opcion_AnularApuntesCaja, CapaUtil.zModTipos.TipoRes.Ninguna, 1)

        ' Datos para la impresión en los informes.
        focos.Add(Informes_Nombre_Empresa, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        focos.Add(Informes_Direccion, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        focos.Add(Informes_Poblacion, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        focos.Add(Informes_Nif, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        ' Tipo_Impresion_Informes is the only Informes control that passes a value, 1, followed by
        ' Nothing. The other Informes lines pass Nothing as their third argument.
        focos.Add(Tipo_Impresion_Informes, CapaUtil.zModTipos.TipoRes.Ninguna, 1, Nothing)
        focos.Add(Hora_Informes, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        focos.Add(Informes_Codigo_Desc, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        focos.Add(Numeracion_Informes, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)

        ' Salones
        focos.Add(Salon_Defecto, CapaUtil.zModTipos.TipoRes.Ninguna, 1)
        ' This is the only third argument in the method that is a Boolean. Salon_Defecto before it
        ' passes the Integer 1, and the five Salon_Utilizable controls after it pass none.
        focos.Add(Trabajar_ConTodosLosSalones, CapaUtil.zModTipos.TipoRes.Ninguna, True)
        focos.Add(Salon_Utilizable1, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Salon_Utilizable2, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Salon_Utilizable3, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Salon_Utilizable4, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Salon_Utilizable5, CapaUtil.zModTipos.TipoRes.Ninguna)

        ' Perfiles
        focos.Add(Perfil_ColoresTPV, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Perfil_SuTurno, CapaUtil.zModTipos.TipoRes.Ninguna)

        'Display Segunda Pantalla
        focos.Add(Activar_Segunda_Pantalla, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(Codigo_Segunda_Pantalla, CapaUtil.zModTipos.TipoRes.Ninguna)

        'Servidores
        focos.Add(ServidorSQLCAT, CapaUtil.zModTipos.TipoRes.Ninguna)
        focos.Add(ServidorSQLTAC, CapaUtil.zModTipos.TipoRes.Ninguna)

        'Comunicaciones
        focos.Add(Codigo_Comunicaciones, CapaUtil.zModTipos.TipoRes.Numerico9)
        focos.Add(Codigo_TerminalComunicaciones, CapaUtil.zModTipos.TipoRes.Numerico9)

        ' Cierre
        focos.Add(CierreOptionEditor, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        focos.Add(CierreFechaEditor, CapaUtil.zModTipos.TipoRes.FechaCorta)

    End Sub

End Class
