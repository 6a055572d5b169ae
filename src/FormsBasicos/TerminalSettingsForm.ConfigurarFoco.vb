' Registers every settings editor of the terminal form, plus the columns of ItemGrid, with the
' zClsFoco passed in, giving each a TipoRes input type, a third value and an optional
' zClsRestriccion. Two restrictions are built first: R1 is a lookup against the Turnos table for
' the grid's Turno column, and INu is a numeric restriction with MostrarMoneda off that several
' number editors share. Before the grid is registered, the method makes sure band 0 has a
' Descripcion column, because R1 writes its lookup result there. All other work is a flat sequence
' of Add and AddGridR calls with no branching.
Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil
Imports CDGestion
Imports CapaUtil.zModTipos
Imports AlvaLio

Partial Public Class TerminalSettingsForm
    Inherits zFormBase

    ''' <summary>
    ''' Foco is filled in place and nothing is returned. The restrictions created here are passed by
    ''' reference to Add and AddGridR, so later changes to R1 or INu reach every control that
    ''' received them.
    ''' </summary>
    Private Sub ConfigurarFoco(ByVal Foco As CapaUtil.zClsFoco)
        Dim R1 As zClsRestriccion
        ' R1 is created with TipoRes.Ninguna and then set up through properties, with a search
        ' button on its column. The SQL settings name the Turnos table and the Codigo and
        ' Descripcion columns.
        R1 = New zClsRestriccion(TipoRes.Ninguna)
        R1.ColumnaBotonBusqueda = True
        R1.SQL_Tabla = "Turnos"
        R1.SQL_Columnas = "Codigo,Descripcion"

        ' The GridInfo settings search Turnos by Codigo, show Descripcion, and name the grid
        ' column Descripcion as the destination. That destination is why Descripcion must exist in
        ' the band before the grid is registered.
        R1.GridInfo_Tabla = "Turnos"
        R1.GridInfo_Buscar = "Codigo"
        R1.GridInfo_Mostrar = "Descripcion"
        R1.GridInfo_ColumnaDestino = "Descripcion"


        Dim INu As zClsRestriccion
        ' A single INu instance goes to five editors: TicketsNumericEditor,
        ' TicketsNumericEditorSecondary, ReceiptsNumericEditor, OrdersNumericEditor and
        ' ImpAux_PresupuestosTpv. Changing INu changes all five, so an editor that needs different
        ' settings needs its own restriction.
        INu = New zClsRestriccion(TipoRes.Numerico9)
        INu.MostrarMoneda = False

        If Not ItemGrid.DisplayLayout.Bands(0).Columns.Exists("Descripcion") Then
            ItemGrid.DisplayLayout.Bands(0).Columns.Add("Descripcion")
        End If

        ' Tpv
        Foco.Add(Codigo, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Descripcion, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Terminal_Bloqueado, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Motivo_Bloqueo, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(TerminalMasterCaja, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Codigo_Local, TipoRes.Numerico9, Nothing, Nothing)
        Foco.Add(Almacen_Salida, TipoRes.Numerico9, Nothing, Nothing)
        Foco.Add(Almacen_Salida_Comandas_Externas, TipoRes.Numerico9, Nothing, Nothing)
        Foco.Add(Motivo_Regularizacion, TipoRes.Numerico9, Nothing, Nothing)
        Foco.Add(Tiempo_Bloqueo_Automatico, TipoRes.HoraMin, Nothing, Nothing)
        ' Password_Bloqueo is the only editor given a string as its third value; all others
        ' receive Nothing, 0 or 1.
        Foco.Add(Password_Bloqueo, TipoRes.Texto, "0000", Nothing)

        ' A Texto editor receives the Integer 1 as its third value, and several other Texto
        ' editors below receive 0 or 1 in the same way.
        Foco.Add(Opcion_AnularApuntesCaja, TipoRes.Texto, 1, Nothing)

        Foco.Add(Impresora_Cajon, TipoRes.Texto, 0, Nothing)
        Foco.Add(Impresora_Informes, TipoRes.Texto, 0, Nothing)
        Foco.Add(Impresora_Display, TipoRes.Texto, 0, Nothing)

        Foco.Add(ChannelNameEditor, TipoRes.Texto, Nothing, Nothing)
        ' Numerico9 editors that get both the value 0 and the shared INu restriction.
        Foco.Add(TicketsNumericEditor, TipoRes.Numerico9, 0, INu)
        Foco.Add(TicketsNumericEditorSecondary, TipoRes.Numerico9, 0, INu)
        Foco.Add(ReceiptsNumericEditor, TipoRes.Numerico9, 0, INu)

        Foco.Add(SeriesPrefixEditor, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(OrdersNumericEditor, TipoRes.Numerico9, 0, INu)
        Foco.Add(ImpAux_PresupuestosTpv, TipoRes.Numerico9, 0, INu)

        Foco.Add(ImpAuxTextEditor, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(OpcionParaCerrarAlCobrar, TipoRes.Texto, 0, Nothing)
        Foco.Add(AbrirCajonDespuesDeCerrar, TipoRes.Texto, Nothing, Nothing)

        ' The grid is registered as editable before its columns. Each AddGridR call then names
        ' ItemGrid and a column key, so these keys must match the band's columns.
        Foco.AddGrid(ItemGrid, TipoRes.GridEditable, Nothing)
        Foco.AddGridR(ItemGrid, "Codigo", TipoRes.Entero, Nothing, Nothing)
        Foco.AddGridR(ItemGrid, "Linea", TipoRes.Entero, Nothing, Nothing)
        ' Only the Turno column carries R1, so it is the only grid column tied to the Turnos
        ' lookup.
        Foco.AddGridR(ItemGrid, "Turno", TipoRes.Texto, Nothing, R1)
        ' Descripcion uses TipoRes.Ninguna, unlike the other grid columns. Its content is the
        ' lookup destination named in R1.GridInfo_ColumnaDestino.
        Foco.AddGridR(ItemGrid, "Descripcion", TipoRes.Ninguna, Nothing, Nothing)
        Foco.AddGridR(ItemGrid, "Tipo_Precio", TipoRes.Texto, 1, Nothing)


        Foco.Add(Enviar_Recaudacion_Cierre_Dia, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Enviar_Recaudacion_PorEmail_AlCierre, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Codigo_Config_Email, TipoRes.Numerico9, 0, Nothing)

        Foco.Add(Exportar_Datos_Cierre_Dia, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Codigo_Plantilla_Export_Datos, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Actualizar_Almacen_En_Cierre, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Enviar_Datos_Por_Red_AlCierre, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Enviar_Datos_Red_Cierre_Turno, TipoRes.Texto, Nothing, Nothing)

        Foco.Add(Enviar_Datos_Comunicaciones_Cierre, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Enviar_Datos_Comunicaciones_Cierre_Turno, TipoRes.Texto, Nothing, Nothing)

        Foco.Add(Codigo_Plantilla_Com, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Aparca_Tic_Empleado, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Coment_Tic_Aparcados, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Imprimir_Comprobante_Aparcar, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Impresora_Comprobante_Tic_Aparc, TipoRes.Numerico9, Nothing, Nothing)
        Foco.Add(Referencia_TicAparcado, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Comentario_Repeticiones_TicFac, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Numero_Max_Repeticiones_TicFac, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Numero_Max_Repeticiones_Justificantes, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Texto_Emision_Comprobante, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Tipo_Agrupacion, TipoRes.Texto, 1, Nothing)
        Foco.Add(DevoluIVA, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Esperar_Avisos_Jalsavelnda, TipoRes.Texto, Nothing, Nothing)
        ' Forma_Pago1 through Forma_Pago10 are registered identically with 0.
        ' FormaPago_ParaErrores below differs only by receiving 1.
        Foco.Add(Forma_Pago1, TipoRes.Texto, 0, Nothing)
        Foco.Add(Forma_Pago2, TipoRes.Texto, 0, Nothing)
        Foco.Add(Forma_Pago3, TipoRes.Texto, 0, Nothing)
        Foco.Add(Forma_Pago4, TipoRes.Texto, 0, Nothing)
        Foco.Add(Forma_Pago5, TipoRes.Texto, 0, Nothing)
        Foco.Add(Forma_Pago6, TipoRes.Texto, 0, Nothing)
        Foco.Add(Forma_Pago7, TipoRes.Texto, 0, Nothing)
        Foco.Add(Forma_Pago8, TipoRes.Texto, 0, Nothing)
        Foco.Add(Forma_Pago9, TipoRes.Texto, 0, Nothing)
        Foco.Add(Forma_Pago10, TipoRes.Texto, 0, Nothing)
        Foco.Add(FormaPago_ParaErrores, TipoRes.Texto, 1, Nothing)


        Foco.Add(Informes_Nombre_Empresa, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Informes_Direccion, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Informes_Poblacion, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Informes_Nif, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Tipo_Impresion_Informes, TipoRes.Texto, 1, Nothing)
        Foco.Add(Hora_Informes, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Informes_Codigo_Desc, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Numeracion_Informes, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Perfil_Plus, TipoRes.Texto, 0, Nothing)
        ' Descuento is the only editor registered with TipoRes.Unidades.
        Foco.Add(Descuento, TipoRes.Unidades, Nothing, Nothing)
        Foco.Add(Camarero_Defecto, TipoRes.Texto, Nothing, Nothing)

        Foco.Add(MaxiPantalla_Defecto, TipoRes.Texto, 0, Nothing)
        Foco.Add(Tipo_Precio_Regalo, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Perfil_SuTurno, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Impresora_Pedidos_Almacen, TipoRes.Texto, 0, Nothing)
        Foco.Add(Numeracion_Vales, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Ticket_Regalo_Tda, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Nombre_Precio1, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Nombre_Precio2, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Nombre_Precio3, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Nombre_Precio4, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Nombre_Precio5, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Activar_Segunda_Pantalla, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Codigo_Segunda_Pantalla, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Imprimir_Ticket, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Entrada_Deposito, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(No_Cerrar_Turno_Si_Tickets_Aparcados, TipoRes.Texto, Nothing, Nothing)

        Foco.Add(No_Cerrar_Dias_Si_Tickets_Aparcados, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Cerrar_Sin_Imprimir, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(VisualizarOpcion_EnviosEmail, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Multiseleccion_Lineas, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Con_Dto_Linea, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(AvisarSiClienteConTicketsPendientes, TipoRes.Texto, Nothing, Nothing)

        Foco.Add(Visualizar_Camarero_Comanda, TipoRes.Texto, Nothing, Nothing)

        Foco.Add(Mantener_PrecioManual_Barra, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Pedir_Motivo_Abonos, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Pedir_Motivo_Anulaciones, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Pedir_Motivo_AnulacionesComprobante, TipoRes.Texto, Nothing, Nothing)

        Foco.Add(AutoPrintCheck, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(AutoNumberCheck, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Peticion_Cambio, TipoRes.Texto, 0, Nothing)
        Foco.Add(Cantidad_Sola, TipoRes.Texto, 1, Nothing)


        ' The three Imp_Aviso_Caja editors use TipoRes.Ninguna, whereas the other Impresora
        ' editors are registered as Texto or Numerico9.
        Foco.Add(Imp_Aviso_Caja1, TipoRes.Ninguna, Nothing, Nothing)
        Foco.Add(Imp_Aviso_Caja2, TipoRes.Ninguna, Nothing, Nothing)
        Foco.Add(Imp_Aviso_Caja3, TipoRes.Ninguna, Nothing, Nothing)
        Foco.Add(Texto_Display_Linea_Inicial1, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Texto_Display_Linea_Inicial2, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Texto_Display_Cortesia_Linea1, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Texto_Display_Cortesia_Linea2, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Texto_Display_Linea_Final1, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Texto_Display_Linea_Final2, TipoRes.Texto, Nothing, Nothing)
        ' Tiempo_Display_Mensaje_Cortesia and Tiempo_Bloqueo_Automatico are the two editors of
        ' type TipoRes.HoraMin.
        Foco.Add(Tiempo_Display_Mensaje_Cortesia, TipoRes.HoraMin, Nothing, Nothing)

        Foco.Add(VisualizacionDisplayPeso, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(BorrarDisplayDespuesDeTicket, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Control_Empleados, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Empleado_Grafico, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Recuperar_Empleado_Ultima_Linea, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(No_Permitir_Cambio_Empleado_Por_Operacion, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Empleados_Solo_Con_Dispositivo, TipoRes.Texto, Nothing, Nothing)
        ' Modo_Balanza receives 0, while the employee options registered just above it receive
        ' Nothing.
        Foco.Add(Modo_Balanza, TipoRes.Texto, 0, Nothing)

        Foco.Add(Apagar_Ordenador, TipoRes.Texto, 1, Nothing)
        Foco.Add(Pago_Directo, TipoRes.Texto, 1, Nothing)
        Foco.Add(Forma_Pago_Directo_Tarjeta, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Serie_Albaranes, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(Impresora_DocumentosGestion, TipoRes.Numerico9, 0, Nothing)
        Foco.Add(Perfil_ColoresTPV, TipoRes.Texto, Nothing, Nothing)

        ' The two server name editors are plain text with no restriction.
        Foco.Add(ServidorSQLCAT, TipoRes.Texto, Nothing, Nothing)
        Foco.Add(ServidorSQLTAC, TipoRes.Texto, Nothing, Nothing)

        ' The last registrations are two Numerico9 editors with Nothing and no restriction, unlike
        ' the INu editors, which get 0.
        Foco.Add(Codigo_Comunicaciones, TipoRes.Numerico9, Nothing, Nothing)
        Foco.Add(Codigo_TerminalComunicaciones, TipoRes.Numerico9, Nothing, Nothing)


    End Sub

End Class
