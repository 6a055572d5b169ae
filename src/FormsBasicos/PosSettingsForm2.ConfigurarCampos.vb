Partial Class PosSettingsForm2
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' All work goes through the caller's foco; the method reads no data and returns nothing, it
    ''' only builds two restriction objects and adds controls and grid columns to foco in the order
    ''' written.
    ''' </summary>
    Private Sub ConfigurarCampos(ByVal foco As CapaUtil.zClsFoco)
        ' The Exists check stops a second Add with the same key on band 0; the column must exist
        ' because restriccionTurno writes into it and it is registered again further down.
        If GridPrincipal.DisplayLayout.Bands(0).Columns.Exists("Descripcion") = False Then GridPrincipal.DisplayLayout.Bands(0).Columns.Add("Descripcion")
        ' Lookup for the grid's Turno column: it queries Codigo and Descripcion from Turnos,
        ' searches by Codigo and puts the matching Descripcion into the grid column of that name,
        ' so a typed shift code shows its description beside it.
        Dim restriccionTurno As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Ninguna)
        restriccionTurno.ColumnaBotonBusqueda = True
        restriccionTurno.SQL_Tabla = "Turnos"
        restriccionTurno.SQL_Columnas = "Codigo,Descripcion"
        restriccionTurno.GridInfo_Tabla = "Turnos"
        restriccionTurno.GridInfo_Buscar = "Codigo"
        restriccionTurno.GridInfo_Mostrar = "Descripcion"
        restriccionTurno.GridInfo_ColumnaDestino = "Descripcion"

        ' One restriccionAlfa instance is passed to every numeric editor that gets a restriction
        ' here, so setting MostrarMoneda to False applies to all of them at once.
        Dim restriccionAlfa As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Ninguna)
        restriccionAlfa.MostrarMoneda = False

        ' Controls added with only the control argument get whatever defaults Add declares for
        ' type and third value.
        foco.Add(Codigo)
        foco.Add(Descripcion)

        foco.Add(Terminal_Bloqueado)
        foco.Add(Motivo_Bloqueo)
        foco.Add(TerminalMasterCaja)

        ' Store and motive codes are typed Numerico9 but, unlike the printer fields below, are
        ' given no third value.
        foco.Add(Codigo_Local, CapaUtil.zModTipos.TipoRes.Numerico9)
        foco.Add(Almacen_Salida, CapaUtil.zModTipos.TipoRes.Numerico9)
        foco.Add(Almacen_Salida_Comandas_Externas, CapaUtil.zModTipos.TipoRes.Numerico9)
        foco.Add(Motivo_Regularizacion, CapaUtil.zModTipos.TipoRes.Numerico9)

        ' Printer selectors pass only a third value of 0 and leave the type argument empty.
        foco.Add(Impresora_Cajon, , 0)
        foco.Add(Impresora_Informes, , 0)
        foco.Add(Impresora_Display, , 0)
        foco.Add(Impresora_Pedidos_Almacen, , 0)

        foco.Add(MonitorDeEntrega_Activo)
        foco.Add(Direccion_MonitorDeEntrega)
        foco.Add(AvisoBarra_MonitorDeEntrega, , 1)
        foco.Add(AvisoMesas_MonitorDeEntrega, , 1)

        foco.Add(Serie_Albaranes)


        ' Typed Numerico9 and also given a third value of 0, the combination the restricted
        ' editors below use as well.
        foco.Add(Impresora_DocumentosGestion, CapaUtil.zModTipos.TipoRes.Numerico9, 0)

        foco.Add(AlmacenTextEditor)
        ' The numeric editors carry Numerico9, 0 and restriccionAlfa, while the text editors
        ' between them (AlmacenTextEditor, CustomerNameEditor, PrinterNameEditor) are added plain.
        foco.Add(NumericEditor2, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccionAlfa)
        foco.Add(NumericEditor3, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccionAlfa)
        foco.Add(NumericEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccionAlfa)
        foco.Add(CustomerNameEditor)
        foco.Add(SeriesCounterEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccionAlfa)
        foco.Add(CustomerNumberEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccionAlfa)
        foco.Add(SeriesNumberEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccionAlfa)
        foco.Add(PrinterNameEditor)
        foco.Add(RectifyNumberEditor, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccionAlfa)

        foco.Add(OpcionParaCerrarAlCobrar, , 0)
        foco.Add(AbrirCajonDespuesDeCerrar)

        ' The grid is registered as a whole with GridEditable before any of its columns are added
        ' through AddGridR.
        foco.AddGrid(GridPrincipal, CapaUtil.zModTipos.TipoRes.GridEditable)

        ' Codigo and Linea are given TipoRes.Ninguna explicitly rather than being left untyped.
        foco.AddGridR(GridPrincipal, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna)
        foco.AddGridR(GridPrincipal, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna)

        ' Turno is the only grid column that gets a restriction: restriccionTurno, passed as the
        ' fifth argument with type and third value left empty.
        foco.AddGridR(GridPrincipal, "Turno", , , restriccionTurno)
        ' Descripcion is the column added at the top of the method and the GridInfo_ColumnaDestino
        ' of the Turno lookup.
        foco.AddGridR(GridPrincipal, "Descripcion", CapaUtil.zModTipos.TipoRes.Ninguna)
        ' Tipo_Precio passes a third value of 1 and no type.
        foco.AddGridR(GridPrincipal, "Tipo_Precio", , 1)

        foco.Add(Enviar_Recaudacion_Cierre_Dia)
        foco.Add(Enviar_Recaudacion_PorEmail_AlCierre)
        foco.Add(Codigo_Config_Email, CapaUtil.zModTipos.TipoRes.Numerico9, 0)
        foco.Add(Exportar_Datos_Cierre_Dia)
        foco.Add(Codigo_Plantilla_Export_Datos)
        foco.Add(Actualizar_Almacen_En_Cierre)

        foco.Add(Enviar_Datos_Por_Red_AlCierre)
        foco.Add(Enviar_Datos_Red_Cierre_Turno)
        foco.Add(Enviar_Datos_Comunicaciones_Cierre)
        foco.Add(Enviar_Datos_Comunicaciones_Cierre_Turno)
        foco.Add(Codigo_Plantilla_Com)

        foco.Add(Aparca_Tic_Empleado)
        foco.Add(Coment_Tic_Aparcados)
        foco.Add(Imprimir_Comprobante_Aparcar)
        foco.Add(Impresora_Comprobante_Tic_Aparc, CapaUtil.zModTipos.TipoRes.Numerico9)
        foco.Add(Activar_Diseno_Barra)
        foco.Add(Referencia_TicAparcado)

        foco.Add(AlRecuperar_TicAparcado, , 1)
        foco.Add(Activar_Menus_Auto)
        foco.Add(Activar_FastFood_Auto)
        foco.Add(DevoluIVA)

        foco.Add(Esperar_Avisos_Jalsavelnda)

        foco.Add(Perfil_SuTurno)

        foco.Add(Forma_Pago1, , 0)
        foco.Add(Forma_Pago2, , 0)
        foco.Add(Forma_Pago3, , 0)
        foco.Add(Forma_Pago4, , 0)
        foco.Add(Forma_Pago5, , 0)
        foco.Add(Forma_Pago6, , 0)
        foco.Add(Forma_Pago7, , 0)
        foco.Add(Forma_Pago8, , 0)
        foco.Add(Forma_Pago9, , 0)
        foco.Add(Forma_Pago10, , 0)
        foco.Add(FormaPago_ParaErrores, , 1)


        foco.Add(Nombre_Precio1)
        foco.Add(Nombre_Precio2)
        foco.Add(Nombre_Precio3)
        foco.Add(Nombre_Precio4)
        foco.Add(Nombre_Precio5)

        foco.Add(Desactivar_Combinado_Auto)
        foco.Add(NoDesactivar_Combinado_AL_Cerrar_Ticket)
        foco.Add(Visualizar_Camarero_Comanda)
        foco.Add(Visualizar_Nivel_Comandas)
        foco.Add(VisualizarEtiquetaComprobanteEnTpv)

        foco.Add(Perfil_Plus, , 0)
        foco.Add(Descuento, CapaUtil.zModTipos.TipoRes.Ninguna)
        foco.Add(Camarero_Defecto)

        foco.Add(MaxiPantalla_Defecto, , 0)
        foco.Add(Tipo_Precio_Personal)
        foco.Add(DesactivarPagoDirectoConsumoPersonal)

        foco.Add(Tipo_Precio_Regalo)
        foco.Add(Depar_Defecto_Suplementos)

        foco.Add(Pago_Directo, , 1)
        foco.Add(Forma_Pago_Directo_Tarjeta)
        foco.Add(Sistema_Acsesos, , 1)

        foco.Add(Pedir_Comensales)
        foco.Add(Obligatorio_EntrarComensales)
        foco.Add(Imprimir_Ticket)
        foco.Add(Entrada_Deposito)

        foco.Add(No_Cerrar_Turno_Si_Tickets_Aparcados)
        foco.Add(No_Cerrar_Turno_Si_Mesa_Con_Saldo)
        foco.Add(No_Cerrar_Dias_Si_Tickets_Aparcados)
        foco.Add(No_Cerrar_Dia_Si_Mesa_Con_Saldo)

        foco.Add(Multiseleccion_Lineas)
        foco.Add(Con_Suplementos)
        foco.Add(Con_Dto_Linea)
        foco.Add(AvisarSiClienteConTicketsPendientes)
        foco.Add(Mantener_PrecioManual_Barra)
        foco.Add(Mantener_PrecioManual_Salon)

        foco.Add(Pedir_Motivo_Invitaciones)
        foco.Add(Pedir_Motivo_Abonos)
        foco.Add(Pedir_Motivo_Anulaciones)
        foco.Add(Pedir_Motivo_AnulacionesComprobante)
        foco.Add(Pedir_Motivo_AnulacionesCocina)

        foco.Add(Cantidad_Sola, , 1)
        foco.Add(Peticion_Cambio, , 0)
        foco.Add(Peticion_Cambio_Mesas, , 0)

        foco.Add(Texto_Display_Linea_Inicial1)
        foco.Add(Texto_Display_Linea_Inicial2)

        foco.Add(Texto_Display_Cortesia_Linea1)
        foco.Add(Texto_Display_Cortesia_Linea2)

        foco.Add(Texto_Display_Linea_Final1)
        foco.Add(Texto_Display_Linea_Final2)

        ' Times of day are typed HoraMin; the same type is used later for
        ' Fondo_Espera_Tiempo_Activacion and Tiempo_Bloqueo_Automatico.
        foco.Add(Tiempo_Display_Mensaje_Cortesia, CapaUtil.zModTipos.TipoRes.HoraMin)
        foco.Add(VisualizacionDisplayPeso)
        foco.Add(BorrarDisplayDespuesDeTicket)
        foco.Add(Cerrar_Sin_Imprimir)

        foco.Add(VisualizarOpcion_EnviosEmail)

        ' The three cash-drawer notice fields are explicitly TipoRes.Ninguna.
        foco.Add(Imp_Aviso_Caja1, CapaUtil.zModTipos.TipoRes.Ninguna)
        foco.Add(Imp_Aviso_Caja2, CapaUtil.zModTipos.TipoRes.Ninguna)
        foco.Add(Imp_Aviso_Caja3, CapaUtil.zModTipos.TipoRes.Ninguna)

        foco.Add(Modo_Balanza, , 0)

        foco.Add(Apagar_Ordenador, , 1)
        foco.Add(Minutos_Inactividad_Apagar)
        foco.Add(Activar_DescargaOutlook)

        foco.Add(Activar_Fondo_Espera)
        foco.Add(Fondo_Espera_Salon_Imagen)
        foco.Add(Fondo_Espera_Tiempo_Activacion, CapaUtil.zModTipos.TipoRes.HoraMin)
        foco.Add(Fondo_Espera_Ruta_Imagen)

        foco.Add(Control_Empleados)
        foco.Add(Empleado_Grafico)
        foco.Add(Recuperar_Empleado_Ultima_Linea)
        foco.Add(No_Permitir_Cambio_Empleado_Por_Operacion)
        foco.Add(Empleados_Solo_Con_Dispositivo)

        foco.Add(Comentario_Repeticiones_TicFac)
        foco.Add(Numero_Max_Repeticiones_TicFac)
        foco.Add(Numero_Max_Repeticiones_Justificantes)
        foco.Add(Texto_Emision_Comprobante)
        ' Nothing is passed in the type position here instead of leaving it empty as the
        ' neighbouring calls do.
        foco.Add(Tipo_Agrupacion, Nothing, 1)

        foco.Add(Tiempo_Bloqueo_Automatico, CapaUtil.zModTipos.TipoRes.HoraMin)
        ' The third value is the string "0000" rather than a number, so its four digits including
        ' leading zeros are kept as written.
        foco.Add(Password_Bloqueo, , "0000")

        foco.Add(Opcion_AnularApuntesCaja, , 1)

        foco.Add(Informes_Nombre_Empresa)
        foco.Add(Informes_Direccion)
        foco.Add(Informes_Poblacion)
        foco.Add(Informes_Nif)

        foco.Add(Tipo_Impresion_Informes, , 1)
        foco.Add(Hora_Informes)
        foco.Add(Informes_Codigo_Desc)
        foco.Add(Numeracion_Informes)

        ' The default salon and the five usable-salon selectors all pass 1 as their third value.
        foco.Add(Salon_Defecto, , 1)
        foco.Add(Trabajar_ConTodosLosSalones)
        foco.Add(Salon_Utilizable1, , 1)
        foco.Add(Salon_Utilizable2, , 1)
        foco.Add(Salon_Utilizable3, , 1)
        foco.Add(Salon_Utilizable4, , 1)
        foco.Add(Salon_Utilizable5, , 1)
        foco.Add(Perfil_ColoresTPV)

        foco.Add(Activar_Segunda_Pantalla)
        foco.Add(Codigo_Segunda_Pantalla)

        ' Reuses restriccionAlfa with Numerico9 and 0, matching the editors registered earlier.
        foco.Add(ImpAux_PresupuestosTpv, CapaUtil.zModTipos.TipoRes.Numerico9, 0, restriccionAlfa)

        foco.Add(BudgetTextEditor)

        foco.Add(ServidorSQLCAT)
        foco.Add(ServidorSQLTAC)

        ' Communication codes close the list as Numerico9 fields with no third value.
        foco.Add(Codigo_Comunicaciones, CapaUtil.zModTipos.TipoRes.Numerico9)
        foco.Add(Codigo_TerminalComunicaciones, CapaUtil.zModTipos.TipoRes.Numerico9)
    End Sub

End Class
