' Copies point-of-sale terminal configuration from three source tables (terminals, general
' parameters and salons) into terminal records, one terminal per source row. The general parameter
' row and the shift list are read once before the loop and shared by every terminal, while a
' single validator object is refilled for each row through Nuevo. For each terminal it fills the
' header, builds bar and table invoice series through FiscalRegistry, and adds rows for prices per
' shift, auxiliary printers for the terminal and for every salon, and employees. Saves are retried
' with fallback codes for rejected references. A message is returned only when a source table
' fails to load; failures on single terminals are only logged.
Imports CapaDatos
Imports CapaUtil

Partial Public Class ArticleImporter3
    ''' <summary>
    ''' The argument a chooses between series counters restarted at 0 and the counters carried in
    ''' terminal fields 110 and 111. The argument c holds terminal codes written as three digits; a
    ''' terminal found in it gets a Plus profile equal to its own code.
    ''' </summary>
    Public Function ImportTerminals(ByVal a As Boolean, ByVal c As List(Of String)) As String
        Dim tablaTerminales As DataTable = New DataTable
        Dim tablaParametros As DataTable = New DataTable
        Dim tablaSalones As DataTable = New DataTable
        Dim filaTerminal As DataRow
        Dim filaParametros As DataRow
        Dim filaSalon As DataRow
        ' Each DatarowFATS is created once and rebound with Enlazar for every row read through it,
        ' so the Campo calls that follow read whichever row was bound last.
        Dim terminalFats As DatarowFATS = New CapaUtil.DatarowFATS
        Dim parametrosFats As DatarowFATS = New CapaUtil.DatarowFATS
        Dim salonFats As DatarowFATS = New CapaUtil.DatarowFATS
        ' One validator, built with these five flags, serves every terminal. Nuevo is called on it
        ' at the start of each pass of the terminal loop, and the same object is then saved with
        ' Grabar at the end of that pass.
        Dim terminal As TerminalMaintenanceValidator = New TerminalMaintenanceValidator(True, True, True, True, False)
        ' Reused for every salon printer lookup; its Impresora is read only after Leer has
        ' returned True.
        Dim impresora As PrintSettings = New PrintSettings
        Dim rutaImagen As String
        Dim prefijoRuta As String
        Dim tipoPrecio As DsTerminales.TerminalesTipoPrecioRow
        Dim adaptador As zTableAdapter = New zTableAdapter
        Dim turnos As DsTurnos.TurnosDataTable = New DsTurnos.TurnosDataTable
        Dim turno As DsTurnos.TurnosRow
        _progressCallback?.Invoke("Importando Tablas de Terminales...")
        ' All three tables are loaded before any of them is checked.
        tablaTerminales = LoadFatsTable(60, 1, 225)
        tablaParametros = LoadFatsTable(41, 1, 133)
        tablaSalones = LoadFatsTable(59, 1, 26)
        ' The checks run in the order terminals, parameters, salons, and the first table found as
        ' Nothing decides the message. At that point nothing has been filled, seeded or saved.
        If tablaTerminales Is Nothing Then
            Return "Error cargando información FATS de Terminales"
        ElseIf tablaParametros Is Nothing Then
            Return "Error cargando información FATS de Parametros Generales"
        ElseIf tablaSalones Is Nothing Then
            Return "Error cargando FATS de Salones"
        Else
            ' The prefix is "@" followed by a backslash. It is put in front of the background
            ' image's file name further down.
            prefijoRuta = "@" & ChrW(92)
            ' Each matching parameter row is bound in turn, so every parametrosFats read inside
            ' the terminal loop comes from the last match. With no match, parametrosFats is never
            ' bound by this code.
            Dim filasParametros() As DataRow = tablaParametros.Select("C1 = 001")
            Dim indice As Integer
            For indice = 0 To filasParametros.Length - 1
                filaParametros = filasParametros(indice)
                parametrosFats.Enlazar(filaParametros)
            Next
            ' The shift table is filled once with code and description, and each terminal later
            ' gets one price row per shift from it.
            adaptador.Fill(turnos, "Codigo,Descripcion", "Turnos", "", "", False, True, "")
            ' Runs once, before any terminal or series is created or saved.
            SettingsSeeder.SeedDefaults()
            WriteLog("--- TERMINALES ---", 1)
            ' Every source terminal row is processed with no filter. A terminal whose save is
            ' given up is logged, and the loop goes on to the next row.
            Dim filasTerminales() As DataRow = tablaTerminales.Select()
            For indice = 0 To filasTerminales.Length - 1
                filaTerminal = filasTerminales(indice)
                terminalFats.Enlazar(filaTerminal)
                _progressCallback?.Invoke("Importando Terminal " & CStr(terminalFats.CampoCodigo(1, 0)) & "...")
                ' Field 1 is the source terminal code. It is also written as the key of every
                ' price, auxiliary printer and employee row added below.
                terminal.Nuevo(terminalFats.CampoCodigo(1, 0))
                terminal.DatosTerminal.Descripcion = terminalFats.CampoString(2, 0)
                terminal.DatosTerminal.Codigo_Local = terminalFats.CampoCodigo(137, 0)
                terminal.DatosTerminal.Almacen_Salida = terminalFats.CampoCodigo(138, 0)
                ' When the new terminal has no series rows, default ones are created, so that the
                ' lookups by movement type below have rows to find. A movement type with no row is
                ' skipped without error.
                If terminal.Lin(5).Rows.Count = 0 Then
                    terminal.CrearSeriesPorDefecto()
                End If
                ' This is the table the validator holds, so the printer and Serie values set
                ' through it are the ones the terminal save loop later inspects through Lin(5).
                Dim series As DsTerminales.TerminalesSeriesDataTable = terminal.Lin(5)
                Dim serie As DsTerminales.TerminalesSeriesRow
                Dim codigoTerminal = terminal.DatosTerminal.Codigo
                ' Movement type 0 takes its printer from field 10 and its receipt printer from
                ' field 83. Types 1, 4 and 2 all take their printer from field 46, and only type 1
                ' also sets its receipt printer, again from field 46.
                serie = series.FindByTerminalTipoMovimiento(codigoTerminal, 0)
                If serie IsNot Nothing Then
                    serie.Impresora = terminalFats.CampoCodigo(10, 0)
                    serie.ImpresoraComprobante = terminalFats.CampoCodigo(83, 0)
                End If
                serie = series.FindByTerminalTipoMovimiento(codigoTerminal, 1)
                If serie IsNot Nothing Then
                    serie.Impresora = terminalFats.CampoCodigo(46, 0)
                    serie.ImpresoraComprobante = terminalFats.CampoCodigo(46, 0)
                End If
                serie = series.FindByTerminalTipoMovimiento(codigoTerminal, 4)
                If serie IsNot Nothing Then
                    serie.Impresora = terminalFats.CampoCodigo(46, 0)
                End If
                serie = series.FindByTerminalTipoMovimiento(codigoTerminal, 2)
                If serie IsNot Nothing Then
                    serie.Impresora = terminalFats.CampoCodigo(46, 0)
                End If
                ' The parked-ticket receipt printer reuses field 83, the same source as the type-0
                ' series receipt printer.
                terminal.DatosTerminal.Impresora_Comprobante_Tic_Aparc = terminalFats.CampoCodigo(83, 0)
                ' Payment methods 1 to 10 come from the consecutive fields 90 to 99. The save loop
                ' below can replace any of them that is rejected: the first with 99, the rest with
                ' 0.
                terminal.DatosTerminal.Forma_Pago1 = terminalFats.CampoCodigo(90, 0)
                terminal.DatosTerminal.Forma_Pago2 = terminalFats.CampoCodigo(91, 0)
                terminal.DatosTerminal.Forma_Pago3 = terminalFats.CampoCodigo(92, 0)
                terminal.DatosTerminal.Forma_Pago4 = terminalFats.CampoCodigo(93, 0)
                terminal.DatosTerminal.Forma_Pago5 = terminalFats.CampoCodigo(94, 0)
                terminal.DatosTerminal.Forma_Pago6 = terminalFats.CampoCodigo(95, 0)
                terminal.DatosTerminal.Forma_Pago7 = terminalFats.CampoCodigo(96, 0)
                terminal.DatosTerminal.Forma_Pago8 = terminalFats.CampoCodigo(97, 0)
                terminal.DatosTerminal.Forma_Pago9 = terminalFats.CampoCodigo(98, 0)
                terminal.DatosTerminal.Forma_Pago10 = terminalFats.CampoCodigo(99, 0)
                ' The drawer, report and display printers come from fields 86 to 88, and each is
                ' reset to 0 if the save rejects it.
                terminal.DatosTerminal.Impresora_Cajon = terminalFats.CampoCodigo(86, 0)
                terminal.DatosTerminal.Impresora_Informes = terminalFats.CampoCodigo(87, 0)
                terminal.DatosTerminal.Impresora_Display = terminalFats.CampoCodigo(88, 0)
                terminal.DatosTerminal.Descuento = terminalFats.CampoDecimal(123, 0)
                terminal.DatosTerminal.Tipo_Precio_Personal = terminalFats.CampoDecimal(125, 0)
                terminal.DatosTerminal.Camarero_Defecto = terminalFats.CampoCodigo(151, 0)
                terminal.DatosTerminal.Salon_Defecto = terminalFats.CampoCodigo(153, 0)
                ' The salon restrictions are cleared and the terminal is allowed every salon,
                ' whatever the source row holds.
                terminal.DatosTerminal.Salon_Utilizable1 = 0
                terminal.DatosTerminal.Salon_Utilizable2 = 0
                terminal.DatosTerminal.Salon_Utilizable3 = 0
                terminal.DatosTerminal.Salon_Utilizable4 = 0
                terminal.DatosTerminal.Salon_Utilizable5 = 0
                terminal.DatosTerminal.Trabajar_ConTodosLosSalones = True
                terminal.DatosTerminal.MaxiPantalla_Defecto = terminalFats.CampoCodigo(213, 0)
                ' The code is formatted without padding. Terminal 7 gives the series keys 7TB and
                ' 7TM, descriptions starting with T7, and abbreviations T7TB and T7TM.
                Dim codigoTexto As String = terminal.DatosTerminal.Codigo.ToString("0")
                ' Two series are built for every terminal, bar (TB) and table (TM). The bar series
                ' is saved only when a type-0 series row exists. The table series is saved only
                ' when a type-1 row exists and its settings differ from the bar series.
                Dim serieBarra As FiscalRegistry = New FiscalRegistry(True)
                serieBarra.Nuevo(codigoTexto & "TB")
                serieBarra.RowSerie.Descripcion = "T" & codigoTexto & " Facturas Simplificadas"
                serieBarra.RowSerie.Descripcion_Abreviada = "T" & codigoTexto & "TB"
                serieBarra.RowSerie.Tipo_Documento = 0
                ' Both series use the same invoice design and document type 0, start active and
                ' have an empty seller NIF.
                serieBarra.RowSerie.Diseno_Facturas = "TIBMAT040.DIS"
                serieBarra.RowSerie.Serie_Inactiva = False
                serieBarra.RowSerie.VendedorNIF = ""
                Dim serieMesa As FiscalRegistry = New FiscalRegistry(True)
                serieMesa.Nuevo(codigoTexto & "TM")
                serieMesa.RowSerie.Descripcion = "T" & codigoTexto & " Facturas Simplificadas Mesa"
                serieMesa.RowSerie.Descripcion_Abreviada = "T" & codigoTexto & "TM"
                serieMesa.RowSerie.Tipo_Documento = 0
                serieMesa.RowSerie.Diseno_Facturas = "TIBMAT040.DIS"
                serieMesa.RowSerie.Serie_Inactiva = False
                serieMesa.RowSerie.VendedorNIF = ""
                ' When a is True, both document counters restart at 0. Otherwise the bar counter
                ' comes from field 110 and the table counter from field 111.
                If a Then
                    serieBarra.RowSerie.Contador_Documentos = 0
                    serieMesa.RowSerie.Contador_Documentos = 0
                Else
                    serieBarra.RowSerie.Contador_Documentos = terminalFats.CampoDecimal(110, 0)
                    serieMesa.RowSerie.Contador_Documentos = terminalFats.CampoDecimal(111, 0)
                End If
                ' The grouped-ticket counters start at 0 in both cases, whatever a is.
                serieBarra.RowSerie.Contador_TicketsAgrupados = 0
                serieMesa.RowSerie.Contador_TicketsAgrupados = 0
                serieBarra.RowSerie.Serie_Inactiva = False
                serieMesa.RowSerie.Serie_Inactiva = False
                serieBarra.RowSerie.VendedorNIF = ""
                serieMesa.RowSerie.VendedorNIF = ""
                ' If any of these four configuration checks is true, VAT is included on the bar
                ' series. Only otherwise does source field 4 decide. The table series follows the
                ' same rule with field 7.
                If AppConfiguration.abod() OrElse AppConfiguration.aboa() OrElse AppConfiguration.aboe() OrElse AppConfiguration.IsPackageFeatureEnabled() Then
                    serieBarra.RowSerie.Iva_Incluido = True
                Else
                    serieBarra.RowSerie.Iva_Incluido = terminalFats.CampoLogico(4)
                End If
                ' The bar series takes its VAT mode and VAT type from fields 5 and 6. The table
                ' series uses fields 8 and 9.
                serieBarra.RowSerie.IvaGeneral_IvaArticulo = terminalFats.CampoDecimal(5, 0)
                serieBarra.RowSerie.Tipo_Iva = terminalFats.CampoCodigo(6, 0)
                If AppConfiguration.abod() OrElse AppConfiguration.aboa() OrElse AppConfiguration.aboe() OrElse AppConfiguration.IsPackageFeatureEnabled() Then
                    serieMesa.RowSerie.Iva_Incluido = True
                Else
                    serieMesa.RowSerie.Iva_Incluido = terminalFats.CampoLogico(7)
                End If
                serieMesa.RowSerie.IvaGeneral_IvaArticulo = terminalFats.CampoDecimal(8, 0)
                serieMesa.RowSerie.Tipo_Iva = terminalFats.CampoCodigo(9, 0)
                ' Only the type-0 series row triggers the bar save, and after the retry loop that
                ' row takes the bar series code.
                serie = series.FindByTerminalTipoMovimiento(codigoTerminal, 0)
                If serie IsNot Nothing Then
                    ' Each failed save is retried with Tipo_Iva replaced by the generic code 99.
                    ' That is the only column corrected here. The log shows the source code from
                    ' field 6. A save that fails with no Tipo_Iva left to replace logs the series
                    ' as not generated and leaves it unsaved.
                    Do While Not serieBarra.Grabar(False, True, True, True)
                        Dim nombreSerie = serieBarra.RowSerie.Serie
                        If serieBarra.RowSerie.Tipo_Iva = 99 OrElse Not serieBarra.RowSerie.GetColumnsInError.Any(Function(columnaIva) columnaIva.ColumnName = "Tipo_Iva") Then
                            WriteLog(nombreSerie & " no generado. " & serieBarra.CadenaExcepcion, 2)
                            WriteLog(nombreSerie & " no generado. " & serieBarra.CadenaExcepcion, 1)
                            Exit Do
                        End If
                        For Each columna As DataColumn In serieBarra.RowSerie.GetColumnsInError
                            Dim nombreColumna = columna.ColumnName
                            If nombreColumna = "Tipo_Iva" Then
                                serieBarra.RowSerie.Tipo_Iva = 99
                                WriteLog(nombreSerie & " Código de Iva Tickets Barra: " & CStr(terminalFats.CampoCodigo(6, 0)) & " inexistente, se configurará código genérico 99", 1)
                            End If
                        Next
                    Loop
                    ' The code is linked once the loop has ended, either through a successful save
                    ' or through the give-up branch.
                    serie.Serie = serieBarra.RowSerie.Serie
                End If
                serie = series.FindByTerminalTipoMovimiento(codigoTerminal, 1)
                If serie IsNot Nothing Then
                    ' The comparison uses the bar series as it stands after its save loop, so a
                    ' bar Tipo_Iva already replaced by 99 counts. Example: fields 6 and 9 both
                    ' hold the same code, and the save rejects it. Bar now has 99 while table
                    ' still has the source code, so the two differ. The table series is then saved
                    ' on its own and falls back to 99 as well.
                    If serieBarra.RowSerie.Contador_Documentos = serieMesa.RowSerie.Contador_Documentos And serieBarra.RowSerie.Iva_Incluido = serieMesa.RowSerie.Iva_Incluido AndAlso serieBarra.RowSerie.IvaGeneral_IvaArticulo = serieMesa.RowSerie.IvaGeneral_IvaArticulo AndAlso serieBarra.RowSerie.Tipo_Iva = serieMesa.RowSerie.Tipo_Iva Then
                        ' When the settings are equal, the table movement row points at the bar
                        ' series, and serieMesa is never saved.
                        serie.Serie = serieBarra.RowSerie.Serie
                    Else
                        ' This path is used only when the table settings differ from the bar
                        ' settings. The same VAT fallback to 99 applies, and the log quotes source
                        ' field 9. The same failure with no Tipo_Iva left to replace leaves this
                        ' series unsaved.
                        Do While Not serieMesa.Grabar(False, True, True, True)
                            Dim nombreSerie = serieMesa.RowSerie.Serie
                            If serieMesa.RowSerie.Tipo_Iva = 99 OrElse Not serieMesa.RowSerie.GetColumnsInError.Any(Function(columnaIva) columnaIva.ColumnName = "Tipo_Iva") Then
                                WriteLog(nombreSerie & " no generado. " & serieMesa.CadenaExcepcion, 2)
                                WriteLog(nombreSerie & " no generado. " & serieMesa.CadenaExcepcion, 1)
                                Exit Do
                            End If
                            For Each columna As DataColumn In serieMesa.RowSerie.GetColumnsInError
                                Dim nombreColumna = columna.ColumnName
                                If nombreColumna = "Tipo_Iva" Then
                                    serieMesa.RowSerie.Tipo_Iva = 99
                                    WriteLog(nombreSerie & " Código de Iva Tickets Mesa: " & CStr(terminalFats.CampoCodigo(9, 0)) & " inexistente, se configurará código genérico 99", 1)
                                End If
                            Next
                        Loop
                        ' The table movement row takes the code of the separately saved TM series.
                        serie.Serie = serieMesa.RowSerie.Serie
                    End If
                End If
                terminal.DatosTerminal.Desactivar_Combinado_Auto = terminalFats.CampoLogico(12)
                terminal.DatosTerminal.NoDesactivar_Combinado_AL_Cerrar_Ticket = terminalFats.CampoLogico(210)
                terminal.DatosTerminal.Visualizar_Camarero_Comanda = terminalFats.CampoLogico(30)
                terminal.DatosTerminal.Visualizar_Nivel_Comandas = terminalFats.CampoLogico(32)
                terminal.DatosTerminal.CamarerosTerminal_CamarerosGeneral = terminalFats.CampoDecimal(65, 0)
                terminal.DatosTerminal.TipoOrdenacion_Empleados = 1
                ' When field 121 is set, the access system is 1. Otherwise the source value is
                ' shifted up by one, so 0 becomes 1 and 1 becomes 2.
                If terminalFats.CampoLogico(121) Then
                    terminal.DatosTerminal.Sistema_Acsesos = 1
                Else
                    terminal.DatosTerminal.Sistema_Acsesos = terminalFats.CampoDecimal(145, 0) + 1
                End If
                ' Field 116 set gives direct payment mode 2; clear gives 1.
                If terminalFats.CampoLogico(116) Then
                    terminal.DatosTerminal.Pago_Directo = 2
                Else
                    terminal.DatosTerminal.Pago_Directo = 1
                End If
                ' c is matched against the code padded to three digits, so terminal 7 is looked up
                ' as 007. A match makes the Plus profile equal to the terminal code; otherwise it
                ' is 0.
                If c.Contains(terminal.DatosTerminal.Codigo.ToString("000")) Then
                    terminal.DatosTerminal.Perfil_Plus = terminal.DatosTerminal.Codigo
                Else
                    terminal.DatosTerminal.Perfil_Plus = 0
                End If
                terminal.DatosTerminal.Imp_Aviso_Caja1 = terminalFats.CampoDecimal(214, 0)
                terminal.DatosTerminal.Imp_Aviso_Caja2 = terminalFats.CampoDecimal(215, 0)
                terminal.DatosTerminal.Imp_Aviso_Caja3 = terminalFats.CampoDecimal(216, 0)
                terminal.DatosTerminal.Pedir_Comensales = terminalFats.CampoLogico(120)
                terminal.DatosTerminal.Obligatorio_EntrarComensales = False
                ' Source value 2 maps to 1. Source value 1 and any other value map to 2.
                Select Case terminalFats.CampoDecimal(165, 0)
                    Case 1
                        terminal.DatosTerminal.Cantidad_Sola = 2
                    Case 2
                        terminal.DatosTerminal.Cantidad_Sola = 1
                    Case Else
                        terminal.DatosTerminal.Cantidad_Sola = 2
                End Select
                terminal.DatosTerminal.Imprimir_Comprobante_Aparcar = terminalFats.CampoLogico(148)
                ' These settings, and every later one read from parametrosFats, come from the
                ' single shared parameter row, so all terminals get the same values for them.
                terminal.DatosTerminal.Aparca_Tic_Empleado = parametrosFats.CampoLogico(49)
                terminal.DatosTerminal.Coment_Tic_Aparcados = parametrosFats.CampoLogico(68)
                terminal.DatosTerminal.Activar_Menus_Auto = parametrosFats.CampoLogico(35)
                terminal.DatosTerminal.Activar_FastFood_Auto = parametrosFats.CampoLogico(52)
                terminal.DatosTerminal.Enviar_Recaudacion_Cierre_Dia = 0
                terminal.DatosTerminal.Enviar_Recaudacion_PorEmail_AlCierre = 0
                terminal.DatosTerminal.Exportar_Datos_Cierre_Dia = False
                terminal.DatosTerminal.Comentario_Repeticiones_TicFac = parametrosFats.CampoString(55, 0)
                terminal.DatosTerminal.Numero_Max_Repeticiones_TicFac = parametrosFats.CampoDecimal(24, 0)
                terminal.DatosTerminal.Numero_Max_Repeticiones_Justificantes = 3
                terminal.DatosTerminal.Texto_Emision_Comprobante = parametrosFats.CampoString(56, 0)
                terminal.DatosTerminal.Texto_Display_Linea_Inicial1 = terminalFats.CampoString(25, 0)
                terminal.DatosTerminal.Texto_Display_Linea_Inicial2 = terminalFats.CampoString(28, 0)
                terminal.DatosTerminal.Texto_Display_Cortesia_Linea1 = terminalFats.CampoString(31, 0)
                terminal.DatosTerminal.Texto_Display_Cortesia_Linea2 = terminalFats.CampoString(34, 0)
                terminal.DatosTerminal.Texto_Display_Linea_Final1 = terminalFats.CampoString(37, 0)
                terminal.DatosTerminal.Texto_Display_Linea_Final2 = terminalFats.CampoString(40, 0)
                terminal.DatosTerminal.Tiempo_Display_Mensaje_Cortesia = terminalFats.CampoSegundos(50)
                terminal.DatosTerminal.Activar_Fondo_Espera = terminalFats.CampoLogico(24)
                terminal.DatosTerminal.Fondo_Espera_Salon_Imagen = terminalFats.CampoDecimal(21, 0)
                terminal.DatosTerminal.Fondo_Espera_Tiempo_Activacion = terminalFats.CampoMMSS(22)
                ' Only the file name of the source path in field 20 is kept and placed under the
                ' prefix. For example, a path ending in \fondo.jpg becomes @\fondo.jpg. An empty
                ' name stays empty, and any exception from GetName clears the path.
                Try
                    rutaImagen = My.Computer.FileSystem.GetName(terminalFats.CampoString(20, 0))
                    If rutaImagen <> "" Then
                        rutaImagen = prefijoRuta & rutaImagen
                    End If
                Catch ex As Exception
                    rutaImagen = ""
                End Try
                terminal.DatosTerminal.Fondo_Espera_Ruta_Imagen = rutaImagen
                terminal.DatosTerminal.Tiempo_Bloqueo_Automatico = terminalFats.CampoMMSS(52)
                terminal.DatosTerminal.Password_Bloqueo = terminalFats.CampoString(53, 0)
                terminal.DatosTerminal.Activar_Segunda_Pantalla = terminalFats.CampoLogico(44)
                terminal.DatosTerminal.Codigo_Segunda_Pantalla = 0
                terminal.DatosTerminal.Imprimir_Ticket = terminalFats.CampoLogico(113)
                terminal.DatosTerminal.Impresora_Auxiliar = terminalFats.CampoLogico(114)
                terminal.DatosTerminal.Impresion_Cocina_En_Todas_Las_Impresoras = terminalFats.CampoLogico(140)
                terminal.DatosTerminal.Destacar_Articulos_En_Cocina = terminalFats.CampoLogico(141)
                ' For documents with a customer, simplified invoices are allowed, while delivery
                ' notes and invoiced delivery notes are not, whatever the source holds.
                terminal.DatosTerminal.ConCliente_PermitirFacSim = True
                terminal.DatosTerminal.ConCliente_PermitirAlbaran = False
                terminal.DatosTerminal.ConCliente_PermitirFacAlbaran = False
                terminal.DatosTerminal.Recuperar_Empleado_Ultima_Linea = terminalFats.CampoLogico(27)
                terminal.DatosTerminal.Control_Empleados = terminalFats.CampoLogico(45)
                terminal.DatosTerminal.Entrada_Deposito = terminalFats.CampoLogico(11)
                terminal.DatosTerminal.Empleado_Grafico = terminalFats.CampoLogico(47)
                terminal.DatosTerminal.No_Cerrar_Turno_Si_Mesa_Con_Saldo = terminalFats.CampoLogico(146)
                terminal.DatosTerminal.Informes_Nombre_Empresa = terminalFats.CampoString(222, 0)
                terminal.DatosTerminal.Informes_Direccion = terminalFats.CampoString(223, 0)
                terminal.DatosTerminal.Informes_Poblacion = terminalFats.CampoString(224, 0)
                terminal.DatosTerminal.Informes_Nif = terminalFats.CampoString(225, 0)
                terminal.DatosTerminal.Actualizar_Almacen_En_Cierre = parametrosFats.CampoLogico(36)
                terminal.DatosTerminal.Apagar_Ordenador = parametrosFats.CampoDecimal(75, 0)
                terminal.DatosTerminal.Enviar_Datos_Por_Red_AlCierre = parametrosFats.CampoLogico(126)
                terminal.DatosTerminal.Enviar_Datos_Comunicaciones_Cierre = False
                terminal.DatosTerminal.Informes_Codigo_Desc = terminalFats.CampoDecimal(119, 0)
                terminal.DatosTerminal.Hora_Informes = terminalFats.CampoLogico(26)
                terminal.DatosTerminal.Numeracion_Informes = terminalFats.CampoDecimal(217, 0)
                terminal.DatosTerminal.Tipo_Precio_Entradas = terminalFats.CampoDecimal(14, 0)
                ' Source values 2 and 3 both map to grouping 3. Value 1 and any other value map to
                ' 1.
                Select Case terminalFats.CampoDecimal(149, 0)
                    Case 1
                        terminal.DatosTerminal.Tipo_Agrupacion = 1
                    Case 2
                        terminal.DatosTerminal.Tipo_Agrupacion = 3
                    Case 3
                        terminal.DatosTerminal.Tipo_Agrupacion = 3
                    Case Else
                        terminal.DatosTerminal.Tipo_Agrupacion = 1
                End Select
                terminal.DatosTerminal.Tipo_Precio_SDO = terminalFats.CampoDecimal(63, 1)
                terminal.DatosTerminal.Forma_Pago_Directo_Tarjeta = terminalFats.CampoCodigo(82, 0)
                terminal.DatosTerminal.TipoOrdenacion_ImpAux = 0
                Dim contadorTurnos As Integer = 0
                _progressCallback?.Invoke("Importando precios de barra para el Terminal " & CStr(terminalFats.CampoCodigo(1, 0)) & "...")
                Dim filasTurnos() As DataRow = turnos.Select()
                Dim indiceTurno As Integer
                ' One price row is built per shift. The price type is field 124 when it lies
                ' between 1 and 5, and 1 otherwise, so 3 stays 3 while 0 or 7 become 1. A row with
                ' errors is logged and left out, so that shift gets no price row for this
                ' terminal.
                For indiceTurno = 0 To filasTurnos.Length - 1
                    turno = filasTurnos(indiceTurno)
                    tipoPrecio = terminal.Lin(1).NewRow
                    tipoPrecio.Codigo = terminalFats.CampoCodigo(1, 0)
                    contadorTurnos += 1
                    tipoPrecio.Turno = turno.Codigo
                    If terminalFats.CampoDecimal(124, 0) < 1 OrElse terminalFats.CampoDecimal(124, 0) > 5 Then
                        tipoPrecio.Tipo_Precio = 1
                    Else
                        tipoPrecio.Tipo_Precio = terminalFats.CampoDecimal(124, 0)
                    End If
                    tipoPrecio.Hora_Feliz = False
                    If tipoPrecio.HasErrors Then
                        WriteLog("Error Precios por Turno", 2)
                    Else
                        terminal.Lin(1).Rows.Add(tipoPrecio)
                    End If
                Next
                ' From here to the auxiliary printers, the terminal receives fixed values that do
                ' not depend on any source row.
                terminal.DatosTerminal.Codigo_Comunicaciones = 0
                terminal.DatosTerminal.Codigo_TerminalComunicaciones = 0
                terminal.DatosTerminal.Direccion_Mail_Propio = ""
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
                ' Every day's opening and closing hour is set to the same value: today's date at
                ' midnight.
                terminal.DatosTerminal.Lunes_HoraInicial = DateTime.Today
                terminal.DatosTerminal.Lunes_horaFinal = DateTime.Today
                terminal.DatosTerminal.Martes_HoraInicial = DateTime.Today
                terminal.DatosTerminal.Martes_HoraFinal = DateTime.Today
                terminal.DatosTerminal.Miercoles_HoraInicial = DateTime.Today
                terminal.DatosTerminal.Miercoles_HoraFinal = DateTime.Today
                terminal.DatosTerminal.Jueves_HoraInicial = DateTime.Today
                terminal.DatosTerminal.Jueves_HoraFinal = DateTime.Today
                terminal.DatosTerminal.Viernes_HoraInicial = DateTime.Today
                terminal.DatosTerminal.Viernes_HoraFinal = DateTime.Today
                terminal.DatosTerminal.Sabado_HoraInicial = DateTime.Today
                terminal.DatosTerminal.Sabado_HoraFinal = DateTime.Today
                terminal.DatosTerminal.Domingo_HoraInicial = DateTime.Today
                terminal.DatosTerminal.Domingo_HoraFinal = DateTime.Today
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
                terminal.DatosTerminal.Diseno_ChequeRegalo = "CHRDRV080.DIS"
                terminal.DatosTerminal.DevoluIVA = False
                terminal.DatosTerminal.Impresora_Pedidos_Almacen = 0
                terminal.DatosTerminal.Forzar_Cliente_Empleado = False
                terminal.DatosTerminal.AvisarSiClienteConTicketsPendientes = False
                terminal.DatosTerminal.Impresora_DocumentosGestion = 0
                terminal.DatosTerminal.BorrarDisplayDespuesDeTicket = False
                terminal.DatosTerminal.Opcion_AnularApuntesCaja = 1
                terminal.DatosTerminal.Vending_TipoCierre = 0
                terminal.DatosTerminal.Vending_HoraCierreAutomatico = zSQL.FechaMinima()
                terminal.DatosTerminal.Diseno_Encargos = "ENCMAT040.DIS"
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
                terminal.DatosTerminal.Pedir_Cod_Informativo = False
                terminal.DatosTerminal.Asignar_CPCli_A_CodInformativo = False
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
                Dim linea As Integer = 0
                For campo = 177 To 185
                    If terminalFats.CampoCodigo(campo, 0) <> 0 Then
                        linea += 1
                        Dim impresoraAux As DsTerminales.Terminales_Impresoras_AuxiliaresRow = terminal.Lin(3).NewRow
                        impresoraAux.Codigo = terminalFats.CampoCodigo(1, 0)
                        impresoraAux.Salon = 0
                        impresoraAux.Tipo = 0
                        impresoraAux.Linea = linea
                        impresoraAux.Descripcion = "IMPRESORA AUX" & linea
                        ' Code 50 marks a kitchen monitor rather than a printer. The row gets no
                        ' printer code and no design, and the monitor route comes from the field
                        ' nine places later, so slot 177 reads field 186.
                        If terminalFats.CampoCodigo(campo, 0) = 50 Then
                            impresoraAux.Codigo_Impresora = 0
                            impresoraAux.Diseno = ""
                            impresoraAux.Ruta_Monitor_Cocina = terminalFats.CampoString(campo + 9, 0)
                        Else
                            impresoraAux.Codigo_Impresora = terminalFats.CampoCodigo(campo, 0)
                            impresoraAux.Diseno = "COCMAT040.DIS"
                            impresoraAux.Ruta_Monitor_Cocina = ""
                        End If
                        ' A row with errors is logged and dropped, but its line number has already
                        ' been used, so the later slots keep their positions.
                        If impresoraAux.HasErrors Then
                            WriteLog("Error Impresoras Auxiliares", 2)
                        Else
                            terminal.Lin(3).Rows.Add(impresoraAux)
                        End If
                    Else
                        ' An empty slot still gets a placeholder row with printer 0, keeping the
                        ' nine line numbers contiguous.
                        linea += 1
                        Dim impresoraAux As DsTerminales.Terminales_Impresoras_AuxiliaresRow = terminal.Lin(3).NewRow
                        impresoraAux.Codigo = terminalFats.CampoCodigo(1, 0)
                        impresoraAux.Salon = 0
                        impresoraAux.Tipo = 0
                        impresoraAux.Linea = linea
                        impresoraAux.Descripcion = "IMPRESORA AUX" & linea
                        impresoraAux.Codigo_Impresora = 0
                        impresoraAux.Diseno = ""
                        impresoraAux.Ruta_Monitor_Cocina = ""
                        If impresoraAux.HasErrors Then
                            WriteLog("Error Impresoras Auxiliares", 2)
                        Else
                            terminal.Lin(3).Rows.Add(impresoraAux)
                        End If
                    End If
                Next
                ' Every salon in the salon table, not only the default one, builds nine rows for
                ' this terminal. A terminal with three salons gets 9 + 27 = 36 auxiliary printer
                ' rows.
                Dim filasSalones() As DataRow = tablaSalones.Select()
                Dim indiceSalon As Integer
                For indiceSalon = 0 To filasSalones.Length - 1
                    filaSalon = filasSalones(indiceSalon)
                    salonFats.Enlazar(filaSalon)
                    ' Numbering restarts at 1 for each salon, so the same Linea values repeat
                    ' under each Salon code. Salon slots are fields 7 to 15 of the salon row.
                    linea = 0
                    For campo = 7 To 15
                        If salonFats.CampoCodigo(campo, 0) <> 0 Then
                            linea += 1
                            Dim impresoraAux As DsTerminales.Terminales_Impresoras_AuxiliaresRow = terminal.Lin(3).NewRow
                            impresoraAux.Codigo = terminalFats.CampoCodigo(1, 0)
                            impresoraAux.Salon = salonFats.CampoCodigo(1, 0)
                            impresoraAux.Tipo = 1
                            impresoraAux.Linea = linea
                            ' The slot's code is looked up as a printer, including code 50. If it
                            ' is found, the label stays generic unless the printer name is longer
                            ' than 20 characters, in which case the first 20 characters are used.
                            ' If it is not found, the label is Generica Cocina.
                            If impresora.Leer(salonFats.CampoCodigo(campo, 0)) Then
                                impresoraAux.Descripcion = "IMPRESORA AUX" & linea
                                If impresora.Impresora.Nombre.Length > 20 Then
                                    impresoraAux.Descripcion = impresora.Impresora.Nombre.Substring(0, 20)
                                End If
                            Else
                                impresoraAux.Descripcion = "Generica Cocina"
                            End If
                            ' As at terminal level, 50 means a kitchen monitor, but here the route
                            ' is ten fields later: slot 7 reads field 17 and slot 15 reads field
                            ' 25.
                            If salonFats.CampoCodigo(campo, 0) = 50 Then
                                impresoraAux.Codigo_Impresora = 0
                                impresoraAux.Diseno = ""
                                impresoraAux.Ruta_Monitor_Cocina = salonFats.CampoString(campo + 10, 0)
                            Else
                                impresoraAux.Codigo_Impresora = salonFats.CampoCodigo(campo, 0)
                                impresoraAux.Diseno = "COCMAT040.DIS"
                                impresoraAux.Ruta_Monitor_Cocina = ""
                            End If
                            If impresoraAux.HasErrors Then
                                WriteLog("Error Impresoras Auxiliares", 2)
                            Else
                                terminal.Lin(3).Rows.Add(impresoraAux)
                            End If
                        Else
                            ' Empty salon slots also produce placeholder rows with printer 0.
                            linea += 1
                            Dim impresoraAux As DsTerminales.Terminales_Impresoras_AuxiliaresRow = terminal.Lin(3).NewRow
                            impresoraAux.Codigo = terminalFats.CampoCodigo(1, 0)
                            impresoraAux.Salon = salonFats.CampoCodigo(1, 0)
                            impresoraAux.Tipo = 1
                            impresoraAux.Linea = linea
                            impresoraAux.Descripcion = "IMPRESORA AUX" & linea
                            impresoraAux.Codigo_Impresora = 0
                            impresoraAux.Diseno = ""
                            impresoraAux.Ruta_Monitor_Cocina = ""
                            If impresoraAux.HasErrors Then
                                WriteLog("Error Impresoras Auxiliares", 2)
                            Else
                                terminal.Lin(3).Rows.Add(impresoraAux)
                            End If
                        End If
                    Next
                Next
                Dim lineaEmpleado As Integer = 0
                For campo = 66 To 81
                    If terminalFats.CampoCodigo(campo, 0) <> 0 Then
                        lineaEmpleado += 1
                        Dim empleado As DsTerminales.TerminalesEmpleadosRow = terminal.Lin(4).NewRow
                        empleado.Codigo = terminalFats.CampoCodigo(1, 0)
                        empleado.Linea = lineaEmpleado
                        empleado.Empleado = terminalFats.CampoCodigo(campo, 0)
                        ' A row with errors is logged and dropped after its line number has been
                        ' used, which leaves a gap in the numbering.
                        If empleado.HasErrors Then
                            WriteLog("Error Empleados por terminal", 2)
                        Else
                            terminal.Lin(4).Rows.Add(empleado)
                        End If
                    End If
                Next
                ' Each failed save is retried after replacing the rejected references with
                ' fallbacks. Warehouse, local and the first payment method become the generic code
                ' 99, while payment methods 2 to 10 and the drawer, report and display printers
                ' become 0. The log quotes the original source field, not the value currently in
                ' the row. A failed save with no header or series column in error has nothing to
                ' replace, so the terminal is logged as not generated and left unsaved.
                Dim ColumnasSustituidas As New List(Of String)
                ' ColumnasSustituidas is created inside the terminal loop, so each terminal starts
                ' with no replaced columns recorded.
                Do While Not terminal.Grabar(False, True, True, True)
                    Dim textoTerminal = "Terminal " & CStr(terminalFats.CampoCodigo(1, 0))
                    If terminal.DatosTerminal.GetColumnsInError.Length = 0 AndAlso Not terminal.Lin(5).HasErrors Then
                        WriteLog(textoTerminal & " no generado. " & terminal.CadenaExcepcion, 2)
                        WriteLog(textoTerminal & " no generado. " & terminal.CadenaExcepcion, 1)
                        Exit Do
                    End If
                    For Each columnaError As DataColumn In terminal.DatosTerminal.GetColumnsInError
                        ' A column still rejected after its replacement is handled as one without a known
                        ' replacement.
                        Dim nombreError = If(ColumnasSustituidas.Contains(columnaError.ColumnName), "", columnaError.ColumnName)
                        ' The name is recorded every time. If Almacen_Salida is rejected again
                        ' after being set to 99, its empty name falls to Case Else, which logs the
                        ' column and stops the retries for this terminal.
                        ColumnasSustituidas.Add(columnaError.ColumnName)
                        Select Case nombreError
                            Case "Almacen_Salida"
                                terminal.DatosTerminal.Almacen_Salida = 99
                                WriteLog(textoTerminal & " Código de Almacen: " & CStr(terminalFats.CampoCodigo(138, 0)) & " inexistente. Se configurará código genérico 99", 1)
                            Case "Codigo_Local"
                                terminal.DatosTerminal.Codigo_Local = 99
                                WriteLog(textoTerminal & " Código de local: " & CStr(terminalFats.CampoCodigo(137, 0)) & " inexistente, se configurará código de local genérico 99", 1)
                            Case "Forma_Pago1"
                                terminal.DatosTerminal.Forma_Pago1 = 99
                                WriteLog(textoTerminal & " Forma de Pago: " & CStr(terminalFats.CampoCodigo(90, 0)) & " inexistente. Se configurará código genérico 99", 1)
                            Case "Forma_Pago2"
                                terminal.DatosTerminal.Forma_Pago2 = 0
                                WriteLog(textoTerminal & " Forma de Pago: " & CStr(terminalFats.CampoCodigo(91, 0)) & " inexistente. Se omitirá", 1)
                            Case "Forma_Pago3"
                                terminal.DatosTerminal.Forma_Pago3 = 0
                                WriteLog(textoTerminal & " Forma de Pago: " & CStr(terminalFats.CampoCodigo(92, 0)) & " inexistente. Se omitirá", 1)
                            Case "Forma_Pago4"
                                terminal.DatosTerminal.Forma_Pago4 = 0
                                WriteLog(textoTerminal & " Forma de Pago: " & CStr(terminalFats.CampoCodigo(93, 0)) & " inexistente. Se omitirá", 1)
                            Case "Forma_Pago5"
                                terminal.DatosTerminal.Forma_Pago5 = 0
                                WriteLog(textoTerminal & " Forma de Pago: " & CStr(terminalFats.CampoCodigo(94, 0)) & " inexistente. Se omitirá", 1)
                            Case "Forma_Pago6"
                                terminal.DatosTerminal.Forma_Pago6 = 0
                                WriteLog(textoTerminal & " Forma de Pago: " & CStr(terminalFats.CampoCodigo(95, 0)) & " inexistente. Se omitirá", 1)
                            Case "Forma_Pago7"
                                terminal.DatosTerminal.Forma_Pago7 = 0
                                WriteLog(textoTerminal & " Forma de Pago: " & CStr(terminalFats.CampoCodigo(96, 0)) & " inexistente. Se omitirá", 1)
                            Case "Forma_Pago8"
                                terminal.DatosTerminal.Forma_Pago8 = 0
                                WriteLog(textoTerminal & " Forma de Pago: " & CStr(terminalFats.CampoCodigo(97, 0)) & " inexistente. Se omitirá", 1)
                            Case "Forma_Pago9"
                                terminal.DatosTerminal.Forma_Pago9 = 0
                                WriteLog(textoTerminal & " Forma de Pago: " & CStr(terminalFats.CampoCodigo(98, 0)) & " inexistente. Se omitirá", 1)
                            Case "Forma_Pago10"
                                terminal.DatosTerminal.Forma_Pago10 = 0
                                WriteLog(textoTerminal & " Forma de Pago: " & CStr(terminalFats.CampoCodigo(99, 0)) & " inexistente. Se omitirá", 1)
                            Case "Impresora_Cajon"
                                terminal.DatosTerminal.Impresora_Cajon = 0
                                WriteLog(textoTerminal & " Impresora " & CStr(terminalFats.CampoCodigo(86, 0)) & " inexistente. Se omitirá", 1)
                            Case "Impresora_Informes"
                                terminal.DatosTerminal.Impresora_Informes = 0
                                WriteLog(textoTerminal & " Impresora " & CStr(terminalFats.CampoCodigo(87, 0)) & " inexistente. Se omitirá", 1)
                            Case "Impresora_Display"
                                terminal.DatosTerminal.Impresora_Display = 0
                                WriteLog(textoTerminal & " Impresora " & CStr(terminalFats.CampoCodigo(88, 0)) & " inexistente. Se omitirá", 1)
                            Case Else
                                ' Exit Do here leaves both the For Each and the retry loop. The
                                ' terminal stays unsaved, and the outer loop moves on to the next
                                ' source row.
                                Dim mensaje = $"Tabla {columnaError.Table.TableName} código {terminalFats.CampoCodigo(1, 0)} no generado. Error en columna {columnaError.ColumnName}: {terminal.CadenaExcepcion}"
                                WriteLog(mensaje, 2)
                                WriteLog(mensaje, 1)
                                Exit Do
                        End Select
                    Next
                    ' A series row whose printer is rejected has that printer set to 0. The
                    ' message is written before the reset so that the log shows the code that was
                    ' rejected. Any other rejected series column has no fallback and leaves the
                    ' terminal unsaved, as a header column without one does.
                    If terminal.Lin(5).HasErrors Then
                        For Each filaSerie As DsTerminales.TerminalesSeriesRow In terminal.Lin(5).Select()
                            For Each columnaSerie As DataColumn In filaSerie.GetColumnsInError
                                Dim nombreColumnaSerie = columnaSerie.ColumnName
                                Select Case nombreColumnaSerie
                                    Case "Impresora"
                                        WriteLog(textoTerminal & " Impresora " & CStr(filaSerie.Impresora) & " inexistente. Se omitirá", 1)
                                        filaSerie.Impresora = 0
                                    Case Else
                                        Dim mensaje = $"Tabla {columnaSerie.Table.TableName} código {terminalFats.CampoCodigo(1, 0)} no generado. Error en columna {columnaSerie.ColumnName}: {terminal.CadenaExcepcion}"
                                        WriteLog(mensaje, 2)
                                        WriteLog(mensaje, 1)
                                        Exit Do
                                End Select
                            Next
                        Next
                    End If
                Loop
            Next
            ' Reached once every terminal row has been processed, whether or not each one was
            ' saved. Failures on single terminals appear only in the log.
            Return ""
        End If
    End Function
End Class
