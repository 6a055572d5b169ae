Partial Class TerminalSettingsForm2
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Bands(0) is read without a check, so band 0 must exist when this runs, and a Nothing
    ''' as_FocoService fails at the first Add call.
    ''' </summary>
    Private Sub RegisterControlRules(as_FocoService As CapaUtil.zClsFoco)

        ' The Exists check keeps the column from being added twice when the layout already has it
        ' or this method runs again. The column must exist because do_Restri_Turno names it as its
        ' destination column and AddGridR registers rules for it further down.
        If PriceTypeGrid.DisplayLayout.Bands(0).Columns.Exists("Descripcion") = False Then
            PriceTypeGrid.DisplayLayout.Bands(0).Columns.Add("Descripcion")
        End If

        ' All properties are set here before the object reaches AddGridR. The column search button
        ' is enabled both through the constructor type and the ColumnaBotonBusqueda flag. It
        ' queries Codigo and Descripcion from Turnos, searches on Codigo and targets the grid's
        ' Descripcion column.
        Dim do_Restri_Turno As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        do_Restri_Turno.ColumnaBotonBusqueda = True
        do_Restri_Turno.SQL_Tabla = "Turnos"
        do_Restri_Turno.SQL_Columnas = "Codigo,Descripcion"
        do_Restri_Turno.GridInfo_Tabla = "Turnos"
        do_Restri_Turno.GridInfo_Buscar = "Codigo"
        do_Restri_Turno.GridInfo_Mostrar = "Descripcion"
        do_Restri_Turno.GridInfo_ColumnaDestino = "Descripcion"

        ' Built with Numerico9 and MostrarMoneda turned off, this one instance is passed as the
        ' fourth argument to eleven editors below, so its settings apply to all of them.
        Dim do_BuscarDepartamentos = New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Numerico9)
        do_BuscarDepartamentos.MostrarMoneda = False

        ' Controls passed with no second argument take Add's default restriction type; an explicit
        ' type applies to that control only.
        as_FocoService.Add(Codigo)
        as_FocoService.Add(Descripcion)

        as_FocoService.Add(Terminal_Bloqueado)
        as_FocoService.Add(Motivo_Bloqueo)
        as_FocoService.Add(TerminalMasterCaja)

        ' These four are given TipoRes.Ninguna explicitly instead of the default type.
        as_FocoService.Add(Codigo_Local, CapaUtil.zModTipos.TipoRes.Ninguna)
        as_FocoService.Add(Almacen_Salida, CapaUtil.zModTipos.TipoRes.Ninguna)
        as_FocoService.Add(Almacen_Salida_Comandas_Externas, CapaUtil.zModTipos.TipoRes.Ninguna)
        as_FocoService.Add(Motivo_Regularizacion, CapaUtil.zModTipos.TipoRes.Ninguna)

        ' The second argument is skipped, so these keep the default type while passing 0 as the
        ' third value; other groups below pass 1, and the meaning of that value is defined inside
        ' zClsFoco.
        as_FocoService.Add(Impresora_Cajon, , 0)
        as_FocoService.Add(Impresora_Informes, , 0)
        as_FocoService.Add(Impresora_Display, , 0)
        as_FocoService.Add(Impresora_Pedidos_Almacen, , 0)

        as_FocoService.Add(MonitorDeEntrega_Activo)
        as_FocoService.Add(Direccion_MonitorDeEntrega)

        as_FocoService.Add(AvisoBarra_MonitorDeEntrega, , 1)
        as_FocoService.Add(AvisoMesas_MonitorDeEntrega, , 1)


        ' Text editors are interleaved with the numeric ones in this block and get no restriction
        ' object; only the numeric entries receive do_BuscarDepartamentos along with Ninguna and
        ' 0.
        as_FocoService.Add(TextEditor1)
        as_FocoService.Add(ImpresoraTicketsEditor, CapaUtil.zModTipos.TipoRes.Ninguna, 0, do_BuscarDepartamentos)
        as_FocoService.Add(VendingSecondNumericEditor, CapaUtil.zModTipos.TipoRes.Ninguna, 0, do_BuscarDepartamentos)
        as_FocoService.Add(ImpresoraComprobanteTicEditor, CapaUtil.zModTipos.TipoRes.Ninguna, 0, do_BuscarDepartamentos)
        as_FocoService.Add(TextEditor2)
        as_FocoService.Add(BarDesignSecondNumeric, CapaUtil.zModTipos.TipoRes.Ninguna, 0, do_BuscarDepartamentos)
        as_FocoService.Add(VendingCierreNumericEditor, CapaUtil.zModTipos.TipoRes.Ninguna, 0, do_BuscarDepartamentos)
        as_FocoService.Add(BarDesignNumericEditor, CapaUtil.zModTipos.TipoRes.Ninguna, 0, do_BuscarDepartamentos)
        as_FocoService.Add(TextEditor3)
        as_FocoService.Add(ConsumicionNumeric, CapaUtil.zModTipos.TipoRes.Ninguna, 0, do_BuscarDepartamentos)
        as_FocoService.Add(ImpAux_PresupuestosTpv, CapaUtil.zModTipos.TipoRes.Ninguna, 0, do_BuscarDepartamentos)

        as_FocoService.Add(SerieFraCliente)
        as_FocoService.Add(DeliveryNoteNumericEditor, CapaUtil.zModTipos.TipoRes.Ninguna, 0, do_BuscarDepartamentos)
        as_FocoService.Add(FirstNumericEditor, CapaUtil.zModTipos.TipoRes.Ninguna, 0, do_BuscarDepartamentos)
        as_FocoService.Add(NinthTextEditor)
        as_FocoService.Add(CustomerNumericEditor, CapaUtil.zModTipos.TipoRes.Ninguna, 0, do_BuscarDepartamentos)

        as_FocoService.Add(ConCliente_PermitirFacSim)
        as_FocoService.Add(ConCliente_PermitirAlbaran)
        as_FocoService.Add(ConCliente_PermitirFacAlbaran)

        as_FocoService.Add(OpcionParaCerrarAlCobrar, , 0)

        as_FocoService.Add(AbrirCajonDespuesDeCerrar)

        ' The grid is registered as editable before any column rule; the AddGridR calls then
        ' address columns by key, and Codigo and Linea are locked against editing.
        as_FocoService.AddGrid(PriceTypeGrid, CapaUtil.zModTipos.TipoRes.GridEditable)
        as_FocoService.AddGridR(PriceTypeGrid, "Codigo", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        as_FocoService.AddGridR(PriceTypeGrid, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)

        ' Turno is the only column given a restriction object, passed in the fifth position with
        ' the type and third value left at their defaults.
        as_FocoService.AddGridR(PriceTypeGrid, "Turno", , , do_Restri_Turno)
        ' Descripcion is the column ensured at the top of the method and the destination of the
        ' Turno lookup; here it only gets Ninguna.
        as_FocoService.AddGridR(PriceTypeGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.Ninguna)
        as_FocoService.AddGridR(PriceTypeGrid, "Tipo_Precio", , 1)
        as_FocoService.Add(Enviar_Recaudacion_Cierre_Dia)
        as_FocoService.Add(Enviar_Recaudacion_PorEmail_AlCierre)
        ' Ninguna and 0 are passed here without a restriction object, unlike the numeric editors
        ' above that use the same pair.
        as_FocoService.Add(Codigo_Config_Email, CapaUtil.zModTipos.TipoRes.Ninguna, 0)
        as_FocoService.Add(Exportar_Datos_Cierre_Dia)
        as_FocoService.Add(Codigo_Plantilla_Export_Datos)
        as_FocoService.Add(Actualizar_Almacen_En_Cierre)

        as_FocoService.Add(Enviar_Datos_Por_Red_AlCierre)
        as_FocoService.Add(Enviar_Datos_Red_Cierre_Turno)

        as_FocoService.Add(Enviar_Datos_Comunicaciones_Cierre)
        as_FocoService.Add(Enviar_Datos_Comunicaciones_Cierre_Turno)
        as_FocoService.Add(Codigo_Plantilla_Com)
        as_FocoService.Add(Aparca_Tic_Empleado)
        as_FocoService.Add(Coment_Tic_Aparcados)
        as_FocoService.Add(Imprimir_Comprobante_Aparcar)
        as_FocoService.Add(Impresora_Comprobante_Tic_Aparc, CapaUtil.zModTipos.TipoRes.Ninguna)
        as_FocoService.Add(Activar_Diseno_Barra)
        as_FocoService.Add(Referencia_TicAparcado)
        as_FocoService.Add(AlRecuperar_TicAparcado, , 1)
        as_FocoService.Add(Activar_Menus_Auto)
        as_FocoService.Add(Activar_FastFood_Auto)

        as_FocoService.Add(DevoluIVA)

        as_FocoService.Add(Esperar_Avisos_Jalsavelnda)

        ' Forma_Pago1 to Forma_Pago10 all pass 0 as third value, as does
        ' Forma_Pago_Directo_Tarjeta further down, while FormaPago_ParaErrores passes 1.
        as_FocoService.Add(Forma_Pago1, , 0)
        as_FocoService.Add(Forma_Pago2, , 0)
        as_FocoService.Add(Forma_Pago3, , 0)
        as_FocoService.Add(Forma_Pago4, , 0)
        as_FocoService.Add(Forma_Pago5, , 0)
        as_FocoService.Add(Forma_Pago6, , 0)
        as_FocoService.Add(Forma_Pago7, , 0)
        as_FocoService.Add(Forma_Pago8, , 0)
        as_FocoService.Add(Forma_Pago9, , 0)
        as_FocoService.Add(Forma_Pago10, , 0)

        as_FocoService.Add(FormaPago_ParaErrores, , 1)

        as_FocoService.Add(Nombre_Precio1)
        as_FocoService.Add(Nombre_Precio2)
        as_FocoService.Add(Nombre_Precio3)
        as_FocoService.Add(Nombre_Precio4)
        as_FocoService.Add(Nombre_Precio5)

        as_FocoService.Add(Desactivar_Combinado_Auto)
        as_FocoService.Add(NoDesactivar_Combinado_AL_Cerrar_Ticket)
        as_FocoService.Add(Visualizar_Camarero_Comanda)
        as_FocoService.Add(Visualizar_Nivel_Comandas)
        as_FocoService.Add(VisualizarEtiquetaComprobanteEnTpv)

        as_FocoService.Add(Perfil_Plus, , 0)
        ' Descuento is the only single control given Numerico9 directly, the same type
        ' do_BuscarDepartamentos was built with.
        as_FocoService.Add(Descuento, CapaUtil.zModTipos.TipoRes.Numerico9)
        as_FocoService.Add(Camarero_Defecto)
        as_FocoService.Add(MaxiPantalla_Defecto, , 0)
        as_FocoService.Add(Tipo_Precio_SDO, , 1)

        as_FocoService.Add(Tipo_Precio_Personal)
        as_FocoService.Add(DesactivarPagoDirectoConsumoPersonal)
        as_FocoService.Add(Tipo_Precio_Regalo)
        as_FocoService.Add(Depar_Defecto_Suplementos)

        as_FocoService.Add(Pago_Directo, , 1)
        as_FocoService.Add(Forma_Pago_Directo_Tarjeta, , 0)

        as_FocoService.Add(Sistema_Acsesos, , 1)
        as_FocoService.Add(Pedir_Comensales)
        as_FocoService.Add(Obligatorio_EntrarComensales)

        as_FocoService.Add(Imprimir_Ticket)
        as_FocoService.Add(Entrada_Deposito)

        as_FocoService.Add(No_Cerrar_Turno_Si_Tickets_Aparcados)
        as_FocoService.Add(No_Cerrar_Turno_Si_Mesa_Con_Saldo)
        as_FocoService.Add(No_Cerrar_Dias_Si_Tickets_Aparcados)
        as_FocoService.Add(No_Cerrar_Dia_Si_Mesa_Con_Saldo)

        as_FocoService.Add(Mejor_Precio_Cliente)
        as_FocoService.Add(Multiseleccion_Lineas)
        as_FocoService.Add(Con_Suplementos)
        as_FocoService.Add(Con_Dto_Linea)
        as_FocoService.Add(AvisarSiClienteConTicketsPendientes)

        as_FocoService.Add(Mantener_PrecioManual_Barra)
        as_FocoService.Add(Mantener_PrecioManual_Salon)

        as_FocoService.Add(Pedir_Motivo_Abonos)
        as_FocoService.Add(Pedir_Motivo_Invitaciones)
        as_FocoService.Add(Pedir_Motivo_Anulaciones)

        as_FocoService.Add(Pedir_Motivo_AnulacionesComprobante)
        as_FocoService.Add(Pedir_Motivo_AnulacionesCocina)

        as_FocoService.Add(Cantidad_Sola, , 1)
        as_FocoService.Add(Peticion_Cambio, , 0)
        as_FocoService.Add(Peticion_Cambio_Mesas, , 0)

        as_FocoService.Add(Texto_Display_Linea_Inicial1)
        as_FocoService.Add(Texto_Display_Linea_Inicial2)
        as_FocoService.Add(Texto_Display_Cortesia_Linea1)
        as_FocoService.Add(Texto_Display_Cortesia_Linea2)
        as_FocoService.Add(Texto_Display_Linea_Final1)
        as_FocoService.Add(Texto_Display_Linea_Final2)
        ' HoraMin is also used for Fondo_Espera_Tiempo_Activacion, Tiempo_Bloqueo_Automatico, the
        ' weekday schedule and VendingCierreDateEditor.
        as_FocoService.Add(Tiempo_Display_Mensaje_Cortesia, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(VisualizacionDisplayPeso)
        as_FocoService.Add(BorrarDisplayDespuesDeTicket)
        as_FocoService.Add(Cerrar_Sin_Imprimir)
        as_FocoService.Add(VisualizarOpcion_EnviosEmail)

        as_FocoService.Add(Imp_Aviso_Caja1, CapaUtil.zModTipos.TipoRes.Ninguna)
        as_FocoService.Add(Imp_Aviso_Caja2, CapaUtil.zModTipos.TipoRes.Ninguna)
        as_FocoService.Add(Imp_Aviso_Caja3, CapaUtil.zModTipos.TipoRes.Ninguna)
        as_FocoService.Add(Apagar_Ordenador, , 1)

        as_FocoService.Add(CheckEditor2)
        as_FocoService.Add(CheckEditor1)

        as_FocoService.Add(Activar_Fondo_Espera)
        as_FocoService.Add(Fondo_Espera_Salon_Imagen)
        as_FocoService.Add(Fondo_Espera_Tiempo_Activacion, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Fondo_Espera_Ruta_Imagen)

        as_FocoService.Add(Control_Empleados)
        as_FocoService.Add(Empleado_Grafico)
        as_FocoService.Add(Recuperar_Empleado_Ultima_Linea)
        as_FocoService.Add(No_Permitir_Cambio_Empleado_Por_Operacion)
        as_FocoService.Add(Empleados_Solo_Con_Dispositivo)

        as_FocoService.Add(Comentario_Repeticiones_TicFac)
        as_FocoService.Add(Numero_Max_Repeticiones_TicFac)
        as_FocoService.Add(Numero_Max_Repeticiones_Justificantes)

        as_FocoService.Add(Texto_Emision_Comprobante)
        as_FocoService.Add(Tipo_Agrupacion, , 1)
        as_FocoService.Add(Tiempo_Bloqueo_Automatico, CapaUtil.zModTipos.TipoRes.HoraMin)
        ' The third value here is the string "0000" rather than a number, so that parameter
        ' accepts text as well.
        as_FocoService.Add(Password_Bloqueo, , "0000")
        as_FocoService.Add(Opcion_AnularApuntesCaja, , 1)

        as_FocoService.Add(Informes_Nombre_Empresa)
        as_FocoService.Add(Informes_Direccion)
        as_FocoService.Add(Informes_Poblacion)
        as_FocoService.Add(Informes_Nif)
        as_FocoService.Add(Tipo_Impresion_Informes, , 1)
        as_FocoService.Add(Hora_Informes)
        as_FocoService.Add(Informes_Codigo_Desc)
        as_FocoService.Add(Numeracion_Informes)

        as_FocoService.Add(Tipo_Precio_Entradas)
        as_FocoService.Add(Entradas_Para_Todos_Terminales)

        as_FocoService.Add(Texto_Consumicion)
        as_FocoService.Add(Opcion_PuestaACero_Consumiciones, , 1)
        as_FocoService.Add(Opcion_PuestaACero_Perchas, , 1)
        ' Each weekday gets a start and an end editor, both HoraMin; this method sets no rule
        ' relating the two values of a day.
        as_FocoService.Add(Lunes_HoraInicial, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Lunes_horaFinal, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Martes_HoraInicial, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Martes_HoraFinal, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Miercoles_HoraInicial, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Miercoles_HoraFinal, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Jueves_HoraInicial, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Jueves_HoraFinal, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Viernes_HoraInicial, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Viernes_HoraFinal, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Sabado_HoraInicial, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Sabado_HoraFinal, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Domingo_HoraInicial, CapaUtil.zModTipos.TipoRes.HoraMin)
        as_FocoService.Add(Domingo_HoraFinal, CapaUtil.zModTipos.TipoRes.HoraMin)


        ' Salon_Defecto and the five Salon_Utilizable slots pass 1 as third value, while
        ' Trabajar_ConTodosLosSalones between them uses the defaults.
        as_FocoService.Add(Salon_Defecto, , 1)
        as_FocoService.Add(Trabajar_ConTodosLosSalones)
        as_FocoService.Add(Salon_Utilizable1, , 1)
        as_FocoService.Add(Salon_Utilizable2, , 1)
        as_FocoService.Add(Salon_Utilizable3, , 1)
        as_FocoService.Add(Salon_Utilizable4, , 1)
        as_FocoService.Add(Salon_Utilizable5, , 1)

        as_FocoService.Add(Perfil_ColoresTPV)
        as_FocoService.Add(Perfil_SuTurno)

        as_FocoService.Add(Activar_Segunda_Pantalla)
        as_FocoService.Add(Codigo_Segunda_Pantalla)

        ' The two server fields keep the default type, while the two communications codes are
        ' given Ninguna explicitly.
        as_FocoService.Add(ServidorSQLCAT)
        as_FocoService.Add(ServidorSQLTAC)
        as_FocoService.Add(Codigo_Comunicaciones, CapaUtil.zModTipos.TipoRes.Ninguna)
        as_FocoService.Add(Codigo_TerminalComunicaciones, CapaUtil.zModTipos.TipoRes.Ninguna)

        ' The last two registrations pair an option editor passing 0 with a date editor typed
        ' HoraMin.
        as_FocoService.Add(VendingCierreOptionEditor, , 0)
        as_FocoService.Add(VendingCierreDateEditor, CapaUtil.zModTipos.TipoRes.HoraMin)


    End Sub

End Class
