' Imports terminal settings from two FATS tables. Each terminal row is bound to Pp, and the
' general-parameters row is bound to Pg; together they fill one main terminal record through a
' shared TerminalMaintenanceValidator, partly from source columns and partly from fixed values.
' For each terminal, one price-type row is added per shift read from Turnos, plus nine
' auxiliary-printer rows and one employee row, before Grabar is called. When Grabar rejects
' reference columns, known ones are swapped for generic or empty codes and the save is retried.
' The returned string holds an error only when a source table fails to load.
Partial Public Class ArticleImporter

    ''' <summary>
    ''' Returns an error message when either FATS table comes back as Nothing, and an empty string
    ''' otherwise. An empty string is returned even if some terminals could not be saved; those
    ''' failures only reach the log. codigosPerfil holds three-digit terminal codes whose terminals
    ''' get their own code as Perfil_Plus.
    ''' </summary>
    Public Function ImportTerminals(soloSeleccionados As Boolean, codigosPerfil As List(Of String)) As String
        Dim resultado As String
        Dim dtTerminales As New DataTable
        Dim dtParametros As New DataTable
        Dim dtAuxiliar As New DataTable
        Dim dr As DataRow, drParam As DataRow
        ' Pp is bound to one terminal row at a time inside the loop, while Pg keeps the
        ' general-parameters binding made before the loop and is read again for every terminal.
        Dim Pp As New CapaUtil.DatarowFATS
        Dim Pg As New CapaUtil.DatarowFATS
        ' A single validator instance serves every terminal: Nuevo is called with each terminal's
        ' code before its fields are set, and that terminal's child rows go into the same
        ' instance's Lin tables.
        Dim terminal As New TerminalMaintenanceValidator(True, True, True, True, False)
        Dim tar As New PrintSettings
        Dim rutaImagen As String, prefijoRuta As String
        Dim tipoPrecio As CapaDatos.DsTerminales.TerminalesTipoPrecioRow
        Dim ta As New CapaUtil.zTableAdapter
        Dim dtTurnos As New CapaDatos.DsTurnos.TurnosDataTable
        Dim turno As CapaDatos.DsTurnos.TurnosRow

        ' Progress messages are sent only when a handler is set; the import runs the same way
        ' without one.
        If _progressHandler IsNot Nothing Then _progressHandler.Invoke("Importando Tablas de Terminales...")

        ' A Nothing return from either load is the only failure reported through the result
        ' string; the terminal table is checked first, so its message wins when both fail.
        dtTerminales = LoadFatsTable(60, 1, 201)
        dtParametros = LoadFatsTable(41, 1, 111)

        If dtTerminales Is Nothing Then
            resultado = "Error cargando información FATS de Terminales"
        ElseIf dtParametros Is Nothing Then
            resultado = "Error cargando información FATS de Parametros Generales"
        Else
            ' Prepended to the bare file name of the waiting-background image further down; an
            ' empty name is left without it.
            prefijoRuta = "@\"

            ' Every row matching this filter is passed to Pg.Enlazar in order. Pg's values are
            ' read only after this loop, once per terminal, so all terminals get the same
            ' general-parameter values.
            For Each drParam In dtParametros.Select("C1 = 001")
                Pg.Enlazar(drParam)
            Next

            ' Shifts are loaded once, before any terminal, so every terminal gets one price-type
            ' row for each shift in this table.
            ta.Fill(dtTurnos, "Codigo,Descripcion", "Turnos", "", "", False, True, "")

            ' Runs once, before the first terminal is saved by Grabar.
            SettingsSeeder.SeedDefaults()

            'Grabacion de terminales
            WriteLog("--- TERMINALES ---", 1)

            ' Select with no filter returns every row, so each terminal row in the source table is
            ' processed, in table order.
            For Each dr In dtTerminales.Select
                Pp.Enlazar(dr)

                Dim contador As Integer, linea As Integer, columna As Integer
                Dim impAux As CapaDatos.DsTerminales.Terminales_Impresoras_AuxiliaresRow
                Dim empleado As CapaDatos.DsTerminales.TerminalesEmpleadosRow

                If _progressHandler IsNot Nothing Then _progressHandler.Invoke("Importando Terminal " & Pp.CampoCodigo(1, 0) & "...")

                ' The terminal code comes from column 1 of the source row; the same column also
                ' keys the child rows and the log messages below.
                terminal.Nuevo(Pp.CampoCodigo(1, 0))

                terminal.DatosTerminal.Descripcion = Pp.CampoString(2, 0)
                terminal.DatosTerminal.Codigo_Local = Pp.CampoCodigo(137, 0)
                terminal.DatosTerminal.Almacen_Salida = Pp.CampoCodigo(138, 0)
                terminal.DatosTerminal.Impresora_Comprobante_Tic_Aparc = Pp.CampoCodigo(83, 0)
                terminal.DatosTerminal.Forma_Pago1 = Pp.CampoCodigo(90, 0)
                terminal.DatosTerminal.Forma_Pago2 = Pp.CampoCodigo(91, 0)
                terminal.DatosTerminal.Forma_Pago3 = Pp.CampoCodigo(92, 0)
                terminal.DatosTerminal.Forma_Pago4 = Pp.CampoCodigo(93, 0)
                terminal.DatosTerminal.Forma_Pago5 = Pp.CampoCodigo(94, 0)
                terminal.DatosTerminal.Forma_Pago6 = Pp.CampoCodigo(95, 0)
                terminal.DatosTerminal.Forma_Pago7 = Pp.CampoCodigo(96, 0)
                terminal.DatosTerminal.Forma_Pago8 = Pp.CampoCodigo(97, 0)
                terminal.DatosTerminal.Forma_Pago9 = Pp.CampoCodigo(98, 0)
                terminal.DatosTerminal.Forma_Pago10 = Pp.CampoCodigo(99, 0)
                terminal.DatosTerminal.Impresora_Cajon = Pp.CampoCodigo(86, 0)
                terminal.DatosTerminal.Impresora_Informes = Pp.CampoCodigo(87, 0)
                terminal.DatosTerminal.Impresora_Display = Pp.CampoCodigo(88, 0)
                terminal.DatosTerminal.Descuento = Pp.CampoDecimal(123, 0)
                terminal.DatosTerminal.Tipo_Precio_Personal = Pp.CampoDecimal(125, 0)
                terminal.DatosTerminal.Camarero_Defecto = Pp.CampoCodigo(151, 0)
                terminal.DatosTerminal.Salon_Defecto = Pp.CampoCodigo(153, 0)
                ' Fields assigned a literal here and below do not depend on the source row, so
                ' every imported terminal gets the same value for them.
                terminal.DatosTerminal.Salon_Utilizable1 = 0
                terminal.DatosTerminal.Salon_Utilizable2 = 0
                terminal.DatosTerminal.Salon_Utilizable3 = 0
                terminal.DatosTerminal.Salon_Utilizable4 = 0
                terminal.DatosTerminal.Salon_Utilizable5 = 0
                terminal.DatosTerminal.Trabajar_ConTodosLosSalones = True
                terminal.DatosTerminal.MaxiPantalla_Defecto = 0
                terminal.DatosTerminal.Desactivar_Combinado_Auto = Pp.CampoLogico(12)
                terminal.DatosTerminal.NoDesactivar_Combinado_AL_Cerrar_Ticket = False
                terminal.DatosTerminal.Visualizar_Camarero_Comanda = False
                terminal.DatosTerminal.Visualizar_Nivel_Comandas = False
                terminal.DatosTerminal.CamarerosTerminal_CamarerosGeneral = 2
                terminal.DatosTerminal.TipoOrdenacion_Empleados = 1

                ' When flag 121 is off, the source value is shifted up by one, so 0 becomes 1 and
                ' 1 becomes 2. Flag 121 on gives 1.
                If Pp.CampoLogico(121) Then
                    terminal.DatosTerminal.Sistema_Acsesos = 1
                Else
                    terminal.DatosTerminal.Sistema_Acsesos = Pp.CampoDecimal(145, 0) + 1
                End If

                ' Flag 116 on gives Pago_Directo 2; off gives 1.
                If Pp.CampoLogico(116) Then
                    terminal.DatosTerminal.Pago_Directo = 2
                Else
                    terminal.DatosTerminal.Pago_Directo = 1
                End If

                ' The code, as the record holds it after Nuevo, is formatted to three digits
                ' before lookup: code 7 becomes "007", and if codigosPerfil contains "007" then
                ' Perfil_Plus is 7; otherwise it is 0.
                If codigosPerfil.Contains(terminal.DatosTerminal.Codigo.ToString("000")) Then
                    terminal.DatosTerminal.Perfil_Plus = terminal.DatosTerminal.Codigo
                Else
                    terminal.DatosTerminal.Perfil_Plus = 0
                End If

                terminal.DatosTerminal.Imp_Aviso_Caja1 = 0
                terminal.DatosTerminal.Imp_Aviso_Caja2 = 0
                terminal.DatosTerminal.Imp_Aviso_Caja3 = 0
                terminal.DatosTerminal.Pedir_Comensales = Pp.CampoLogico(120)
                terminal.DatosTerminal.Obligatorio_EntrarComensales = False

                ' The source values are swapped: 1 gives 2 and 2 gives 1. Any other value,
                ' including 0, also gives 2, so only a source value of 2 yields 1.
                Select Case Pp.CampoDecimal(165, 0)
                    Case 1
                        terminal.DatosTerminal.Cantidad_Sola = 2
                    Case 2
                        terminal.DatosTerminal.Cantidad_Sola = 1
                    Case Else
                        terminal.DatosTerminal.Cantidad_Sola = 2
                End Select

                terminal.DatosTerminal.Imprimir_Comprobante_Aparcar = Pp.CampoLogico(148)
                terminal.DatosTerminal.Aparca_Tic_Empleado = False
                terminal.DatosTerminal.Coment_Tic_Aparcados = False
                terminal.DatosTerminal.Activar_Menus_Auto = False
                terminal.DatosTerminal.Activar_FastFood_Auto = False
                terminal.DatosTerminal.Enviar_Recaudacion_Cierre_Dia = 0
                terminal.DatosTerminal.Enviar_Recaudacion_PorEmail_AlCierre = 0
                terminal.DatosTerminal.Exportar_Datos_Cierre_Dia = False
                ' These repetition and receipt texts come from the general parameters (Pg), not
                ' the terminal row, so they are identical across terminals.
                terminal.DatosTerminal.Comentario_Repeticiones_TicFac = Pg.CampoString(55, 0)
                terminal.DatosTerminal.Numero_Max_Repeticiones_TicFac = Pg.CampoDecimal(24, 0)
                terminal.DatosTerminal.Numero_Max_Repeticiones_Justificantes = 3
                terminal.DatosTerminal.Texto_Emision_Comprobante = Pg.CampoString(56, 0)
                terminal.DatosTerminal.Texto_Display_Linea_Inicial1 = ""
                terminal.DatosTerminal.Texto_Display_Linea_Inicial2 = ""
                terminal.DatosTerminal.Texto_Display_Cortesia_Linea1 = ""
                terminal.DatosTerminal.Texto_Display_Cortesia_Linea2 = ""
                terminal.DatosTerminal.Texto_Display_Linea_Final1 = ""
                terminal.DatosTerminal.Texto_Display_Linea_Final2 = ""
                ' The minimum date from zSQL is used for time fields that are left unset here and
                ' again further down.
                terminal.DatosTerminal.Tiempo_Display_Mensaje_Cortesia = CapaUtil.zSQL.FechaMinima()
                terminal.DatosTerminal.Activar_Fondo_Espera = Pp.CampoLogico(24)
                terminal.DatosTerminal.Fondo_Espera_Salon_Imagen = Pp.CampoDecimal(21, 0)
                terminal.DatosTerminal.Fondo_Espera_Tiempo_Activacion = Pp.CampoMMSS(22)

                ' GetName keeps only the last path component. For example, "C:\img\fondo.jpg"
                ' becomes "fondo.jpg" and then "@\fondo.jpg". Any exception while reading the path
                ' leaves the image route empty instead of stopping the import.
                Try
                    rutaImagen = My.Computer.FileSystem.GetName(Pp.CampoString(20, 0))
                    If rutaImagen <> "" Then
                        rutaImagen = prefijoRuta & rutaImagen
                    End If
                Catch ex As Exception
                    rutaImagen = ""
                End Try

                terminal.DatosTerminal.Fondo_Espera_Ruta_Imagen = rutaImagen
                terminal.DatosTerminal.Tiempo_Bloqueo_Automatico = CapaUtil.zSQL.FechaMinima()
                terminal.DatosTerminal.Password_Bloqueo = "0000"
                terminal.DatosTerminal.Activar_Segunda_Pantalla = False
                terminal.DatosTerminal.Codigo_Segunda_Pantalla = 0
                terminal.DatosTerminal.Imprimir_Ticket = Pp.CampoLogico(113)
                terminal.DatosTerminal.Impresora_Auxiliar = Pp.CampoLogico(114)
                terminal.DatosTerminal.Impresion_Cocina_En_Todas_Las_Impresoras = Pp.CampoLogico(140)
                terminal.DatosTerminal.Destacar_Articulos_En_Cocina = Pp.CampoLogico(141)
                terminal.DatosTerminal.Recuperar_Empleado_Ultima_Linea = Pp.CampoLogico(27)
                terminal.DatosTerminal.Control_Empleados = False
                terminal.DatosTerminal.Entrada_Deposito = Pp.CampoLogico(11)
                terminal.DatosTerminal.Empleado_Grafico = False
                terminal.DatosTerminal.No_Cerrar_Turno_Si_Mesa_Con_Saldo = Pp.CampoLogico(146)
                terminal.DatosTerminal.Informes_Nombre_Empresa = ""
                terminal.DatosTerminal.Informes_Direccion = ""
                terminal.DatosTerminal.Informes_Poblacion = ""
                terminal.DatosTerminal.Informes_Nif = ""
                ' Warehouse update at close and computer shutdown come from the general
                ' parameters, so they match on every terminal.
                terminal.DatosTerminal.Actualizar_Almacen_En_Cierre = Pg.CampoLogico(36)
                terminal.DatosTerminal.Apagar_Ordenador = Pg.CampoDecimal(75, 0)
                terminal.DatosTerminal.Enviar_Datos_Por_Red_AlCierre = False
                terminal.DatosTerminal.Enviar_Datos_Comunicaciones_Cierre = False
                terminal.DatosTerminal.Informes_Codigo_Desc = Pp.CampoDecimal(119, 0)
                terminal.DatosTerminal.Hora_Informes = Pp.CampoLogico(26)
                terminal.DatosTerminal.Numeracion_Informes = 0
                terminal.DatosTerminal.Tipo_Precio_Entradas = Pp.CampoDecimal(14, 0)
                terminal.DatosTerminal.Tipo_Agrupacion = 1
                terminal.DatosTerminal.Tipo_Precio_SDO = 1
                terminal.DatosTerminal.Forma_Pago_Directo_Tarjeta = 0

                'Precios de barra por turno
                contador = 0
                If _progressHandler IsNot Nothing Then _progressHandler.Invoke("Importando precios de barra para el Terminal " & Pp.CampoCodigo(1, 0) & "...")

                ' Each shift gets its own price-type row. All of a terminal's rows carry the same
                ' price type and differ only in Turno.
                For Each turno In dtTurnos.Select
                    tipoPrecio = CType(terminal.Lin(1).NewRow, CapaDatos.DsTerminales.TerminalesTipoPrecioRow)

                    tipoPrecio.Codigo = Pp.CampoCodigo(1, 0)
                    contador += 1
                    tipoPrecio.Turno = turno.Codigo

                    ' Values outside 1 to 5 fall back to 1: a source value of 0 or 7 gives 1,
                    ' while 3 is kept as 3.
                    If Pp.CampoDecimal(124, 0) < 1 OrElse Pp.CampoDecimal(124, 0) > 5 Then
                        tipoPrecio.Tipo_Precio = 1
                    Else
                        tipoPrecio.Tipo_Precio = Pp.CampoDecimal(124, 0)
                    End If
                    tipoPrecio.Hora_Feliz = False

                    ' A row flagged with errors is logged and left out; the loop continues with
                    ' the next shift, and the terminal is still saved without that row.
                    If (CType(tipoPrecio, DataRow)).HasErrors Then
                        WriteLog("Error Precios por Turno", 2)
                    Else
                        terminal.Lin(1).Rows.Add(tipoPrecio)
                    End If
                Next

                terminal.DatosTerminal.Codigo_Comunicaciones = 0
                terminal.DatosTerminal.Codigo_TerminalComunicaciones = 0
                terminal.DatosTerminal.Direccion_Mail_Propio = ""
                ' Design file names in this block are fixed literals, the same for every terminal.
                terminal.DatosTerminal.Diseno_Comprobante_Tic_Aparc = "TIBMAT040.DIS"
                terminal.DatosTerminal.Mejor_Precio_Cliente = False
                terminal.DatosTerminal.No_Permitir_Cambio_Empleado_Por_Operacion = False
                terminal.DatosTerminal.No_Cerrar_Turno_Si_Tickets_Aparcados = False
                terminal.DatosTerminal.Activar_HoraFeliz = False
                terminal.DatosTerminal.Activar_Diseno_Barra = False
                terminal.DatosTerminal.Diseno_Barra = ""
                terminal.DatosTerminal.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy = False
                terminal.DatosTerminal.Utilizar_Conf_ImpAux_DeSalones_Para_Handys = True
                terminal.DatosTerminal.AlRecuperar_TicAparcado = 1
                terminal.DatosTerminal.Referencia_TicAparcado = 0
                terminal.DatosTerminal.Codigo_Plantilla_Red = 0
                terminal.DatosTerminal.Codigo_Plantilla_Com = 0
                terminal.DatosTerminal.No_Enviar_Roturas_Generar_Fichero = False
                terminal.DatosTerminal.Con_Suplementos = False
                terminal.DatosTerminal.Con_Dto_Linea = True
                terminal.DatosTerminal.Peticion_Cambio = 0
                terminal.DatosTerminal.Depar_Defecto_Suplementos = 0
                terminal.DatosTerminal.Tipo_Precio_Regalo = 0
                terminal.DatosTerminal.OmitirPrecio_ActivarDosxUno = False
                terminal.DatosTerminal.Peticion_Cambio_Mesas = 0
                terminal.DatosTerminal.Pedir_Motivo_Abonos = False
                terminal.DatosTerminal.Pedir_Motivo_Anulaciones = False
                terminal.DatosTerminal.Pedir_Motivo_Invitaciones = False
                terminal.DatosTerminal.Empleados_Solo_Con_Dispositivo = False
                terminal.DatosTerminal.Numeracion_Vales = 0
                terminal.DatosTerminal.Diseno_Vales = ""
                terminal.DatosTerminal.Serie_Albaranes = ""
                terminal.DatosTerminal.Ticket_Regalo_Tda = False
                terminal.DatosTerminal.ServidorSQLCAT = ""
                terminal.DatosTerminal.ServidorSQLTAC = ""
                terminal.DatosTerminal.UsuarioCAT = ""
                terminal.DatosTerminal.UsuarioTAC = ""
                terminal.DatosTerminal.PasswordTAC = ""
                terminal.DatosTerminal.PasswordCAT = ""
                terminal.DatosTerminal.OpcionesAvanTAC = False
                terminal.DatosTerminal.OpcionesAvanCAT = False
                terminal.DatosTerminal.InstanciaSQLCAT = ""
                terminal.DatosTerminal.InstanciaSQLTAC = ""
                terminal.DatosTerminal.VisualizacionDisplayPeso = False
                terminal.DatosTerminal.Modo_Balanza = 0
                terminal.DatosTerminal.Mantener_PrecioManual_Barra = True
                terminal.DatosTerminal.Mantener_PrecioManual_Salon = False
                terminal.DatosTerminal.Disenyo_Entradas = "ENTDRV080.DIS"
                terminal.DatosTerminal.Disenyo_Consumicion = "ENTDRV080.DIS"
                terminal.DatosTerminal.Entradas_Para_Todos_Terminales = False
                ' Every day's start and end time is set to the current date at import time, so
                ' start and end are equal.
                terminal.DatosTerminal.Lunes_HoraInicial = Date.Today
                terminal.DatosTerminal.Lunes_horaFinal = Date.Today
                terminal.DatosTerminal.Martes_HoraInicial = Date.Today
                terminal.DatosTerminal.Martes_HoraFinal = Date.Today
                terminal.DatosTerminal.Miercoles_HoraInicial = Date.Today
                terminal.DatosTerminal.Miercoles_HoraFinal = Date.Today
                terminal.DatosTerminal.Jueves_HoraInicial = Date.Today
                terminal.DatosTerminal.Jueves_HoraFinal = Date.Today
                terminal.DatosTerminal.Viernes_HoraInicial = Date.Today
                terminal.DatosTerminal.Viernes_HoraFinal = Date.Today
                terminal.DatosTerminal.Sabado_HoraInicial = Date.Today
                terminal.DatosTerminal.Sabado_HoraFinal = Date.Today
                terminal.DatosTerminal.Domingo_HoraInicial = Date.Today
                terminal.DatosTerminal.Domingo_HoraFinal = Date.Today
                terminal.DatosTerminal.Texto_Consumicion = ""
                terminal.DatosTerminal.Diseno_Guardarropa = "GRPMAT080.DIS"
                terminal.DatosTerminal.Tipo_Impresion_Informes = 1
                terminal.DatosTerminal.Opcion_PuestaACero_Perchas = 1
                terminal.DatosTerminal.Opcion_PuestaACero_Consumiciones = 1
                terminal.DatosTerminal.Enviar_Recaudacion_PorEmail_AlCierre = 0
                terminal.DatosTerminal.Codigo_Config_Email = 0
                terminal.DatosTerminal.Email_Destinatario = ""
                terminal.DatosTerminal.Repartidor_PorDefecto = 0
                terminal.DatosTerminal.Diseno_Bonos = "BONDRV080.DIS"
                terminal.DatosTerminal.Peticion_FPEnTicketsSDO = False
                terminal.DatosTerminal.DevoluIVA = False
                terminal.DatosTerminal.Impresora_Pedidos_Almacen = 0
                terminal.DatosTerminal.Forzar_Cliente_Empleado = False
                terminal.DatosTerminal.AvisarSiClienteConTicketsPendientes = False
                terminal.DatosTerminal.Impresora_DocumentosGestion = 0
                terminal.DatosTerminal.BorrarDisplayDespuesDeTicket = False
                terminal.DatosTerminal.Opcion_AnularApuntesCaja = 1
                terminal.DatosTerminal.Vending_HoraCierreAutomatico = CapaUtil.zSQL.FechaMinima()
                terminal.DatosTerminal.Vending_TipoCierre = 0
                terminal.DatosTerminal.Esperar_Avisos_Jalsavelnda = False
                terminal.DatosTerminal.Diseno_Avisos_Cocina = ""
                terminal.DatosTerminal.Enviar_Datos_Comunicaciones_Cierre_Turno = False
                terminal.DatosTerminal.Enviar_Datos_Red_Cierre_Turno = False
                terminal.DatosTerminal.Multiseleccion_Lineas = True
                terminal.DatosTerminal.ImpAux_Imprimir_Aviso_Traspaso = False
                terminal.DatosTerminal.ImpAux_Diseno_Aviso_Traspaso = ""
                terminal.DatosTerminal.ImpAux_Imprimir_BaseFF = False
                terminal.DatosTerminal.Perfil_ColoresTPV = 0
                terminal.DatosTerminal.VisualizarOpcion_EnviosEmail = False
                terminal.DatosTerminal.Pedir_Motivo_AnulacionesComprobante = False
                terminal.DatosTerminal.Pedir_Motivo_AnulacionesCocina = False
                terminal.DatosTerminal.TipoOrdenacion_ImpAux = 0
                terminal.DatosTerminal.Pedir_Cod_Informativo = False
                terminal.DatosTerminal.Asignar_CPCli_A_CodInformativo = False
                terminal.DatosTerminal.ConCliente_PermitirFacSim = True
                terminal.DatosTerminal.ConCliente_PermitirFacAlbaran = False
                terminal.DatosTerminal.ConCliente_PermitirAlbaran = False
                terminal.DatosTerminal.NumDias_AbrirCaja = 0
                terminal.DatosTerminal.BloquearAperturaSiDiasSuperiores = False
                terminal.DatosTerminal.MonitorDeEntrega_Activo = False
                terminal.DatosTerminal.Direccion_MonitorDeEntrega = ""
                terminal.DatosTerminal.ImpAux_TipoRecepcionAvisosMonitor = 0
                terminal.DatosTerminal.AvisoBarra_MonitorDeEntrega = 1
                terminal.DatosTerminal.AvisoMesas_MonitorDeEntrega = 1
                terminal.DatosTerminal.FormaPago_ParaErrores = 1
                terminal.DatosTerminal.DesactivarPagoDirectoConsumoPersonal = False
                terminal.DatosTerminal.No_Cerrar_Turno_Si_Tickets_SDO_Pendientes = False
                terminal.DatosTerminal.No_Cerrar_Dias_Si_Tickets_Aparcados = False
                terminal.DatosTerminal.No_Cerrar_Dia_Si_Mesa_Con_Saldo = False
                terminal.DatosTerminal.No_Cerrar_Dia_Si_Tickets_SDO_Pendientes = False
                terminal.DatosTerminal.VisualizarEtiquetaComprobanteEnTpv = False
                terminal.DatosTerminal.ImpAux_PresupuestosTpv = 0
                terminal.DatosTerminal.Diseno_PresupuestosTpv = ""

                'Impresoras auxiliares
                linea = 0
                ' Source columns 177 to 185 always produce nine auxiliary-printer rows, Linea 1 to
                ' 9, whether or not a printer is set. The row number therefore keeps each source
                ' column's position.
                For columna = 177 To 185
                    If Pp.CampoCodigo(columna, 0) <> 0 Then
                        linea += 1
                        impAux = CType(terminal.Lin(3).NewRow, CapaDatos.DsTerminales.Terminales_Impresoras_AuxiliaresRow)

                        impAux.Codigo = Pp.CampoCodigo(1, 0)
                        impAux.Salon = 0
                        impAux.Tipo = 0
                        impAux.Linea = linea
                        impAux.Descripcion = "IMPRESORA AUX" & linea

                        ' Code 50 marks a kitchen-monitor entry: no printer or design is stored,
                        ' and the route is read nine columns further on. For example, column 180
                        ' holding 50 gives Linea 4, with the route read from column 189.
                        If Pp.CampoCodigo(columna, 0) = 50 Then
                            impAux.Codigo_Impresora = 0
                            impAux.Diseno = ""
                            impAux.Ruta_Monitor_Cocina = Pp.CampoString(columna + 9, 0)
                        Else
                            ' Any other nonzero code is stored as the printer with the fixed
                            ' kitchen design file.
                            impAux.Codigo_Impresora = Pp.CampoCodigo(columna, 0)
                            impAux.Diseno = "COCMAT040.DIS"
                            impAux.Ruta_Monitor_Cocina = ""
                        End If

                        ' Rows flagged with errors are logged and skipped, but linea has already
                        ' been incremented, so later rows keep their column-based numbers.
                        If (CType(impAux, DataRow)).HasErrors Then
                            WriteLog("Error Impresoras Auxiliares", 2)
                        Else
                            terminal.Lin(3).Rows.Add(impAux)
                        End If
                    Else
                        ' A zero code still adds an empty entry, so the numbering stays 1 to 9
                        ' with no gaps.
                        linea += 1
                        impAux = CType(terminal.Lin(3).NewRow, CapaDatos.DsTerminales.Terminales_Impresoras_AuxiliaresRow)

                        impAux.Codigo = Pp.CampoCodigo(1, 0)
                        impAux.Salon = 0
                        impAux.Tipo = 0
                        impAux.Linea = linea
                        impAux.Descripcion = "IMPRESORA AUX" & linea
                        impAux.Codigo_Impresora = 0
                        impAux.Diseno = ""
                        impAux.Ruta_Monitor_Cocina = ""

                        If (CType(impAux, DataRow)).HasErrors Then
                            WriteLog("Error Impresoras Auxiliares", 2)
                        Else
                            terminal.Lin(3).Rows.Add(impAux)
                        End If
                    End If
                Next

                'Empleados por terminal
                empleado = CType(terminal.Lin(4).NewRow, CapaDatos.DsTerminales.TerminalesEmpleadosRow)
                empleado.Codigo = Pp.CampoCodigo(1, 0)
                empleado.Linea = 1
                empleado.Empleado = 1

                If (CType(empleado, DataRow)).HasErrors Then
                    WriteLog("Error Empleados por terminal", 2)
                Else
                    terminal.Lin(4).Rows.Add(empleado)
                End If

                ' Grabar returns False while any column of the main row is in error. Each known
                ' reference column is replaced and the save is tried again. The loop ends when
                ' Grabar succeeds, a column outside this list is hit, a column is still in error
                ' after its replacement, or no column of the main row is in error.
                Dim ColumnasSustituidas As New List(Of String)
                ' The list of replaced column names is declared inside the terminal loop, so each
                ' terminal starts with none. A terminal that never saves is abandoned and the
                ' outer loop moves on to the next terminal.
                Do While Not terminal.Grabar(False, True, True, True)
                    Dim qw As DataColumn, e As String
                    e = "Terminal " & Pp.CampoCodigo(1, 0)

                    ' A failed save with no column in error cannot be repaired here, so the
                    ' exception text is logged at both levels and this terminal is dropped.
                    If CType(terminal.DatosTerminal, DataRow).GetColumnsInError.Length = 0 Then
                        WriteLog(e & " no generado. " & terminal.CadenaExcepcion, 2)
                        WriteLog(e & " no generado. " & terminal.CadenaExcepcion, 1)
                        Exit Do
                    End If

                    ' All columns currently in error are handled in one pass before Grabar is
                    ' tried again, so several bad references can be replaced in a single retry.
                    For Each qw In CType(terminal.DatosTerminal, DataRow).GetColumnsInError

                        ' A column still rejected after its replacement is handled as one
                        ' without a known replacement.
                        Dim columnaError As String = If(ColumnasSustituidas.Contains(qw.ColumnName), "", qw.ColumnName)
                        ' The name is recorded even on its first replacement, so a second failure
                        ' of the same column falls to Case Else and ends the loop instead of
                        ' repeating forever.
                        ColumnasSustituidas.Add(qw.ColumnName)
                        Select Case columnaError
                            ' Warehouse, local, salon and first payment method are replaced with
                            ' the generic code 99 and kept.
                            Case "Almacen_Salida"
                                terminal.DatosTerminal.Almacen_Salida = 99
                                WriteLog(e & " Código de Almacen: " & Pp.CampoCodigo(138, 0) & " inexistente. Se configurará código genérico 99", 1)

                            Case "Codigo_Local"
                                terminal.DatosTerminal.Codigo_Local = 99
                                WriteLog(e & " Código de local: " & Pp.CampoCodigo(137, 0) & " inexistente, se configurará código de local genérico 99", 1)

                            Case "Salon_Defecto"
                                terminal.DatosTerminal.Salon_Defecto = 99
                                WriteLog(e & " Código de Salon: " & Pp.CampoCodigo(9, 0) & " inexistente, se configurará código genérico 99", 1)

                            Case "Forma_Pago1"
                                terminal.DatosTerminal.Forma_Pago1 = 99
                                WriteLog(e & " Forma de Pago: " & Pp.CampoCodigo(90, 0) & " inexistente. Se configurará código genérico 99", 1)

                            ' Payment methods 2 to 10 and the four printer columns are cleared to
                            ' 0, so the missing reference is dropped rather than replaced.
                            Case "Forma_Pago2"
                                terminal.DatosTerminal.Forma_Pago2 = 0
                                WriteLog(e & " Forma de Pago: " & Pp.CampoCodigo(91, 0) & " inexistente. Se omitirá", 1)

                            Case "Forma_Pago3"
                                terminal.DatosTerminal.Forma_Pago3 = 0
                                WriteLog(e & " Forma de Pago: " & Pp.CampoCodigo(92, 0) & " inexistente. Se omitirá", 1)

                            Case "Forma_Pago4"
                                terminal.DatosTerminal.Forma_Pago4 = 0
                                WriteLog(e & " Forma de Pago: " & Pp.CampoCodigo(93, 0) & " inexistente. Se omitirá", 1)

                            Case "Forma_Pago5"
                                terminal.DatosTerminal.Forma_Pago5 = 0
                                WriteLog(e & " Forma de Pago: " & Pp.CampoCodigo(94, 0) & " inexistente. Se omitirá", 1)

                            Case "Forma_Pago6"
                                terminal.DatosTerminal.Forma_Pago6 = 0
                                WriteLog(e & " Forma de Pago: " & Pp.CampoCodigo(95, 0) & " inexistente. Se omitirá", 1)

                            Case "Forma_Pago7"
                                terminal.DatosTerminal.Forma_Pago7 = 0
                                WriteLog(e & " Forma de Pago: " & Pp.CampoCodigo(96, 0) & " inexistente. Se omitirá", 1)

                            Case "Forma_Pago8"
                                terminal.DatosTerminal.Forma_Pago8 = 0
                                WriteLog(e & " Forma de Pago: " & Pp.CampoCodigo(97, 0) & " inexistente. Se omitirá", 1)

                            Case "Forma_Pago9"
                                terminal.DatosTerminal.Forma_Pago9 = 0
                                WriteLog(e & " Forma de Pago: " & Pp.CampoCodigo(98, 0) & " inexistente. Se omitirá", 1)

                            Case "Forma_Pago10"
                                terminal.DatosTerminal.Forma_Pago10 = 0
                                WriteLog(e & " Forma de Pago: " & Pp.CampoCodigo(99, 0) & " inexistente. Se omitirá", 1)

                            Case "Impresora_Comprobante_Tic_Aparc"
                                terminal.DatosTerminal.Impresora_Comprobante_Tic_Aparc = 0
                                WriteLog(e & " Impresora " & Pp.CampoCodigo(83, 0) & " inexistente. Se omitirá", 1)

                            Case "Impresora_Cajon"
                                terminal.DatosTerminal.Impresora_Cajon = 0
                                WriteLog(e & " Impresora " & Pp.CampoCodigo(86, 0) & " inexistente. Se omitirá", 1)

                            Case "Impresora_Informes"
                                terminal.DatosTerminal.Impresora_Informes = 0
                                WriteLog(e & " Impresora " & Pp.CampoCodigo(87, 0) & " inexistente. Se omitirá", 1)

                            Case "Impresora_Display"
                                terminal.DatosTerminal.Impresora_Display = 0
                                WriteLog(e & " Impresora " & Pp.CampoCodigo(88, 0) & " inexistente. Se omitirá", 1)

                            Case Else
                                ' Reached for an unlisted column or one already replaced once. The
                                ' table, terminal code, column and exception text are logged at
                                ' both levels.
                                Dim texto = String.Format("Tabla {0} código {1} no generado. Error en columna {2}: {3}", qw.Table.TableName, Pp.CampoCodigo(1, 0), qw.ColumnName, terminal.CadenaExcepcion)
                                WriteLog(texto, 2)
                                WriteLog(texto, 1)

                                ' Exit Do leaves both the column loop and the retry loop, so
                                ' columns later in the same pass are not examined and this
                                ' terminal stays unsaved.
                                Exit Do
                        End Select
                    Next
                Loop

            Next

            ' Reached after every terminal row has been processed, whether or not each one was
            ' saved.
            resultado = ""
        End If

        Return resultado
    End Function

End Class
