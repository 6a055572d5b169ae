' Sets the display text of the settings form's controls at run time. TraducirFormulario overrides
' the hook inherited from zFormBase. It first runs the base version, then gives each tab, group
' box, label, check box, button and option-set item the text that Traducs.Traducs.Traduc returns
' for a numeric text id. Option-set items are reached by position, so the captions depend on the
' item order the controls already hold. Some captions get a fixed suffix, such as a number, a
' percent sign or a fraction, and the last three are plain literals. The method reads no settings
' and writes only Text and DisplayText properties.
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatos
Imports Perifericos

Partial Public Class PosSettingsForm2
    Inherits zFormBase

#Region " Código generado por el Diseñador de Windows Forms "
    ''' <summary>
    ''' Overrides the overridable member of zFormBase, so a call made through the base type reaches
    ''' this version and then runs the base logic through MyBase.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        ' The base call comes first so that its captions are in place before this method runs. Any
        ' control that both versions touch ends up with the text set below; calling the base last
        ' would let its text win instead.
        MyBase.TraducirFormulario()
        ' Tabs are looked up by key string, not by position, so a tab key renamed in the designer
        ' must be renamed here too.
        Me.MainTabs.Tabs("Generalidades").Text = Traducs.Traducs.Traduc(2012)
        Me.MainTabs.Tabs("Facturas").Text = Traducs.Traducs.Traduc(1224)
        ' The numbered parameter tabs share id 2067 and differ only by the appended digit. For
        ' example, the text for 2067 followed by " 3" gives the third caption.
        Me.MainTabs.Tabs("Param1").Text = Traducs.Traducs.Traduc(2067) + " 1"
        Me.MainTabs.Tabs("Param2").Text = Traducs.Traducs.Traduc(2067) + " 2"
        Me.MainTabs.Tabs("Param3").Text = Traducs.Traducs.Traduc(2067) + " 3"
        Me.MainTabs.Tabs("Param4").Text = Traducs.Traducs.Traduc(2067) + " 4"
        Me.MainTabs.Tabs("Param5").Text = Traducs.Traducs.Traduc(2067) + " 5"
        ' The keys Param7 and Param8 are labelled 6 and 7, so the shown number follows this
        ' sequence rather than the digit in the key. Param6 gets its own id, 1969, two lines down.
        Me.MainTabs.Tabs("Param7").Text = Traducs.Traducs.Traduc(2067) + " 6"
        Me.MainTabs.Tabs("Param8").Text = Traducs.Traducs.Traduc(2067) + " 7"
        Me.MainTabs.Tabs("Param6").Text = Traducs.Traducs.Traduc(1969)

        ' Option-set items are addressed by index: Items(0) gets id 2105 and Items(1) gets id
        ' 2104. Reordering or removing items in the control shifts these captions onto different
        ' choices.
        Me.AlRecuperar_TicAparcado.Items(0).DisplayText = Traducs.Traducs.Traduc(2105)
        Me.AlRecuperar_TicAparcado.Items(1).DisplayText = Traducs.Traducs.Traduc(2104)

        ' Four items are captioned, at indices 0 to 3. The third uses id 15771, far from the
        ' 2063–2066 range of the others, so each id here has to be checked on its own rather than
        ' assumed consecutive.
        Me.Pago_Directo.Items(0).DisplayText = Traducs.Traducs.Traduc(2066)
        Me.Pago_Directo.Items(1).DisplayText = Traducs.Traducs.Traduc(2063)
        Me.Pago_Directo.Items(2).DisplayText = Traducs.Traducs.Traduc(15771)
        Me.Pago_Directo.Items(3).DisplayText = Traducs.Traducs.Traduc(2065)
        ' A plain label caption sits between two option sets; the order of these assignments has
        ' no effect on the result, because each line writes a different control.
        Me.StatusLabel.Text = Traducs.Traducs.Traduc(1999)
        ' Three choices, indices 0 to 2. The control name is used as it stands in the form.
        Me.Sistema_Acsesos.Items(0).DisplayText = Traducs.Traducs.Traduc(2664)
        Me.Sistema_Acsesos.Items(1).DisplayText = Traducs.Traducs.Traduc(2665)
        Me.Sistema_Acsesos.Items(2).DisplayText = Traducs.Traducs.Traduc(1945)

        ' Cantidad_Sola has two captioned items, and Peticion_Cambio below has three; both rely on
        ' the same positional order as the sets above.
        Me.Cantidad_Sola.Items(0).DisplayText = Traducs.Traducs.Traduc(1961)
        Me.Cantidad_Sola.Items(1).DisplayText = Traducs.Traducs.Traduc(1962)
        Me.Peticion_Cambio.Items(0).DisplayText = Traducs.Traducs.Traduc(2671)
        Me.Peticion_Cambio.Items(1).DisplayText = Traducs.Traducs.Traduc(2670)
        Me.Peticion_Cambio.Items(2).DisplayText = Traducs.Traducs.Traduc(2672)

        ' Like Peticion_Cambio above, this option set has three items with three separate ids.
        Me.Peticion_Cambio_Mesas.Items(0).DisplayText = Traducs.Traducs.Traduc(2088)
        Me.Peticion_Cambio_Mesas.Items(1).DisplayText = Traducs.Traducs.Traduc(2087)
        Me.Peticion_Cambio_Mesas.Items(2).DisplayText = Traducs.Traducs.Traduc(2090)
        ' Modo_Balanza items 1 and 2 take ids 2177 and 2176, in descending order, so the ids do
        ' not follow item position.
        Me.Modo_Balanza.Items(0).DisplayText = Traducs.Traducs.Traduc(2169)
        Me.Modo_Balanza.Items(1).DisplayText = Traducs.Traducs.Traduc(2177)
        Me.Modo_Balanza.Items(2).DisplayText = Traducs.Traducs.Traduc(2176)
        Me.Apagar_Ordenador.Items(0).DisplayText = Traducs.Traducs.Traduc(2044)
        Me.Apagar_Ordenador.Items(1).DisplayText = Traducs.Traducs.Traduc(2101)
        Me.Apagar_Ordenador.Items(2).DisplayText = Traducs.Traducs.Traduc(1956)
        ' Two check-box captions sit among the option sets; Text on these controls is the caption
        ' beside the box, not a stored setting.
        Me.Optimizar_Zoom_Articulos_Grandes.Text = Traducs.Traducs.Traduc(22039)
        Me.Optimizar_Zoom_Categorias_Grandes.Text = Traducs.Traducs.Traduc(22040)
        ' Three background choices at indices 0 to 2, then two choices for
        ' Tipo_Impresion_Informes.
        Me.Fondo_Espera_Salon_Imagen.Items(0).DisplayText = Traducs.Traducs.Traduc(804)
        Me.Fondo_Espera_Salon_Imagen.Items(1).DisplayText = Traducs.Traducs.Traduc(2014)
        Me.Fondo_Espera_Salon_Imagen.Items(2).DisplayText = Traducs.Traducs.Traduc(22030)
        Me.Tipo_Impresion_Informes.Items(0).DisplayText = Traducs.Traducs.Traduc(1233)
        Me.Tipo_Impresion_Informes.Items(1).DisplayText = Traducs.Traducs.Traduc(1232)

        ' Four grouping choices; ids 2022 and 2023 come before 2020 and 2021, so item order and id
        ' order differ here as well.
        Me.Tipo_Agrupacion.Items(0).DisplayText = Traducs.Traducs.Traduc(2022)
        Me.Tipo_Agrupacion.Items(1).DisplayText = Traducs.Traducs.Traduc(2023)
        Me.Tipo_Agrupacion.Items(2).DisplayText = Traducs.Traducs.Traduc(2020)
        Me.Tipo_Agrupacion.Items(3).DisplayText = Traducs.Traducs.Traduc(2021)
        Me.Informes_Codigo_Desc.Items(0).DisplayText = Traducs.Traducs.Traduc(1240)
        Me.Informes_Codigo_Desc.Items(1).DisplayText = Traducs.Traducs.Traduc(1241)

        ' From here most lines set a single control's Text. Group boxes, labels and check boxes
        ' all expose Text, so the same pattern covers them all.
        Me.DevoluIVA.Text = Traducs.Traducs.Traduc(1946)
        Me.Activar_Diseno_Barra.Text = Traducs.Traducs.Traduc(2666)
        Me.Activar_FastFood_Auto.Text = Traducs.Traducs.Traduc(1948)
        Me.Activar_Fondo_Espera.Text = Traducs.Traducs.Traduc(1949)
        Me.Activar_Menus_Auto.Text = Traducs.Traducs.Traduc(1950)
        Me.Activar_Segunda_Pantalla.Text = Traducs.Traducs.Traduc(1951)
        Me.Actualizar_Almacen_En_Cierre.Text = Traducs.Traducs.Traduc(1952)
        Me.ReferenceLabel.Text = Traducs.Traducs.Traduc(1953)
        Me.LblAlmacen_Salida.Text = Traducs.Traducs.Traduc(1954)
        Me.ShutdownGroup.Text = Traducs.Traducs.Traduc(1955)
        Me.GroupBoxImpresion.Text = Traducs.Traducs.Traduc(1958)
        Me.GroupBox30.Text = Traducs.Traducs.Traduc(1959)
        ' Id 1616 is used again for item 2 of OpcionParaCerrarAlCobrar further down, so both show
        ' the same text.
        Me.Cerrar_Sin_Imprimir.Text = Traducs.Traducs.Traduc(1616)
        Me.VisualizarOpcion_EnviosEmail.Text = Traducs.Traducs.Traduc(20227)

        ' Ids as low as 1, 4 and 9 appear among the much larger ones, so this form draws on a
        ' shared pool of texts rather than a block of its own.
        Me.LblCodigo.Text = Traducs.Traducs.Traduc(1)
        Me.ComunicacionesCaption.Text = Traducs.Traducs.Traduc(2167)
        Me.Label2.Text = Traducs.Traducs.Traduc(1965)
        Me.LblCodigo_Local.Text = Traducs.Traducs.Traduc(1966)
        Me.GroupBox22.Text = Traducs.Traducs.Traduc(1192)
        Me.LblComentario_Repeticiones_TicFac.Text = Traducs.Traducs.Traduc(2667)
        Me.Coment_Tic_Aparcados.Text = Traducs.Traducs.Traduc(1968)
        Me.GroupBox6.Text = Traducs.Traducs.Traduc(1970)
        Me.Label11.Text = Traducs.Traducs.Traduc(1971)
        Me.Control_Empleados.Text = Traducs.Traducs.Traduc(1972)
        Me.Depar_Defecto_SuplementosLabel.Text = Traducs.Traducs.Traduc(1973)
        Me.Desactivar_Combinado_Auto.Text = Traducs.Traducs.Traduc(1974)
        Me.LblDescripcion.Text = Traducs.Traducs.Traduc(51)
        ' The percent sign is appended outside the lookup, so it follows whatever text id 1723
        ' returns, giving "<text> %".
        Me.LblDescuento.Text = Traducs.Traducs.Traduc(1723) + " %"
        Me.LblInformes_Direccion.Text = Traducs.Traducs.Traduc(4)
        Me.Label9.Text = Traducs.Traducs.Traduc(1976)
        Me.Label10.Text = Traducs.Traducs.Traduc(1977)
        Me.ReferenceHelpLabel.Text = Traducs.Traducs.Traduc(1982)
        Me.DesignBarLabel.Text = Traducs.Traducs.Traduc(2668)
        Me.GroupBox5.Text = Traducs.Traducs.Traduc(901)
        Me.Empleado_Grafico.Text = Traducs.Traducs.Traduc(1989)
        Me.LblCamarero_Defecto.Text = Traducs.Traducs.Traduc(1990)
        Me.GroupBox1.Text = Traducs.Traducs.Traduc(1991)
        Me.Entrada_Deposito.Text = Traducs.Traducs.Traduc(1992)
        Me.Enviar_Datos_Comunicaciones_Cierre.Text = Traducs.Traducs.Traduc(1993)
        ' The day-close and shift-close variants take ids 1993/1994 and 17588/17589, so the shift
        ' captions sit far from their day counterparts.
        Me.Enviar_Datos_Comunicaciones_Cierre_Turno.Text = Traducs.Traducs.Traduc(17588)
        Me.Enviar_Datos_Por_Red_AlCierre.Text = Traducs.Traducs.Traduc(1994)
        Me.Enviar_Datos_Red_Cierre_Turno.Text = Traducs.Traducs.Traduc(17589)
        Me.Label16.Text = Traducs.Traducs.Traduc(15406)
        Me.Label17.Text = Traducs.Traducs.Traduc(15407)
        ' Both collection-sending option sets use id 15408 for item 0, so their first choices read
        ' the same. The first set has three captioned items and the e-mail set has two.
        Me.Enviar_Recaudacion_Cierre_Dia.Items(0).DisplayText = Traducs.Traducs.Traduc(15408)
        Me.Enviar_Recaudacion_Cierre_Dia.Items(1).DisplayText = Traducs.Traducs.Traduc(15409)
        Me.Enviar_Recaudacion_Cierre_Dia.Items(2).DisplayText = Traducs.Traducs.Traduc(15410)
        Me.Enviar_Recaudacion_PorEmail_AlCierre.Items(0).DisplayText = Traducs.Traducs.Traduc(15408)
        Me.Enviar_Recaudacion_PorEmail_AlCierre.Items(1).DisplayText = Traducs.Traducs.Traduc(20434)

        Me.GroupBox4.Text = Traducs.Traducs.Traduc(1997)
        Me.Exportar_Datos_Cierre_Dia.Text = Traducs.Traducs.Traduc(1998)
        Me.GroupBox28.Text = Traducs.Traducs.Traduc(2001)
        Me.GroupBox10.Text = Traducs.Traducs.Traduc(71)
        ' The literal " 1/10" is appended to id 71, the same id that GroupBox10 receives one line
        ' above.
        Me.LblForma_Pago1.Text = Traducs.Traducs.Traduc(71) + " 1/10"
        Me.Hora_Informes.Text = Traducs.Traducs.Traduc(1229)
        Me.Empleados_Solo_Con_Dispositivo.Text = Traducs.Traducs.Traduc(2013)
        ' Three numbered labels each get their own id (2016, 2017, 2018) rather than a shared id
        ' plus a suffix.
        Me.LblImp_Aviso_Caja1.Text = Traducs.Traducs.Traduc(2016)
        Me.LblImp_Aviso_Caja2.Text = Traducs.Traducs.Traduc(2017)
        Me.LblImp_Aviso_Caja3.Text = Traducs.Traducs.Traduc(2018)
        Me.ReceiptEmissionGroup.Text = Traducs.Traducs.Traduc(2019)
        Me.LblImpresora_Cajon.Text = Traducs.Traducs.Traduc(1234)
        Me.LblImpresora_Comprobante_Tic.Text = Traducs.Traducs.Traduc(2025)
        Me.Impresora_Comprobante_Tic_AparcLabel.Text = Traducs.Traducs.Traduc(2026)
        Me.LblImpresora_Display.Text = Traducs.Traducs.Traduc(2027)
        Me.LblImpresora_Informes.Text = Traducs.Traducs.Traduc(1235)
        Me.Label22.Text = Traducs.Traducs.Traduc(2030)
        Me.Imprimir_Comprobante_Aparcar.Text = Traducs.Traducs.Traduc(2033)
        Me.Imprimir_Ticket.Text = Traducs.Traducs.Traduc(2034)
        Me.Mantener_PrecioManual_Barra.Text = Traducs.Traducs.Traduc(2669)
        Me.Mantener_PrecioManual_Salon.Text = Traducs.Traducs.Traduc(2038)
        Me.LblMaxiPantalla_Defecto.Text = Traducs.Traducs.Traduc(2039)
        Me.GroupBox8.Text = Traducs.Traducs.Traduc(2175)
        Me.LblMotivo_Regularizacion.Text = Traducs.Traducs.Traduc(2042)
        Me.LblInformes_Nif.Text = Traducs.Traducs.Traduc(393)
        ' The shift-close check boxes here pair with the day-close ones near the end of the
        ' method, ids 23068 and 23067.
        Me.No_Cerrar_Turno_Si_Mesa_Con_Saldo.Text = Traducs.Traducs.Traduc(2045)
        Me.No_Cerrar_Turno_Si_Tickets_Aparcados.Text = Traducs.Traducs.Traduc(2046)
        Me.NoDesactivar_Combinado_AL_Cerrar_Ticket.Text = Traducs.Traducs.Traduc(2047)
        Me.No_Permitir_Cambio_Empleado_Por_Operacion.Text = Traducs.Traducs.Traduc(2048)

        Me.LblReferencia_TicAparcado.Text = Traducs.Traducs.Traduc(2049)
        Me.GroupBox3.Text = Traducs.Traducs.Traduc(2050)
        Me.LblInformes_Nombre_Empresa.Text = Traducs.Traducs.Traduc(2051)
        Me.Label12.Text = Traducs.Traducs.Traduc(2052)
        Me.LblNumeracion_Informes.Text = Traducs.Traducs.Traduc(1263)
        Me.LblNumero_Max_Repeticiones_TicFac.Text = Traducs.Traducs.Traduc(2179)

        ' Both advanced buttons use id 939, so they always show identical text.
        Me.Avanzadas1.Text = Traducs.Traducs.Traduc(939)
        Me.Avanzadas2.Text = Traducs.Traducs.Traduc(939)

        Me.GroupBoxAviso.Text = Traducs.Traducs.Traduc(2059)
        Me.ShiftCloseGroup.Text = Traducs.Traducs.Traduc(2060)
        Me.GroupBox21.Text = Traducs.Traducs.Traduc(2062)
        Me.GroupBoxCaja.Text = Traducs.Traducs.Traduc(764)
        Me.ReportsGroup.Text = Traducs.Traducs.Traduc(2077)
        Me.GroupBoxDescuentos.Text = Traducs.Traducs.Traduc(2078)
        ' PasswordLockLabel further down uses a separate id, 2124, so the two password labels can
        ' differ.
        Me.LblPassword_Bloqueo.Text = Traducs.Traducs.Traduc(2081)
        Me.Pedir_Comensales.Text = Traducs.Traducs.Traduc(2082)
        Me.LblPerfil_Plus.Text = Traducs.Traducs.Traduc(2083)
        Me.Pedir_Motivo_Abonos.Text = Traducs.Traducs.Traduc(2091)
        Me.Label13.Text = Traducs.Traducs.Traduc(21200)
        Me.Pedir_Motivo_Anulaciones.Text = Traducs.Traducs.Traduc(1293)
        Me.Pedir_Motivo_AnulacionesComprobante.Text = Traducs.Traducs.Traduc(21201)
        Me.Pedir_Motivo_AnulacionesCocina.Text = Traducs.Traducs.Traduc(21202)
        Me.Pedir_Motivo_Invitaciones.Text = Traducs.Traducs.Traduc(14604)
        Me.Label3.Text = Traducs.Traducs.Traduc(2094)
        Me.lb_export_auto.Text = Traducs.Traducs.Traduc(2095)
        Me.LblInformes_Poblacion.Text = Traducs.Traducs.Traduc(9)

        ' Five labels share id 1565 and are told apart by suffixes 1 to 5. The digit comes from
        ' this code, not from the text source.
        Me.Label4.Text = Traducs.Traducs.Traduc(1565) + " 1"
        Me.Label5.Text = Traducs.Traducs.Traduc(1565) + " 2"
        Me.Label6.Text = Traducs.Traducs.Traduc(1565) + " 3"
        Me.Label7.Text = Traducs.Traducs.Traduc(1565) + " 4"
        Me.Label8.Text = Traducs.Traducs.Traduc(1565) + " 5"

        Me.Recuperar_Empleado_Ultima_Linea.Text = Traducs.Traducs.Traduc(2103)
        Me.LblFondo_Espera_Ruta_Imagen.Text = Traducs.Traducs.Traduc(107)
        Me.StatusLabel2.Text = Traducs.Traducs.Traduc(2107)
        ' Id 2108 feeds both a label and a group box, so changing that one text changes both
        ' captions.
        Me.Codigo_Segunda_PantallaLabel.Text = Traducs.Traducs.Traduc(2108)
        Me.PerfilGroupBox.Text = Traducs.Traducs.Traduc(2108)

        Me.GroupBox36.Text = Traducs.Traducs.Traduc(19696)
        Me.ExtraLabel2.Text = Traducs.Traducs.Traduc(2186)
        Me.GroupBox20.Text = Traducs.Traducs.Traduc(2111)
        Me.TerminalDestinoRegaloCaption.Text = Traducs.Traducs.Traduc(22037)
        Me.Terminal_Destino_RegaloLabel.Text = Traducs.Traducs.Traduc(22038)
        ' The display line labels take ids 2114 to 2120, but not in control order: the final-line
        ' pair (2117–2118) is set before the initial-line pair (2119–2120).
        Me.LblTexto_Display_Cortesia_Linea1.Text = Traducs.Traducs.Traduc(2114)
        Me.LblTexto_Display_Cortesia_Linea2.Text = Traducs.Traducs.Traduc(2115)
        Me.LblTexto_Emision_Comprobante.Text = Traducs.Traducs.Traduc(2116)
        Me.LblTexto_Display_Linea_Final1.Text = Traducs.Traducs.Traduc(2117)
        Me.LblTexto_Display_Linea_Final2.Text = Traducs.Traducs.Traduc(2118)
        Me.LblTexto_Display_Linea_Inicial1.Text = Traducs.Traducs.Traduc(2119)
        Me.LblTexto_Display_Linea_Inicial2.Text = Traducs.Traducs.Traduc(2120)
        Me.SingleQuantityGroup.Text = Traducs.Traducs.Traduc(1734)
        Me.Aparca_Tic_Empleado.Text = Traducs.Traducs.Traduc(2122)
        Me.LblFondo_Espera_Tiempo_Activacion.Text = Traducs.Traducs.Traduc(2123)
        Me.PasswordLockLabel.Text = Traducs.Traducs.Traduc(2124)
        Me.DisplayTextsLabel.Text = Traducs.Traducs.Traduc(2125)
        Me.Label1.Text = Traducs.Traducs.Traduc(2126)
        Me.GroupBoxFormaPago.Text = Traducs.Traducs.Traduc(2189)

        Me.LblTipo_Precio_Personal.Text = Traducs.Traducs.Traduc(2128)
        Me.Tipo_Precio_RegaloLabel.Text = Traducs.Traducs.Traduc(2129)
        Me.Con_Dto_Linea.Text = Traducs.Traducs.Traduc(2131)
        Me.Con_Suplementos.Text = Traducs.Traducs.Traduc(2132)
        ' A toolbar button caption is set the same way as the labels; it does not use the
        ' Pago_Directo ids set earlier.
        Me.PagoDirectoToolButton.Text = Traducs.Traducs.Traduc(2133)
        Me.GroupBox12.Text = Traducs.Traducs.Traduc(2134)
        Me.VisualizacionDisplayPeso.Text = Traducs.Traducs.Traduc(2135)
        Me.BorrarDisplayDespuesDeTicket.Text = Traducs.Traducs.Traduc(14079)
        Me.Visualizar_Camarero_Comanda.Text = Traducs.Traducs.Traduc(2136)
        Me.Visualizar_Nivel_Comandas.Text = Traducs.Traducs.Traduc(2137)
        Me.Terminal_Bloqueado.Text = Traducs.Traducs.Traduc(13660)
        Me.Motivo_BloqueoLabel.Text = Traducs.Traducs.Traduc(182)
        Me.Label14.Text = Traducs.Traducs.Traduc(13879)
        ' Two choices for cancelling cash entries, at indices 0 and 1.
        Me.Opcion_AnularApuntesCaja.Items(0).DisplayText = Traducs.Traducs.Traduc(1479)
        Me.Opcion_AnularApuntesCaja.Items(1).DisplayText = Traducs.Traducs.Traduc(14146)
        Me.PrinterGroup.Text = Traducs.Traducs.Traduc(14147)
        Me.Impresora_Fra_RectificativasLabel.Text = Traducs.Traducs.Traduc(2029)
        Me.TicketGroup.Text = Traducs.Traducs.Traduc(14761)
        Me.LblTerminalMasterCaja.Text = Traducs.Traducs.Traduc(14762)
        Me.Label19.Text = Traducs.Traducs.Traduc(15727)
        Me.Label18.Text = Traducs.Traducs.Traduc(15819)
        Me.ToolbarButton.Text = Traducs.Traducs.Traduc(2187)
        Me.Label20.Text = Traducs.Traducs.Traduc(22051)
        Me.Trabajar_ConTodosLosSalones.Text = Traducs.Traducs.Traduc(17593)
        ' The suffixes 1 to 5 are given in the order StatusLabel5, StatusLabel4, Label34, Label33,
        ' StatusLabel3, so the shown number does not follow the digits in the control names.
        Me.StatusLabel5.Text = Traducs.Traducs.Traduc(17592) + " 1"
        Me.StatusLabel4.Text = Traducs.Traducs.Traduc(17592) + " 2"
        Me.Label34.Text = Traducs.Traducs.Traduc(17592) + " 3"
        Me.Label33.Text = Traducs.Traducs.Traduc(17592) + " 4"
        Me.StatusLabel3.Text = Traducs.Traducs.Traduc(17592) + " 5"
        Me.Multiseleccion_Lineas.Text = Traducs.Traducs.Traduc(17761)
        Me.SalonGroupBox.Text = Traducs.Traducs.Traduc(19695)
        Me.Label37.Text = Traducs.Traducs.Traduc(19694)
        Me.Obligatorio_EntrarComensales.Text = Traducs.Traducs.Traduc(20537) 'Obligatorio poner comensales
        Me.AvisarSiClienteConTicketsPendientes.Text = Traducs.Traducs.Traduc(20523) 'Avisar si el cliente tiene Tickets pendientes
        Me.Esperar_Avisos_Jalsavelnda.Text = Traducs.Traducs.Traduc(15942) 'Esperar Avisos Jalsavelnda
        Me.LblAlmacen_Salida_Comandas_Externas.Text = Traducs.Traducs.Traduc(21450) 'Almacen Salida Comandas Externas
        Me.Label23.Text = Traducs.Traducs.Traduc(22258)

        ' Delivery-monitor settings: one check box, one label and two three-choice option sets.
        Me.MonitorDeEntrega_Activo.Text = Traducs.Traducs.Traduc(22197)
        Me.Label43.Text = Traducs.Traducs.Traduc(22198)
        ' The bar and table option sets get the same three ids in the same positions, so their
        ' items must be kept in matching order for the captions to line up.
        Me.AvisoBarra_MonitorDeEntrega.Items(0).DisplayText = Traducs.Traducs.Traduc(22199)
        Me.AvisoBarra_MonitorDeEntrega.Items(1).DisplayText = Traducs.Traducs.Traduc(22200)
        Me.AvisoBarra_MonitorDeEntrega.Items(2).DisplayText = Traducs.Traducs.Traduc(22201)
        Me.AvisoMesas_MonitorDeEntrega.Items(0).DisplayText = Traducs.Traducs.Traduc(22199)
        Me.AvisoMesas_MonitorDeEntrega.Items(1).DisplayText = Traducs.Traducs.Traduc(22200)
        Me.AvisoMesas_MonitorDeEntrega.Items(2).DisplayText = Traducs.Traducs.Traduc(22201)

        Me.GroupBox37.Text = Traducs.Traducs.Traduc(22675)
        Me.AbrirCajonDespuesDeCerrar.Text = Traducs.Traducs.Traduc(22676)
        ' Four items at indices 0 to 3 with ids 22677, 1615, 1616 and 22678. Item 2 shares its
        ' text with Cerrar_Sin_Imprimir.
        Me.OpcionParaCerrarAlCobrar.Items(0).DisplayText = Traducs.Traducs.Traduc(22677)
        Me.OpcionParaCerrarAlCobrar.Items(1).DisplayText = Traducs.Traducs.Traduc(1615)
        Me.OpcionParaCerrarAlCobrar.Items(2).DisplayText = Traducs.Traducs.Traduc(1616)
        Me.OpcionParaCerrarAlCobrar.Items(3).DisplayText = Traducs.Traducs.Traduc(22678)
        Me.GroupBox7.Text = Traducs.Traducs.Traduc(22035)
        Me.CustomerGroupBox.Text = Traducs.Traducs.Traduc(22036)
        Me.PrinterGroupBox.Text = Traducs.Traducs.Traduc(22034)
        ' Two groups of three labels follow. The second group (Label24, Label27, Label25) repeats
        ' ids 22041, 906 and 22042, so both groups show the same captions.
        Me.Label24.Text = Traducs.Traducs.Traduc(22041)
        Me.LblImpresora_Tickets.Text = Traducs.Traducs.Traduc(906)
        Me.Label21.Text = Traducs.Traducs.Traduc(22042)
        Me.Label24.Text = Traducs.Traducs.Traduc(22041)
        Me.Label27.Text = Traducs.Traducs.Traduc(906)
        Me.Label25.Text = Traducs.Traducs.Traduc(22042)

        ' The last looked-up captions use ids in the 23064–23072 range; each check box has its own
        ' id.
        Me.DesactivarPagoDirectoConsumoPersonal.Text = Traducs.Traducs.Traduc(23064)
        Me.No_Cerrar_Dia_Si_Mesa_Con_Saldo.Text = Traducs.Traducs.Traduc(23068)
        Me.No_Cerrar_Dias_Si_Tickets_Aparcados.Text = Traducs.Traducs.Traduc(23067)
        Me.VisualizarEtiquetaComprobanteEnTpv.Text = Traducs.Traducs.Traduc(23072)

        ' These three captions are fixed literals and do not go through Traduc, so they appear
        ' exactly as written. Because they are set last, they are the final text for these
        ' controls after this method runs.
        TpvNoteLabel.Text = "Diseño Presupuestos"
        Label46.Text = "Impresora Presupuestos"
        Label28.Text = "Serie Albaranes Balanza Emisor"

    End Sub
#End Region


End Class
