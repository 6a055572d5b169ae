' Sets the visible text of the settings form's tabs, labels, group boxes, check boxes and
' option-list items from numbered translation entries returned by Traduc, which is imported
' unqualified from Traducs.Traducs. The one override runs the base form's translation first and
' then writes each caption in turn; it keeps no state of its own beyond the control texts it
' assigns. Tabs are found by key string and option-list items by position, so the designer's tab
' keys and item order must stay in step with the codes used here. Some captions add a fixed suffix
' such as a digit or " %", and four labels insert the short tax name from AppState.GeneralParams
' into a format string.
Imports Traducs.Traducs

Partial Class PosSettingsForm
    Inherits CapaUtil.zFormBase

    Protected Overrides Sub TraducirFormulario()
        ' Calling the base translation before the assignments below means that, for any control
        ' both methods touch, the text written here is the one left on screen. Moving this call to
        ' the end would let the base method's text win instead.
        MyBase.TraducirFormulario()
        'Todos los que llaman a Traduc (con excepcion del titulo) son susceptibles de cambiar
        'a la nueva forma codificada solo cuando ese control cambie, con lo cual,
        'el de la web y las consistencias de los de la web, ya han sido cambiados y el resto 
        'se mantiene para no provocar cambios innecesarios, pero aceptar cambiar los textos y codificarlos 
        'cuando haya cambios, pues puede ser dificil ponerse de acuerdo en que texto poner
        MainTab.Tabs("Generalidades").Text = Traduc(2012)

        ' Both tabs use the same entry, 2121, and differ only by the literal " 1" or " 2" added
        ' after it. If a designer tab key is renamed, the lookup by key here must be renamed to
        ' match.
        MainTab.Tabs("Tickets").Text = Traduc(2121) & " 1"
        MainTab.Tabs("Facturas").Text = Traduc(2121) & " 2"
        ' The six parameter tabs share entry 2067 and are told apart only by the added digit,
        ' which follows display order rather than the key. The tab keyed Param7 shows " 6", while
        ' the tab keyed Param6 gets its own entry, 1969, with no digit.
        MainTab.Tabs("Param1").Text = Traduc(2067) & " 1"
        MainTab.Tabs("Param2").Text = Traduc(2067) & " 2"
        MainTab.Tabs("Param3").Text = Traduc(2067) & " 3"
        MainTab.Tabs("Param4").Text = Traduc(2067) & " 4"
        MainTab.Tabs("Param5").Text = Traduc(2067) & " 5"
        MainTab.Tabs("Param7").Text = Traduc(2067) & " 6"
        MainTab.Tabs("Param6").Text = Traduc(1969)

        MainTab.Tabs("Vending").Text = Traduc(15608)

        ' Items are addressed by index, so item 0 always gets the bar wording and item 1 the hall
        ' and window wording. Reordering the items in the designer would swap the captions without
        ' any error, and an index past the list's last item fails at run time.
        AlRecuperar_TicAparcado.Items(0).DisplayText = Traduc(2105) 'para barra
        AlRecuperar_TicAparcado.Items(1).DisplayText = Traduc(2104) 'Para Salón y Ventanilla

        ' Pago_Directo needs at least four items, indexes 0 to 3. Each index gets a different
        ' entry, 2066, 2063, 2064 and 2065, so the caption order is not the numeric order of the
        ' codes.
        Pago_Directo.Items(0).DisplayText = Traduc(2066) '-Desactivado
        Pago_Directo.Items(1).DisplayText = Traduc(2063) '  Pago Directo
        Pago_Directo.Items(2).DisplayText = Traduc(2064) '-Abre formulario de pagos aun sin imprimir Ticket,Fac..
        Pago_Directo.Items(3).DisplayText = Traduc(2065) '-Abre directamente Solic. Efectivo, Ventana normal.

        Sistema_Acsesos.Items(0).DisplayText = Traduc(1943) 'Desactivado
        Sistema_Acsesos.Items(1).DisplayText = Traduc(1944) 'con Clave Teclado
        Sistema_Acsesos.Items(2).DisplayText = Traduc(1945) 'Con Tarjeta Cajón de efectivo

        Cantidad_Sola.Items(0).DisplayText = Traduc(1961) 'Bloqueados
        Cantidad_Sola.Items(1).DisplayText = Traduc(1962) 'Desbloqueados

        ' This list and Peticion_Cambio_Mesas below each take three items, and position i in each
        ' uses its own code. Here the codes are 2086, 2085 and 2089, and for the tables list they
        ' are 2088, 2087 and 2090.
        Peticion_Cambio.Items(0).DisplayText = Traduc(2086)
        Peticion_Cambio.Items(1).DisplayText = Traduc(2085)
        Peticion_Cambio.Items(2).DisplayText = Traduc(2089)

        Peticion_Cambio_Mesas.Items(0).DisplayText = Traduc(2088)
        Peticion_Cambio_Mesas.Items(1).DisplayText = Traduc(2087)
        Peticion_Cambio_Mesas.Items(2).DisplayText = Traduc(2090)

        Apagar_Ordenador.Items(0).DisplayText = Traduc(2044) ' "Desactivado"
        Apagar_Ordenador.Items(1).DisplayText = Traduc(2101) ' "Sin preguntar ni imprimir nada"
        Apagar_Ordenador.Items(2).DisplayText = Traduc(1956) ' "Preguntar "

        ' Three items; the third caption comes from entry 22030, which is in a different code
        ' range from the first two.
        Fondo_Espera_Salon_Imagen.Items(0).DisplayText = Traduc(804)
        Fondo_Espera_Salon_Imagen.Items(1).DisplayText = Traduc(2014)
        Fondo_Espera_Salon_Imagen.Items(2).DisplayText = Traduc(22030)
        ' Item 0 is the Excel option and item 1 the viewer option, as the trailing notes say. The
        ' note text on these lines is not used at run time; only the Traduc code sets the caption.
        Tipo_Impresion_Informes.Items(0).DisplayText = Traduc(1233)  'Excel
        Tipo_Impresion_Informes.Items(1).DisplayText = Traduc(1232)  'Visor 

        Tipo_Agrupacion.Items(0).DisplayText = Traduc(2022)   'Vienés
        Tipo_Agrupacion.Items(1).DisplayText = Traduc(2023)   'Pana
        Tipo_Agrupacion.Items(2).DisplayText = Traduc(2020) 'Barra/Salon
        Tipo_Agrupacion.Items(3).DisplayText = Traduc(2021) 'Forma Pago

        Informes_Codigo_Desc.Items(0).DisplayText = Traduc(1240)
        Informes_Codigo_Desc.Items(1).DisplayText = Traduc(1241)

        DevoluIVA.Text = Traduc(1946)
        Activar_Diseno_Barra.Text = Traduc(1947)
        Activar_FastFood_Auto.Text = Traduc(1948)
        Activar_Fondo_Espera.Text = Traduc(1949)
        Activar_Menus_Auto.Text = Traduc(1950)

        Activar_Segunda_Pantalla.Text = Traduc(1951)
        Actualizar_Almacen_En_Cierre.Text = Traduc(1952)

        ReferenceTicketTitleLabel.Text = Traduc(1953)
        LblAlmacen_Salida.Text = Traduc(1954)
        PrinterGroupBox.Text = Traduc(1955)
        CerrarGroupBox.Text = Traduc(1958)

        GroupBox30.Text = Traduc(1959)

        ' Cerrar_Sin_Imprimir's entry, 1616, is also used below for item 2 of
        ' OpcionParaCerrarAlCobrar, so changing that translation changes both captions.
        Esperar_Avisos_Jalsavelnda.Text = Traduc(15942)
        Cerrar_Sin_Imprimir.Text = Traduc(1616)
        LblCodigo.Text = Traduc(1)
        Label11.Text = Traduc(1964)
        Label12.Text = Traduc(1965)
        LblCodigo_Local.Text = Traduc(1966)
        VisualOptionsGroupBox.Text = Traduc(1192)
        LblComentario_Repeticiones_TicFac.Text = Traduc(1967)
        Coment_Tic_Aparcados.Text = Traduc(1968)

        GroupBox36.Text = Traduc(1970)
        Label2.Text = Traduc(1971)
        Control_Empleados.Text = Traduc(1972)
        Depar_Defecto_SuplementosLabel.Text = Traduc(1973)
        Desactivar_Combinado_Auto.Text = Traduc(1974)
        LblDescripcion.Text = Traduc(51)
        ' The " %" is added after the translated text, so it shows in every language and never
        ' comes from the translation entry.
        LblDescuento.Text = Traduc(1723) & " %"
        LblInformes_Direccion.Text = Traduc(4)
        Label9.Text = Traduc(1976)
        Label10.Text = Traduc(1977)
        CourtesyMessageLabel.Text = Traduc(1980)
        RecoverTicketTitleLabel.Text = Traduc(1982)
        GroupBox5.Text = Traduc(901)
        Empleado_Grafico.Text = Traduc(1989)
        LblCamarero_Defecto.Text = Traduc(1990)
        GroupBox1.Text = Traduc(1991)


        Entrada_Deposito.Text = Traduc(1992)
        Enviar_Datos_Comunicaciones_Cierre.Text = Traduc(1993)

        Enviar_Datos_Comunicaciones_Cierre_Turno.Text = Traduc(17588)
        Enviar_Datos_Por_Red_AlCierre.Text = Traduc(1994)
        Enviar_Datos_Red_Cierre_Turno.Text = Traduc(17589)
        Label16.Text = Traduc(15406) 'CIERRES PROGRAMADOS
        Label17.Text = Traduc(15407) 'Enviar Recaudaciones : 
        ' Both recaudación lists use entry 15408 for item 0, so their "off" choices always read
        ' the same. The second list's item 1 uses a different entry, 20434.
        Enviar_Recaudacion_Cierre_Dia.Items(0).DisplayText = Traduc(15408) 'Desactivado
        Enviar_Recaudacion_Cierre_Dia.Items(1).DisplayText = Traduc(15409) 'Por red
        Enviar_Recaudacion_Cierre_Dia.Items(2).DisplayText = Traduc(15410) 'Por Email
        Enviar_Recaudacion_PorEmail_AlCierre.Items(0).DisplayText = Traduc(15408) 'Desactivado
        Enviar_Recaudacion_PorEmail_AlCierre.Items(1).DisplayText = Traduc(20434) 'tambien por Email

        ComunicacionesGroup.Text = Traduc(1997)
        Exportar_Datos_Cierre_Dia.Text = Traduc(1998)
        PaymentHeaderLabel.Text = Traduc(1999)

        GroupBox28.Text = Traduc(2001) 'Facturación

        LblForma_Pago1.Text = Traduc(22031) 'Forma de Pago
        InfoLabel5.Text = Traduc(22032) 'Forma de Pago

        GroupBox10.Text = Traduc(1426)

        Hora_Informes.Text = Traduc(1229)
        Empleados_Solo_Con_Dispositivo.Text = Traduc(2013)

        ' Entry 2025 is used here and again for LblImpresora_Comprobante_Tic below, so both
        ' receipt-printer labels read the same.
        LblImpresora_Comprobante_TicMesas.Text = Traduc(2025) 'Impresora Comprobante

        LblImp_Aviso_Caja1.Text = Traduc(2016)
        LblImp_Aviso_Caja2.Text = Traduc(2017)
        LblImp_Aviso_Caja3.Text = Traduc(2018)
        EsperaGroupBox.Text = Traduc(2019)
        LblImpresora_Albaranes.Text = Traduc(2024)
        LblImpresora_Cajon.Text = Traduc(1234)

        LblImpresora_Comprobante_Tic.Text = Traduc(2025)

        Impresora_Comprobante_Tic_AparcLabel.Text = Traduc(2026)
        LblImpresora_Display.Text = Traduc(2027)
        LblImpresora_Facturas.Text = Traduc(2028)
        Impresora_Fra_RectificativasLabel.Text = Traduc(2029)
        LblImpresora_Informes.Text = Traduc(1235)
        Label15.Text = Traduc(2030)
        ' Entry 906 is shared by this label, LblImpresora_Tickets_Mesas and Label31, so three
        ' printer labels in different places always show identical text.
        LblImpresora_Tickets.Text = Traduc(906)

        LblImpresora_Tickets_Mesas.Text = Traduc(906)
        Imprimir_Comprobante_Aparcar.Text = Traduc(2033)
        Imprimir_Ticket.Text = Traduc(2034)

        Mantener_PrecioManual_Barra.Text = Traduc(2037)
        Mantener_PrecioManual_Salon.Text = Traduc(2038)
        LblMaxiPantalla_Defecto.Text = Traduc(2039)
        LblMotivo_Regularizacion.Text = Traduc(2042)
        LblInformes_Nif.Text = Traduc(393)
        No_Cerrar_Turno_Si_Mesa_Con_Saldo.Text = Traduc(2045)
        No_Cerrar_Turno_Si_Tickets_Aparcados.Text = Traduc(2046)
        NoDesactivar_Combinado_AL_Cerrar_Ticket.Text = Traduc(2047)
        No_Permitir_Cambio_Empleado_Por_Operacion.Text = Traduc(2048)
        LblReferencia_TicAparcado.Text = Traduc(2049)
        PreciosGroup.Text = Traduc(2050)
        LblInformes_Nombre_Empresa.Text = Traduc(2051)
        Label14.Text = Traduc(2052)
        LblNumeracion_Informes.Text = Traduc(1263)
        LblNumero_Max_Repeticiones_TicFac.Text = Traduc(2056)
        ' Both advanced-option controls use entry 939, so their captions are the same.
        Avanzadas1.Text = Traduc(939)
        Avanzadas2.Text = Traduc(939)

        MejorPrecioGroupBox.Text = Traduc(2059)
        AccesosGroupBox.Text = Traduc(2060)
        GroupBox21.Text = Traduc(2062)
        PrecioGroupBox.Text = Traduc(764)
        GroupBox8.Text = Traduc(22033) 'Entrega a Cuenta
        VendingGroup.Text = Traduc(22034) 'Forma de Pago para cobro de cliente
        GroupBox7.Text = Traduc(22035) 'Optica
        GroupBox19.Text = Traduc(22036) 'Grupo Linea BONOS

        PasswordGroupBox.Text = Traduc(2077)
        PaymentSecondGroupBox.Text = Traduc(2078)
        LblPassword_Bloqueo.Text = Traduc(2081)
        Pedir_Comensales.Text = Traduc(2082)
        Obligatorio_EntrarComensales.Text = Traduc(20537)

        LblPerfil_Plus.Text = Traduc(2083)
        Pedir_Motivo_Abonos.Text = Traduc(2091)
        Pedir_Motivo_Invitaciones.Text = Traduc(14604)
        Label13.Text = Traduc(21200)
        Pedir_Motivo_Anulaciones.Text = Traduc(1293)
        Pedir_Motivo_AnulacionesComprobante.Text = Traduc(21201)
        Pedir_Motivo_AnulacionesCocina.Text = Traduc(21202)
        Peticion_FPEnTicketsSDO.Text = Traduc(2093)

        Label3.Text = Traduc(2094)
        lb_export_auto.Text = Traduc(2095) 'Exportación automatica a :
        LblInformes_Poblacion.Text = Traduc(9)
        ' Five labels share entry 1565 and are told apart only by the added digits 1 to 5, in the
        ' same way as Label25 to Label29 further down with entry 17592.
        Label4.Text = Traduc(1565) & " 1"
        Label5.Text = Traduc(1565) & " 2"
        Label6.Text = Traduc(1565) & " 3"
        Label7.Text = Traduc(1565) & " 4"
        Label8.Text = Traduc(1565) & " 5"
        Recuperar_Empleado_Ultima_Linea.Text = Traduc(2103) 'Seleccionar automáticamente el Empleado que aparcó Ticket
        VisualizarOpcion_EnviosEmail.Text = Traduc(20227) 'Visualizar Opciones Envíos Email Tickets-Facturas

        RepartidorCaptionLabel.Text = Traduc(2106)
        LblFondo_Espera_Ruta_Imagen.Text = Traduc(107)
        ShiftClosingInfoLabel.Text = Traduc(2107)
        Codigo_Segunda_PantallaLabel.Text = Traduc(2108)
        ' The label and the group box both use entry 2108, so they always show the same caption.
        GroupBox37.Text = Traduc(2108)

        GroupBox20.Text = Traduc(2111)

        TerminalDestinationLabel.Text = Traduc(22037)
        Terminal_Destino_RegaloLabel.Text = Traduc(22038)
        LblTexto_Display_Cortesia_Linea1.Text = Traduc(2114)
        LblTexto_Display_Cortesia_Linea2.Text = Traduc(2115)
        LblTexto_Emision_Comprobante.Text = Traduc(2116)

        LblTexto_Display_Linea_Final1.Text = Traduc(2117)
        LblTexto_Display_Linea_Final2.Text = Traduc(2118)
        LblTexto_Display_Linea_Inicial1.Text = Traduc(2119)
        LblTexto_Display_Linea_Inicial2.Text = Traduc(2120)

        CantidadGroupBox.Text = Traduc(1734)
        Aparca_Tic_Empleado.Text = Traduc(2122)
        LblFondo_Espera_Tiempo_Activacion.Text = Traduc(2123)
        PasswordLabel.Text = Traduc(2124)
        TextoDisplayLabel.Text = Traduc(2125)
        Label1.Text = Traduc(2126)

        PaymentGroupBox.Text = Traduc(2127)
        LblTipo_Precio_Personal.Text = Traduc(2128)
        Tipo_Precio_RegaloLabel.Text = Traduc(2129)
        Tipo_Precio_SDOLabel.Text = Traduc(2130)
        Con_Dto_Linea.Text = Traduc(2131)
        Con_Suplementos.Text = Traduc(2132)
        ToolStripSaveButton.Text = Traduc(2133)
        ClientOptionsGroupBox.Text = Traduc(2134)
        VisualizacionDisplayPeso.Text = Traduc(2135)
        BorrarDisplayDespuesDeTicket.Text = Traduc(14079)
        Visualizar_Camarero_Comanda.Text = Traduc(2136)
        Visualizar_Nivel_Comandas.Text = Traduc(2137)

        Terminal_Bloqueado.Text = Traduc(13660)
        Motivo_BloqueoLabel.Text = Traduc(182)
        ' Item 0 uses entry 1479 and item 1 uses 14146.
        Opcion_AnularApuntesCaja.Items(0).DisplayText = Traduc(1479)
        Opcion_AnularApuntesCaja.Items(1).DisplayText = Traduc(14146)
        CajaGroup.Text = Traduc(14147)
        MasterCajaGroup.Text = Traduc(14761)
        LblTerminalMasterCaja.Text = Traduc(14762)

        Vending_HoraCierreAutomaticoLabel.Text = Traduc(15604)

        ' CierreOptionEditor needs four items, and they get the consecutive entries 15610 to 15613
        ' in index order.
        CierreOptionEditor.Items(0).DisplayText = Traduc(15610)
        CierreOptionEditor.Items(1).DisplayText = Traduc(15611)
        CierreOptionEditor.Items(2).DisplayText = Traduc(15612)
        CierreOptionEditor.Items(3).DisplayText = Traduc(15613)

        Label18.Text = Traduc(15607)
        Label19.Text = Traduc(15727)
        ' String.Format puts the short tax name into the {0} slot of the translated text. For
        ' example, an entry "Base {0}" with the tax name "IVA" gives "Base IVA". If an entry has a
        ' placeholder index above 0 or a stray brace, String.Format throws a FormatException and
        ' stops the rest of this method. The name is read only when this method runs, so a later
        ' change to it is not shown until the form is translated again.
        Label33.Text = String.Format(Traduc(22194), AppState.GeneralParams.Nombre_Impuesto_Corto)
        Label20.Text = String.Format(Traduc(22193), AppState.GeneralParams.Nombre_Impuesto_Corto)

        Trabajar_ConTodosLosSalones.Text = Traduc(17591)
        Label25.Text = Traduc(17592) & " 1"
        Label26.Text = Traduc(17592) & " 2"
        Label27.Text = Traduc(17592) & " 3"
        Label28.Text = Traduc(17592) & " 4"
        Label29.Text = Traduc(17592) & " 5"
        Multiseleccion_Lineas.Text = Traduc(17761) 'Multiselección de Lineas por remarcado
        Label30.Text = Traduc(19694) 'PARA BONOS
        MultiselectionGroup.Text = Traduc(19695)
        AvisarSiClienteConTicketsPendientes.Text = Traduc(20523) 'Avisar si Cliente con tickets pendientes
        CheckEditor05.Text = Traduc(22039)
        CheckEditor04.Text = Traduc(22040)
        LblAlmacen_Salida_Comandas_Externas.Text = Traduc(21450)

        ' Label22 and Label24 both use 22041, and Label21 and Label23 both use 22042, so the two
        ' pairs always have matching captions.
        Label22.Text = Traduc(22041)
        Label21.Text = Traduc(22042)

        Label24.Text = Traduc(22041)
        Label23.Text = Traduc(22042)

        GroupBox2.Text = Traduc(22043)
        InfoLabel1.Text = Traduc(18713) 'Serie Factura
        Label31.Text = Traduc(906) 'Impresora Tickets
        InfoLabel4.Text = Traduc(22044)
        Label37.Text = Traduc(22045)

        InfoLabel3.Text = Traduc(1313)
        InfoLabel2.Text = Traduc(22046)

        ConCliente_PermitirAlbaran.Text = Traduc(22047)
        ConCliente_PermitirFacAlbaran.Text = Traduc(22048)
        ConCliente_PermitirFacSim.Text = Traduc(22049)

        ' This works like Label33 and Label20 above: entries 22195 and 22196 each get the short
        ' tax name in place of {0}, with the same rule that each entry must be a valid format
        ' string.
        InfoLabel6.Text = String.Format(Traduc(22195), AppState.GeneralParams.Nombre_Impuesto_Corto)
        Label34.Text = String.Format(Traduc(22196), AppState.GeneralParams.Nombre_Impuesto_Corto)

        MonitorDeEntrega_Activo.Text = Traduc(22197)
        Label41.Text = Traduc(22198)
        ' The two delivery-monitor lists, for the bar and for tables, use the same three entries,
        ' 22199 to 22201, so item i always reads the same in both lists.
        AvisoBarra_MonitorDeEntrega.Items(0).DisplayText = Traduc(22199)
        AvisoBarra_MonitorDeEntrega.Items(1).DisplayText = Traduc(22200)
        AvisoBarra_MonitorDeEntrega.Items(2).DisplayText = Traduc(22201)
        AvisoMesas_MonitorDeEntrega.Items(0).DisplayText = Traduc(22199)
        AvisoMesas_MonitorDeEntrega.Items(1).DisplayText = Traduc(22200)
        AvisoMesas_MonitorDeEntrega.Items(2).DisplayText = Traduc(22201)
        GroupBoxCierreCobro.Text = Traduc(22675)
        AbrirCajonDespuesDeCerrar.Text = Traduc(22676)

        ' Item 1 reuses entry 1615 and item 2 reuses 1616, so item 2's wording is tied to the
        ' Cerrar_Sin_Imprimir check box above.
        OpcionParaCerrarAlCobrar.Items(0).DisplayText = Traduc(22677) 'No hacer nada
        OpcionParaCerrarAlCobrar.Items(1).DisplayText = Traduc(1615) 'preguntar
        OpcionParaCerrarAlCobrar.Items(2).DisplayText = Traduc(1616) 'cerrar sin preguntar
        OpcionParaCerrarAlCobrar.Items(3).DisplayText = Traduc(22678) 'cerrar + imprimir sin preguntar

        DesactivarPagoDirectoConsumoPersonal.Text = Traduc(23064)
        No_Cerrar_Turno_Si_Tickets_SDO_Pendientes.Text = Traduc(23065)
        Mejor_Precio_Cliente.Text = Traduc(23066)
        No_Cerrar_Dias_Si_Tickets_Aparcados.Text = Traduc(23067)
        No_Cerrar_Dia_Si_Mesa_Con_Saldo.Text = Traduc(23068)
        No_Cerrar_Dia_Si_Tickets_SDO_Pendientes.Text = Traduc(23069)
        Label43.Text = Traduc(23070)
        GroupBox45.Text = Traduc(23071)
        VisualizarEtiquetaComprobanteEnTpv.Text = Traduc(23072)
        ' These two captions are fixed strings assigned without Traduc, so they show the same text
        ' whatever language the other captions are in.
        LabelMesasPendientes.Text = "Diseño Presupuestos"
        Label46.Text = "Impresora Presupuestos"

    End Sub

End Class
