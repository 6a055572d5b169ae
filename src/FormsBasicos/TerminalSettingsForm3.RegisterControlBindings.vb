' Registers the form's editors and its product grid with a zClsFoco instance. Each control gets a
' TipoRes kind, a third argument that is Nothing, 0, 1 or "0000", and in a few cases a
' zClsRestriccion. RegisterControlBindings first makes sure the grid's first band has a
' Descripcion column. It then builds two restriction objects: one numeric restriction handed to
' several numeric editors, and one search-button restriction over the Turnos table for the grid's
' Turno column. The grid is added with AddGrid before its columns are described with AddGridR, and
' a read-only grouping flag fixed at False means the warehouse order printer is always registered.
Imports CapaUtil
Imports CapaUtil.zModTipos

Partial Public Class TerminalSettingsForm3
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' The workstation's grouping switch: installation data that no file of this program holds, so
    ''' it stays off.
    ''' </summary>
    Private ReadOnly DatosPuestoTrabajoAgrupacionActivada As Boolean = False

    ''' <summary>
    ''' Callers pass a live zClsFoco, and the method only calls Add, AddGrid and AddGridR on it.
    ''' ProductGrid must already have a band at index 0, because the column check reads Bands(0)
    ''' without testing the band count.
    ''' </summary>
    Private Sub RegisterControlBindings(foco As zClsFoco)
        ' The Exists test keeps a repeated run from adding a duplicate Descripcion column. The
        ' column has to be present because the Turno restriction names it as its destination and
        ' it is registered as a blocked grid column further down.
        If Not ProductGrid.DisplayLayout.Bands(0).Columns.Exists("Descripcion") Then
            ProductGrid.DisplayLayout.Bands(0).Columns.Add("Descripcion")
        End If

        ' The Turno column gets a search-button restriction, set both through the constructor kind
        ' and the ColumnaBotonBusqueda flag. It reads Codigo and Descripcion from Turnos, searches
        ' by Codigo, and names Descripcion as both the value to show and the destination column in
        ' the grid.
        Dim restriccionTurno As New zClsRestriccion(TipoRes.ColumnaBotonBusqueda)
        restriccionTurno.ColumnaBotonBusqueda = True
        restriccionTurno.SQL_Tabla = "Turnos"
        restriccionTurno.SQL_Columnas = "Codigo,Descripcion"
        restriccionTurno.GridInfo_Tabla = "Turnos"
        restriccionTurno.GridInfo_Buscar = "Codigo"
        restriccionTurno.GridInfo_Mostrar = "Descripcion"
        restriccionTurno.GridInfo_ColumnaDestino = "Descripcion"

        ' The same restriccionNumerica variable is passed to all five numeric editors registered
        ' below, each of them also with SiempreValidar and 0.
        Dim restriccionNumerica As New zClsRestriccion(TipoRes.Numerico)
        restriccionNumerica.MostrarMoneda = False

        ' Identity and blocking fields are registered with Ninguna, while the local code and the
        ' three lookups that follow use SiempreValidar.
        foco.Add(Codigo, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Descripcion, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Terminal_Bloqueado, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Motivo_Bloqueo, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(TerminalMasterCaja, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Codigo_Local, TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(Almacen_Salida, TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(Almacen_Salida_Comandas_Externas, TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(Motivo_Regularizacion, TipoRes.SiempreValidar, Nothing, Nothing)

        ' The three printer selectors pass 0 as the third argument instead of Nothing.
        foco.Add(Impresora_Cajon, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Impresora_Informes, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Impresora_Display, TipoRes.Ninguna, 0, Nothing)

        '01
        foco.Add(Tiempo_Bloqueo_Automatico, TipoRes.HoraMin, Nothing, Nothing)
        ' Password_Bloqueo is the only control given a string, "0000", as its third argument;
        ' every other call passes Nothing, 0 or 1.
        foco.Add(Password_Bloqueo, TipoRes.Ninguna, "0000", Nothing)
        foco.Add(Opcion_AnularApuntesCaja, TipoRes.Ninguna, 1, Nothing)
        ' 2 COLUMNAS
        foco.Add(TextEditor1, TipoRes.Ninguna, Nothing, Nothing)
        ' Every numeric editor in this group pairs SiempreValidar with 0 and the shared numeric
        ' restriction, while the two TextEditor controls between them are plain Ninguna
        ' registrations.
        foco.Add(TicketsNumeric, TipoRes.SiempreValidar, 0, restriccionNumerica)
        foco.Add(TicketsPrinterNumeric, TipoRes.SiempreValidar, 0, restriccionNumerica)
        foco.Add(ReceiptNumeric, TipoRes.SiempreValidar, 0, restriccionNumerica)
        foco.Add(TextEditor2, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(PrintersTabNumeric, TipoRes.SiempreValidar, 0, restriccionNumerica)
        foco.Add(ImpAux_PresupuestosTpv, TipoRes.SiempreValidar, 0, restriccionNumerica)
        foco.Add(OpcionParaCerrarAlCobrar, TipoRes.Ninguna, 0, Nothing)
        foco.Add(AbrirCajonDespuesDeCerrar, TipoRes.Ninguna, Nothing, Nothing)

        ' rellenamos grid
        foco.AddGrid(ProductGrid, TipoRes.Grid, Nothing)

        ' columnas Grid
        foco.AddGridR(ProductGrid, "Codigo", TipoRes.ColumnaNoEditable, Nothing, Nothing)
        ' Codigo and Linea are ColumnaNoEditable, Descripcion is Bloqueado and receives the Turno
        ' restriction's destination value, and Tipo_Precio passes 1 as its third argument.
        foco.AddGridR(ProductGrid, "Linea", TipoRes.ColumnaNoEditable, Nothing, Nothing)
        ' Turno is the only grid column registered with a restriction object.
        foco.AddGridR(ProductGrid, "Turno", TipoRes.Ninguna, Nothing, restriccionTurno)
        foco.AddGridR(ProductGrid, "Descripcion", TipoRes.Bloqueado, Nothing, Nothing)
        foco.AddGridR(ProductGrid, "Tipo_Precio", TipoRes.Ninguna, 1, Nothing)

        ' 02 OTRAS COLUMNAS
        foco.Add(Enviar_Recaudacion_Cierre_Dia, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Enviar_Recaudacion_PorEmail_AlCierre, TipoRes.Ninguna, Nothing, Nothing)
        ' Codigo_Config_Email is the one control in this group registered with SiempreValidar, and
        ' it passes 0.
        foco.Add(Codigo_Config_Email, TipoRes.SiempreValidar, 0, Nothing)
        foco.Add(Exportar_Datos_Cierre_Dia, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Codigo_Plantilla_Export_Datos, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Actualizar_Almacen_En_Cierre, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Enviar_Datos_Por_Red_AlCierre, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Enviar_Datos_Red_Cierre_Turno, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Enviar_Datos_Comunicaciones_Cierre_Turno, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Enviar_Datos_Comunicaciones_Cierre, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Codigo_Plantilla_Com, TipoRes.Ninguna, Nothing, Nothing)

        ' 3 COLUMNAS
        foco.Add(Aparca_Tic_Empleado, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Coment_Tic_Aparcados, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Imprimir_Comprobante_Aparcar, TipoRes.Ninguna, Nothing, Nothing)
        ' Impresora_Comprobante_Tic_Aparc is the only SiempreValidar entry in this group.
        foco.Add(Impresora_Comprobante_Tic_Aparc, TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(Referencia_TicAparcado, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Comentario_Repeticiones_TicFac, TipoRes.Ninguna, Nothing, Nothing)

        foco.Add(Numero_Max_Repeticiones_TicFac, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(BonosValorEditor, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Texto_Emision_Comprobante, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Perfil_SuTurno, TipoRes.Ninguna, Nothing, Nothing)

        foco.Add(DevoluIVA, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Esperar_Avisos_Jalsavelnda, TipoRes.Ninguna, Nothing, Nothing)
        ' 04
        foco.Add(Forma_Pago1, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Forma_Pago2, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Forma_Pago3, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Forma_Pago4, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Forma_Pago5, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Forma_Pago6, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Forma_Pago7, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Forma_Pago8, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Forma_Pago9, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Forma_Pago10, TipoRes.Ninguna, 0, Nothing)
        ' FormaPago_ParaErrores passes 1, unlike the ten Forma_Pago selectors above, which all
        ' pass 0.
        foco.Add(FormaPago_ParaErrores, TipoRes.Ninguna, 1, Nothing)

        ' 05-1
        foco.Add(Informes_Nombre_Empresa, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Informes_Direccion, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Informes_Poblacion, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Informes_Nif, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Tipo_Impresion_Informes, TipoRes.Ninguna, 1, Nothing)
        foco.Add(Hora_Informes, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Informes_Codigo_Desc, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Numeracion_Informes, TipoRes.Ninguna, Nothing, Nothing)


        foco.Add(Perfil_Plus, TipoRes.Ninguna, 0, Nothing)
        ' Descuento is the only control registered with the Porcentaje kind.
        foco.Add(Descuento, TipoRes.Porcentaje, Nothing, Nothing)
        foco.Add(Camarero_Defecto, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(MaxiPantalla_Defecto, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Tipo_Precio_Regalo, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Numeracion_Vales, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Ticket_Regalo_Tda, TipoRes.Ninguna, Nothing, Nothing)

        ' 07 PRECIOS
        foco.Add(Nombre_Precio1, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Nombre_Precio2, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Nombre_Precio3, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Nombre_Precio4, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Nombre_Precio5, TipoRes.Ninguna, Nothing, Nothing)

        ' 08
        foco.Add(Serie_Albaranes, TipoRes.Ninguna, Nothing, Nothing)

        ' 9-01
        foco.Add(Impresora_DocumentosGestion, TipoRes.SiempreValidar, 0, Nothing)
        foco.Add(Imprimir_Ticket, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Entrada_Deposito, TipoRes.Ninguna, Nothing, Nothing)

        ' 10-01
        foco.Add(No_Cerrar_Turno_Si_Tickets_Aparcados, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(No_Cerrar_Dias_Si_Tickets_Aparcados, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Cerrar_Sin_Imprimir, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(VisualizarOpcion_EnviosEmail, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Multiseleccion_Lineas, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Con_Dto_Linea, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(AvisarSiClienteConTicketsPendientes, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Visualizar_Camarero_Comanda, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Mantener_PrecioManual_Barra, TipoRes.Ninguna, Nothing, Nothing)

        foco.Add(Pedir_Motivo_Abonos, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Pedir_Motivo_Anulaciones, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Pedir_Motivo_AnulacionesComprobante, TipoRes.Ninguna, Nothing, Nothing)
        ' 5 COLUMNAS

        foco.Add(CheckEditor2, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(CheckEditor1, TipoRes.Ninguna, Nothing, Nothing)

        foco.Add(Peticion_Cambio, TipoRes.Ninguna, 0, Nothing)
        foco.Add(Cantidad_Sola, TipoRes.Ninguna, 1, Nothing)

        foco.Add(Imp_Aviso_Caja1, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Imp_Aviso_Caja2, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Imp_Aviso_Caja3, TipoRes.Ninguna, Nothing, Nothing)

        foco.Add(Texto_Display_Linea_Inicial1, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Texto_Display_Linea_Inicial2, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Texto_Display_Cortesia_Linea1, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Texto_Display_Cortesia_Linea2, TipoRes.Ninguna, Nothing, Nothing)

        foco.Add(Texto_Display_Linea_Final1, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Texto_Display_Linea_Final2, TipoRes.Ninguna, Nothing, Nothing)

        ' This and Tiempo_Bloqueo_Automatico are the only two registrations that use HoraMin.
        foco.Add(Tiempo_Display_Mensaje_Cortesia, TipoRes.HoraMin, Nothing, Nothing)
        foco.Add(VisualizacionDisplayPeso, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(BorrarDisplayDespuesDeTicket, TipoRes.Ninguna, Nothing, Nothing)

        ' 6 columnas
        foco.Add(Control_Empleados, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Empleado_Grafico, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Recuperar_Empleado_Ultima_Linea, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(No_Permitir_Cambio_Empleado_Por_Operacion, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Empleados_Solo_Con_Dispositivo, TipoRes.Ninguna, Nothing, Nothing)
        ' Apagar_Ordenador and Pago_Directo pass 1 as the third argument, while the other controls
        ' in this group pass Nothing.
        foco.Add(Apagar_Ordenador, TipoRes.Ninguna, 1, Nothing)
        foco.Add(Activar_Segunda_Pantalla, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Codigo_Segunda_Pantalla, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(Pago_Directo, TipoRes.Ninguna, 1, Nothing)
        foco.Add(Forma_Pago_Directo_Tarjeta, TipoRes.Ninguna, Nothing, Nothing)

        ' The local copy starts False and becomes True only when the read-only field is True.
        ' Because that field is initialised to False and never reassigned, the copy stays False.
        Dim agrupacionActivada As Boolean = False

        If DatosPuestoTrabajoAgrupacionActivada = True Then
            agrupacionActivada = True
        End If

        ' With grouping off, the warehouse order printer is registered with 0; with grouping on it
        ' would be left out of foco entirely.
        If agrupacionActivada = False Then foco.Add(Impresora_Pedidos_Almacen, TipoRes.Ninguna, 0, Nothing)

        foco.Add(Perfil_ColoresTPV, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(ServidorSQLCAT, TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(ServidorSQLTAC, TipoRes.Ninguna, Nothing, Nothing)


        ' The two communication codes close the list and are both registered with SiempreValidar.
        foco.Add(Codigo_Comunicaciones, TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(Codigo_TerminalComunicaciones, TipoRes.SiempreValidar, Nothing, Nothing)
    End Sub

End Class
