' Overrides the form's translation hook so that every visible caption on the terminal settings
' form comes from Traducs.Traducs.Traduc, which takes a numeric key and returns text. It runs the
' inherited routine first and then sets captions on tabs, labels, group boxes, check editors, the
' toolbar button and the items of the option editors. Tabs are found by their string key and
' option items by position, so both must match the designer's layout. Some captions are built by
' appending a space and a digit, and some by passing the looked-up text to String.Format with
' AppState.GeneralParams.Nombre_Impuesto_Corto. No state is kept between calls, so each call
' assigns every caption again from the current lookups.
Partial Class TerminalSettingsForm2
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Called through the base class's overridable hook. Each assignment below just overwrites a
    ''' Text or DisplayText property, so the method can run again (for example after a language
    ''' change) without leaving stale captions behind.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()

        ' The base pass runs first, so any caption it sets is in place before this method writes
        ' its own. Where both touch the same control, the value set below is the one that stays.
        MyBase.TraducirFormulario()


        ' Tabs are looked up by key, not index, so reordering tabs in the designer does not affect
        ' this code, but renaming a tab key would make the lookup miss.
        MainTab.Tabs("Generalidades").Text = Traducs.Traducs.Traduc(2012)


        ' The "Tickets" and "Facturas" tabs share one translation key and differ only by the
        ' suffix, so they read as the same word followed by " 1" and " 2".
        MainTab.Tabs("Tickets").Text = Traducs.Traducs.Traduc(2121) & " " & "1"


        ' The seven parameter tabs reuse key 2067 and add a fixed number. For example, if that key
        ' returned "Params", the tabs would read "Params 1" through "Params 7". Only the text is
        ' localised; the digit is always a literal.
        MainTab.Tabs("Param1").Text = Traducs.Traducs.Traduc(2067) & " " & "1"
        MainTab.Tabs("Param2").Text = Traducs.Traducs.Traduc(2067) & " " & "2"
        MainTab.Tabs("Param3").Text = Traducs.Traducs.Traduc(2067) & " " & "3"
        MainTab.Tabs("Param4").Text = Traducs.Traducs.Traduc(2067) & " " & "4"
        MainTab.Tabs("Param5").Text = Traducs.Traducs.Traduc(2067) & " " & "5"
        ' The tab keyed "DIS" is the one captioned with suffix 6. The tab whose key is "Param6"
        ' gets its own separate caption on the next assignment, so the tab keys and the displayed
        ' numbers do not line up one to one.
        MainTab.Tabs("DIS").Text = Traducs.Traducs.Traduc(2067) & " " & "6"
        MainTab.Tabs("Param7").Text = Traducs.Traducs.Traduc(2067) & " " & "7"

        ' Tab "Param6" gets a standalone caption with no number appended.
        MainTab.Tabs("Param6").Text = Traducs.Traducs.Traduc(1969)

        MainTab.Tabs("Vending").Text = Traducs.Traducs.Traduc(15608)

        ' Second half of the pair started by the "Tickets" tab: same key 2121, suffix " 2".
        MainTab.Tabs("Facturas").Text = Traducs.Traducs.Traduc(2121) & " " & "2"

        ' Option items are addressed by zero-based position, so each editor must hold at least as
        ' many items as the highest index used here. The captions follow designer order: item 0
        ' gets key 2105 and item 1 gets key 2104, even though the keys run downward.
        AlRecuperar_TicAparcado.Items(0).DisplayText = Traducs.Traducs.Traduc(2105)
        AlRecuperar_TicAparcado.Items(1).DisplayText = Traducs.Traducs.Traduc(2104)


        ' Four payment options, indexes 0 to 3. The key order (2066 first, then 2063 to 2065) is
        ' tied to the item positions, not to the numbering of the keys.
        Pago_Directo.Items(0).DisplayText = Traducs.Traducs.Traduc(2066)
        Pago_Directo.Items(1).DisplayText = Traducs.Traducs.Traduc(2063)
        Pago_Directo.Items(2).DisplayText = Traducs.Traducs.Traduc(2064)
        Pago_Directo.Items(3).DisplayText = Traducs.Traducs.Traduc(2065)

        ' From here on, several option editors are filled in the same way, one DisplayText per
        ' item position. Adding or removing an item in the designer means the matching lines here
        ' must change too.
        Sistema_Acsesos.Items(0).DisplayText = Traducs.Traducs.Traduc(1943)
        Sistema_Acsesos.Items(1).DisplayText = Traducs.Traducs.Traduc(1944)
        Sistema_Acsesos.Items(2).DisplayText = Traducs.Traducs.Traduc(1945)
        Cantidad_Sola.Items(0).DisplayText = Traducs.Traducs.Traduc(1961)
        Cantidad_Sola.Items(1).DisplayText = Traducs.Traducs.Traduc(1962)
        ' Peticion_Cambio and Peticion_Cambio_Mesas below use neighbouring but different keys at
        ' each position, so their three items read differently from each other.
        Peticion_Cambio.Items(0).DisplayText = Traducs.Traducs.Traduc(2086)
        Peticion_Cambio.Items(1).DisplayText = Traducs.Traducs.Traduc(2085)
        Peticion_Cambio.Items(2).DisplayText = Traducs.Traducs.Traduc(2089)
        Peticion_Cambio_Mesas.Items(0).DisplayText = Traducs.Traducs.Traduc(2088)
        Peticion_Cambio_Mesas.Items(1).DisplayText = Traducs.Traducs.Traduc(2087)
        Peticion_Cambio_Mesas.Items(2).DisplayText = Traducs.Traducs.Traduc(2090)
        ' Item 2 of Apagar_Ordenador is set here and again later in the closing section with the
        ' same key, so the caption it ends up with is the same either way.
        Apagar_Ordenador.Items(0).DisplayText = Traducs.Traducs.Traduc(2044)
        Apagar_Ordenador.Items(1).DisplayText = Traducs.Traducs.Traduc(2101)
        Apagar_Ordenador.Items(2).DisplayText = Traducs.Traducs.Traduc(1956)

        ' The two generic check editors are set in reverse numeric order, CheckEditor2 before
        ' CheckEditor1. Each gets its own key, so the order has no effect on the result.
        CheckEditor2.Text = Traducs.Traducs.Traduc(22039)

        CheckEditor1.Text = Traducs.Traducs.Traduc(22040)

        ' Items 0 and 1 come from two older keys and item 2 from a much later key, so the third
        ' option's text comes from a separate part of the translation table.
        Fondo_Espera_Salon_Imagen.Items(0).DisplayText = Traducs.Traducs.Traduc(804)
        Fondo_Espera_Salon_Imagen.Items(1).DisplayText = Traducs.Traducs.Traduc(2014)

        Fondo_Espera_Salon_Imagen.Items(2).DisplayText = Traducs.Traducs.Traduc(22030)

        Tipo_Impresion_Informes.Items(0).DisplayText = Traducs.Traducs.Traduc(1233)
        Tipo_Impresion_Informes.Items(1).DisplayText = Traducs.Traducs.Traduc(1232)

        ' Four grouping options. Their keys are assigned as 2022, 2023, 2020, 2021, so the key
        ' order is again set by item position, not by ascending key.
        Tipo_Agrupacion.Items(0).DisplayText = Traducs.Traducs.Traduc(2022)
        Tipo_Agrupacion.Items(1).DisplayText = Traducs.Traducs.Traduc(2023)
        Tipo_Agrupacion.Items(2).DisplayText = Traducs.Traducs.Traduc(2020)
        Tipo_Agrupacion.Items(3).DisplayText = Traducs.Traducs.Traduc(2021)
        Informes_Codigo_Desc.Items(0).DisplayText = Traducs.Traducs.Traduc(1240)
        Informes_Codigo_Desc.Items(1).DisplayText = Traducs.Traducs.Traduc(1241)
        ' The two reset editors (Consumiciones and Perchas) get identical captions at every
        ' position, with keys 2272, 2279 and 2278 in that order, so their three choices read the
        ' same.
        Opcion_PuestaACero_Consumiciones.Items(0).DisplayText = Traducs.Traducs.Traduc(2272)
        Opcion_PuestaACero_Consumiciones.Items(1).DisplayText = Traducs.Traducs.Traduc(2279)
        Opcion_PuestaACero_Consumiciones.Items(2).DisplayText = Traducs.Traducs.Traduc(2278)
        Opcion_PuestaACero_Perchas.Items(0).DisplayText = Traducs.Traducs.Traduc(2272)
        Opcion_PuestaACero_Perchas.Items(1).DisplayText = Traducs.Traducs.Traduc(2279)
        Opcion_PuestaACero_Perchas.Items(2).DisplayText = Traducs.Traducs.Traduc(2278)

        DevoluIVA.Text = Traducs.Traducs.Traduc(1946)
        Esperar_Avisos_Jalsavelnda.Text = Traducs.Traducs.Traduc(15942)

        Activar_Diseno_Barra.Text = Traducs.Traducs.Traduc(1947)
        Activar_FastFood_Auto.Text = Traducs.Traducs.Traduc(1948)
        Activar_Fondo_Espera.Text = Traducs.Traducs.Traduc(1949)
        Activar_Menus_Auto.Text = Traducs.Traducs.Traduc(1950)
        Activar_Segunda_Pantalla.Text = Traducs.Traducs.Traduc(1951)
        Actualizar_Almacen_En_Cierre.Text = Traducs.Traducs.Traduc(1952)



        RecoveryLabel.Text = Traducs.Traducs.Traduc(1953)
        LblAlmacen_Salida.Text = Traducs.Traducs.Traduc(1954)

        ' This block covers the closing-related group: its frame caption, the shutdown option's
        ' third item, and the print/cancel check boxes.
        ClosingGroup.Text = Traducs.Traducs.Traduc(1955)
        Apagar_Ordenador.Items(2).DisplayText = Traducs.Traducs.Traduc(1956)
        Mejor_Precio_Cliente.Text = Traducs.Traducs.Traduc(1957)
        CancelWithoutPrintGroupBox.Text = Traducs.Traducs.Traduc(1958)
        GroupBox30.Text = Traducs.Traducs.Traduc(1959)
        ' Cerrar_Sin_Imprimir shares key 1616 with item 2 of OpcionParaCerrarAlCobrar set near the
        ' end, so both show the same wording.
        Cerrar_Sin_Imprimir.Text = Traducs.Traducs.Traduc(1616)

        LblCodigo.Text = Traducs.Traducs.Traduc(1)
        Label11.Text = Traducs.Traducs.Traduc(1964)
        Label12.Text = Traducs.Traducs.Traduc(1965)
        LblCodigo_Local.Text = Traducs.Traducs.Traduc(1966)
        SecondGroupBox.Text = Traducs.Traducs.Traduc(1192)
        LblComentario_Repeticiones_TicFac.Text = Traducs.Traducs.Traduc(1967)
        Coment_Tic_Aparcados.Text = Traducs.Traducs.Traduc(1968)
        GroupBox36.Text = Traducs.Traducs.Traduc(1970)
        Label19.Text = Traducs.Traducs.Traduc(1971)

        Entradas_Para_Todos_Terminales.Text = Traducs.Traducs.Traduc(2266)

        Control_Empleados.Text = Traducs.Traducs.Traduc(1972)
        Depar_Defecto_SuplementosLabel.Text = Traducs.Traducs.Traduc(1973)
        Desactivar_Combinado_Auto.Text = Traducs.Traducs.Traduc(1974)
        LblDescripcion.Text = Traducs.Traducs.Traduc(51)
        ' A literal " %" is appended after the translated word, so the percent sign shows in every
        ' language whatever the lookup returns.
        LblDescuento.Text = Traducs.Traducs.Traduc(1723) & " %"
        LblInformes_Direccion.Text = Traducs.Traducs.Traduc(4)
        Label9.Text = Traducs.Traducs.Traduc(1976)
        Label10.Text = Traducs.Traducs.Traduc(1977)
        ParkedTicketsLabel.Text = Traducs.Traducs.Traduc(1980)
        ReferenceLabel.Text = Traducs.Traducs.Traduc(1982)
        ' The section labels _sectionLabel1 and _sectionLabel2 use consecutive keys.
        ' _sectionLabel3 is set much later with an unrelated key.
        _sectionLabel1.Text = Traducs.Traducs.Traduc(2267)
        _sectionLabel2.Text = Traducs.Traducs.Traduc(2268)

        ImpresoraInformesLabel.Text = Traducs.Traducs.Traduc(2269)
        GroupBox5.Text = Traducs.Traducs.Traduc(901)
        Label18.Text = Traducs.Traducs.Traduc(464)

        Empleado_Grafico.Text = Traducs.Traducs.Traduc(1989)
        LblCamarero_Defecto.Text = Traducs.Traducs.Traduc(1990)
        GroupBox1.Text = Traducs.Traducs.Traduc(1991)
        Entrada_Deposito.Text = Traducs.Traducs.Traduc(1992)
        Enviar_Datos_Comunicaciones_Cierre.Text = Traducs.Traducs.Traduc(1993)
        Enviar_Datos_Comunicaciones_Cierre_Turno.Text = Traducs.Traducs.Traduc(17588)
        Enviar_Datos_Por_Red_AlCierre.Text = Traducs.Traducs.Traduc(1994)
        Enviar_Datos_Red_Cierre_Turno.Text = Traducs.Traducs.Traduc(17589)
        Label24.Text = Traducs.Traducs.Traduc(15406)
        Label23.Text = Traducs.Traducs.Traduc(15407)



        ' Three items for the day-close send option. Key 15408 is also reused as item 0 of the
        ' email option below, so both editors' first choice shows the same text.
        Enviar_Recaudacion_Cierre_Dia.Items(0).DisplayText = Traducs.Traducs.Traduc(15408)
        Enviar_Recaudacion_Cierre_Dia.Items(1).DisplayText = Traducs.Traducs.Traduc(15409)
        Enviar_Recaudacion_Cierre_Dia.Items(2).DisplayText = Traducs.Traducs.Traduc(15410)
        ' The email editor has only two items here. Item 1 uses key 20434 rather than 15409, so
        ' its second choice differs from the editor above.
        Enviar_Recaudacion_PorEmail_AlCierre.Items(0).DisplayText = Traducs.Traducs.Traduc(15408)
        Enviar_Recaudacion_PorEmail_AlCierre.Items(1).DisplayText = Traducs.Traducs.Traduc(20434)


        GroupBoxComunicaciones.Text = Traducs.Traducs.Traduc(1997)
        Exportar_Datos_Cierre_Dia.Text = Traducs.Traducs.Traduc(1998)


        GiftLabel.Text = Traducs.Traducs.Traduc(1999)


        GroupBox28.Text = Traducs.Traducs.Traduc(2001)

        ' The payment-method label shows the translated word followed by the literal " 1/10".
        LblForma_Pago1.Text = Traducs.Traducs.Traduc(71) & " " & "1/10"





        GroupBox10.Text = Traducs.Traducs.Traduc(1426)



        Hora_Informes.Text = Traducs.Traducs.Traduc(1229)
        ' The end-time label is assigned before the start-time label. Each has its own key, so the
        ' order does not matter.
        Lunes_horaFinalLabel.Text = Traducs.Traducs.Traduc(1399)
        Lunes_HoraInicialLabel.Text = Traducs.Traducs.Traduc(1400)
        GroupBoxHorarios.Text = Traducs.Traducs.Traduc(2270)

        Empleados_Solo_Con_Dispositivo.Text = Traducs.Traducs.Traduc(2013)

        LblImpresora_Comprobante_TicMesas.Text = Traducs.Traducs.Traduc(2015)

        ' Three labels take consecutive keys 2016 to 2018, one per label in the order shown.
        LblImp_Aviso_Caja1.Text = Traducs.Traducs.Traduc(2016)
        LblImp_Aviso_Caja2.Text = Traducs.Traducs.Traduc(2017)
        LblImp_Aviso_Caja3.Text = Traducs.Traducs.Traduc(2018)
        WaitScreenGroupBox.Text = Traducs.Traducs.Traduc(2019)

        LblImpresora_Cajon.Text = Traducs.Traducs.Traduc(1234)
        LblImpresora_Comprobante_Tic.Text = Traducs.Traducs.Traduc(2025)
        Impresora_Comprobante_Tic_AparcLabel.Text = Traducs.Traducs.Traduc(2026)
        LblImpresora_Display.Text = Traducs.Traducs.Traduc(2027)

        Impresora_Fra_RectificativasLabel.Text = Traducs.Traducs.Traduc(2029)
        LblImpresora_Informes.Text = Traducs.Traducs.Traduc(1235)
        Label22.Text = Traducs.Traducs.Traduc(2030)
        LblImpresora_Tickets.Text = Traducs.Traducs.Traduc(2031)
        LblImpresora_Tickets_Mesas.Text = Traducs.Traducs.Traduc(2032)
        Imprimir_Comprobante_Aparcar.Text = Traducs.Traducs.Traduc(2033)
        Imprimir_Ticket.Text = Traducs.Traducs.Traduc(2034)
        Label15.Text = Traducs.Traducs.Traduc(465)
        Label2.Text = Traducs.Traducs.Traduc(466)
        Mantener_PrecioManual_Barra.Text = Traducs.Traducs.Traduc(2037)
        Mantener_PrecioManual_Salon.Text = Traducs.Traducs.Traduc(2038)
        Label13.Text = Traducs.Traducs.Traduc(467)

        LblMaxiPantalla_Defecto.Text = Traducs.Traducs.Traduc(2039)
        Label14.Text = Traducs.Traducs.Traduc(468)
        LblMotivo_Regularizacion.Text = Traducs.Traducs.Traduc(2042)
        LblInformes_Nif.Text = Traducs.Traducs.Traduc(393)
        No_Cerrar_Turno_Si_Mesa_Con_Saldo.Text = Traducs.Traducs.Traduc(2045)
        No_Cerrar_Turno_Si_Tickets_Aparcados.Text = Traducs.Traducs.Traduc(2046)
        NoDesactivar_Combinado_AL_Cerrar_Ticket.Text = Traducs.Traducs.Traduc(2047)
        No_Permitir_Cambio_Empleado_Por_Operacion.Text = Traducs.Traducs.Traduc(2048)
        LblReferencia_TicAparcado.Text = Traducs.Traducs.Traduc(2049)
        RegularizationGroup.Text = Traducs.Traducs.Traduc(2050)
        LblInformes_Nombre_Empresa.Text = Traducs.Traducs.Traduc(2051)
        Label21.Text = Traducs.Traducs.Traduc(2052)
        LblNumeracion_Informes.Text = Traducs.Traducs.Traduc(1263)
        LblNumero_Max_Repeticiones_TicFac.Text = Traducs.Traducs.Traduc(2056)

        ' The email and reset group frames use keys 2274 and 2275.
        GroupBoxEmail.Text = Traducs.Traducs.Traduc(2274)

        GroupBoxPuestaACero.Text = Traducs.Traducs.Traduc(2275)
        ' Both "Avanzadas" controls share key 939 and so always show the same caption.
        Avanzadas1.Text = Traducs.Traducs.Traduc(939)
        Avanzadas2.Text = Traducs.Traducs.Traduc(939)
        BestCustomerPriceGroupBox.Text = Traducs.Traducs.Traduc(2059)
        TicketRulesGroupBox.Text = Traducs.Traducs.Traduc(2060)
        GroupBox21.Text = Traducs.Traducs.Traduc(2062)

        PersonalPriceGroupBox.Text = Traducs.Traducs.Traduc(764)

        GroupBoxTexto.Text = Traducs.Traducs.Traduc(2074)
        GroupBox7.Text = Traducs.Traducs.Traduc(2075)


        GroupBox19.Text = Traducs.Traducs.Traduc(2076)
        ReportsGroupBox.Text = Traducs.Traducs.Traduc(2077)
        PerfilGroup.Text = Traducs.Traducs.Traduc(2078)
        LblPassword_Bloqueo.Text = Traducs.Traducs.Traduc(2081)

        Pedir_Comensales.Text = Traducs.Traducs.Traduc(2082)
        Obligatorio_EntrarComensales.Text = Traducs.Traducs.Traduc(20537)
        LblPerfil_Plus.Text = Traducs.Traducs.Traduc(2083)
        Pedir_Motivo_Abonos.Text = Traducs.Traducs.Traduc(2091)
        Label20.Text = Traducs.Traducs.Traduc(21200)
        Pedir_Motivo_Anulaciones.Text = Traducs.Traducs.Traduc(1293)
        Pedir_Motivo_AnulacionesComprobante.Text = Traducs.Traducs.Traduc(21201)
        Pedir_Motivo_AnulacionesCocina.Text = Traducs.Traducs.Traduc(21202)
        Pedir_Motivo_Invitaciones.Text = Traducs.Traducs.Traduc(14604)
        Label3.Text = Traducs.Traducs.Traduc(2094)
        lb_export_auto.Text = Traducs.Traducs.Traduc(2095)
        LblInformes_Poblacion.Text = Traducs.Traducs.Traduc(9)
        ' Five labels share key 1565 with suffixes " 1" to " 5", built the same way as the
        ' parameter tabs.
        Label4.Text = Traducs.Traducs.Traduc(1565) & " " & "1"
        Label5.Text = Traducs.Traducs.Traduc(1565) & " " & "2"
        Label6.Text = Traducs.Traducs.Traduc(1565) & " " & "3"
        Label7.Text = Traducs.Traducs.Traduc(1565) & " " & "4"
        Label8.Text = Traducs.Traducs.Traduc(1565) & " " & "5"
        Recuperar_Empleado_Ultima_Linea.Text = Traducs.Traducs.Traduc(2103)
        VisualizarOpcion_EnviosEmail.Text = Traducs.Traducs.Traduc(20227)
        LblFondo_Espera_Ruta_Imagen.Text = Traducs.Traducs.Traduc(107)
        Label17.Text = Traducs.Traducs.Traduc(473)
        SecondaryTextLabel.Text = Traducs.Traducs.Traduc(2107)
        ' The label and the group box share key 2108, so they always show the same text.
        Codigo_Segunda_PantallaLabel.Text = Traducs.Traducs.Traduc(2108)
        GroupBox37.Text = Traducs.Traducs.Traduc(2108)
        GroupBox20.Text = Traducs.Traducs.Traduc(2111)

        ' Terminal_Destino_RegaloLabel and _sectionLabel3 below take keys from the 22000 range,
        ' apart from the neighbouring 2000-range captions.
        Terminal_Destino_RegaloLabel.Text = Traducs.Traducs.Traduc(22038)

        _sectionLabel3.Text = Traducs.Traducs.Traduc(22052)

        Texto_ConsumicionLabel.Text = Traducs.Traducs.Traduc(2282)

        LblTexto_Display_Cortesia_Linea1.Text = Traducs.Traducs.Traduc(2114)
        LblTexto_Display_Cortesia_Linea2.Text = Traducs.Traducs.Traduc(2115)
        LblTexto_Emision_Comprobante.Text = Traducs.Traducs.Traduc(2116)
        LblTexto_Display_Linea_Final1.Text = Traducs.Traducs.Traduc(2117)
        LblTexto_Display_Linea_Final2.Text = Traducs.Traducs.Traduc(2118)
        LblTexto_Display_Linea_Inicial1.Text = Traducs.Traducs.Traduc(2119)
        LblTexto_Display_Linea_Inicial2.Text = Traducs.Traducs.Traduc(2120)
        ' From here to the toolbar button, captions follow one key per control with no suffixes or
        ' formatting.
        QuantityGroupBox.Text = Traducs.Traducs.Traduc(1734)
        Aparca_Tic_Empleado.Text = Traducs.Traducs.Traduc(2122)
        LblFondo_Espera_Tiempo_Activacion.Text = Traducs.Traducs.Traduc(2123)
        PasswordLockCaptionLabel.Text = Traducs.Traducs.Traduc(2124)
        DisplayLinesLabel.Text = Traducs.Traducs.Traduc(2125)
        Label1.Text = Traducs.Traducs.Traduc(2126)
        FormaPagoGroup.Text = Traducs.Traducs.Traduc(2127)

        Tipo_Precio_EntradasLabel.Text = Traducs.Traducs.Traduc(2283)

        LblTipo_Precio_Personal.Text = Traducs.Traducs.Traduc(2128)
        Tipo_Precio_RegaloLabel.Text = Traducs.Traducs.Traduc(2129)
        Tipo_Precio_SDOLabel.Text = Traducs.Traducs.Traduc(2130)
        Con_Dto_Linea.Text = Traducs.Traducs.Traduc(2131)
        ' Con_Suplementos is given the same value twice in a row. The second assignment leaves the
        ' result unchanged.
        Con_Suplementos.Text = Traducs.Traducs.Traduc(2132)
        Con_Suplementos.Text = Traducs.Traducs.Traduc(2132)
        ' The toolbar save button is translated here along with the form controls, using key 2133.
        SaveToolStripButton.Text = Traducs.Traducs.Traduc(2133)
        Label16.Text = Traducs.Traducs.Traduc(477)
        FirstGroupBox.Text = Traducs.Traducs.Traduc(2134)
        ' As with Con_Suplementos, VisualizacionDisplayPeso gets the same key on two lines in a
        ' row and ends with that one caption.
        VisualizacionDisplayPeso.Text = Traducs.Traducs.Traduc(2135)
        VisualizacionDisplayPeso.Text = Traducs.Traducs.Traduc(2135)
        Visualizar_Camarero_Comanda.Text = Traducs.Traducs.Traduc(2136)
        Visualizar_Nivel_Comandas.Text = Traducs.Traducs.Traduc(2137)



        Terminal_Bloqueado.Text = Traducs.Traducs.Traduc(13660)

        Motivo_BloqueoLabel.Text = Traducs.Traducs.Traduc(182)

        ' Two cash-entry cancel options, indexes 0 and 1, using keys 1479 and 14146.
        Opcion_AnularApuntesCaja.Items(0).DisplayText = Traducs.Traducs.Traduc(1479)
        Opcion_AnularApuntesCaja.Items(1).DisplayText = Traducs.Traducs.Traduc(14146)
        GroupBox43.Text = Traducs.Traducs.Traduc(14147)
        LblTerminalMasterCaja.Text = Traducs.Traducs.Traduc(14762)
        Vending_HoraCierreAutomaticoLabel.Text = Traducs.Traducs.Traduc(15604)
        ' Four closing options for the vending tab, filled with keys 15610 to 15613 in item order
        ' 0 to 3.
        VendingCierreOptionEditor.Items(0).DisplayText = Traducs.Traducs.Traduc(15610)
        VendingCierreOptionEditor.Items(1).DisplayText = Traducs.Traducs.Traduc(15611)
        VendingCierreOptionEditor.Items(2).DisplayText = Traducs.Traducs.Traduc(15612)
        VendingCierreOptionEditor.Items(3).DisplayText = Traducs.Traducs.Traduc(15613)
        Label25.Text = Traducs.Traducs.Traduc(15607)
        Label26.Text = Traducs.Traducs.Traduc(15727)
        ' The looked-up text is used as a composite format string, and Nombre_Impuesto_Corto fills
        ' its placeholder. For example, the text "Base {0}" with a value of "X" gives "Base X". If
        ' the translation has no placeholder, the value is simply not shown.
        Label27.Text = String.Format(Traducs.Traducs.Traduc(22193), AppState.GeneralParams.Nombre_Impuesto_Corto)
        ' Same pattern as the line above with key 22194. ThirdLabel and Label41 further down use
        ' keys 22195 and 22196 the same way.
        SecondLabel.Text = String.Format(Traducs.Traducs.Traduc(22194), AppState.GeneralParams.Nombre_Impuesto_Corto)

        Trabajar_ConTodosLosSalones.Text = Traducs.Traducs.Traduc(17591)
        ' The five room labels share key 17592 with suffixes " 1" to " 5". The label ending in
        ' "Second" gets " 1" and SalonTextLabel gets " 2", so the control names do not track the
        ' displayed number.
        SalonTextLabelSecond.Text = Traducs.Traducs.Traduc(17592) & " " & "1"
        SalonTextLabel.Text = Traducs.Traducs.Traduc(17592) & " " & "2"
        Label34.Text = Traducs.Traducs.Traduc(17592) & " " & "3"
        Label33.Text = Traducs.Traducs.Traduc(17592) & " " & "4"
        SalonQuinaryTextLabel.Text = Traducs.Traducs.Traduc(17592) & " " & "5"

        Multiseleccion_Lineas.Text = Traducs.Traducs.Traduc(17761)

        GroupBoxInvitaciones.Text = Traducs.Traducs.Traduc(14761)

        Label37.Text = Traducs.Traducs.Traduc(19694)
        AvisarSiClienteConTicketsPendientes.Text = Traducs.Traducs.Traduc(20523)
        LblAlmacen_Salida_Comandas_Externas.Text = Traducs.Traducs.Traduc(21450)
        ' Three labels share key 22041 and show identical text.
        Label29.Text = Traducs.Traducs.Traduc(22041)
        Label31.Text = Traducs.Traducs.Traduc(22041)
        Label32.Text = Traducs.Traducs.Traduc(22041)
        ' Formatted like Label27 and SecondLabel: the translation is a format string and the short
        ' name from the general parameters is inserted at its placeholder.
        ThirdLabel.Text = String.Format(Traducs.Traducs.Traduc(22195), AppState.GeneralParams.Nombre_Impuesto_Corto)
        Label41.Text = String.Format(Traducs.Traducs.Traduc(22196), AppState.GeneralParams.Nombre_Impuesto_Corto)

        MonitorDeEntrega_Activo.Text = Traducs.Traducs.Traduc(22197)
        Label43.Text = Traducs.Traducs.Traduc(22198)
        ' Delivery-monitor alert choices: the bar editor and the tables editor each get keys
        ' 22199, 22200 and 22201 at positions 0 to 2, so both list the same three options in the
        ' same order.
        AvisoBarra_MonitorDeEntrega.Items(0).DisplayText = Traducs.Traducs.Traduc(22199)
        AvisoBarra_MonitorDeEntrega.Items(1).DisplayText = Traducs.Traducs.Traduc(22200)
        AvisoBarra_MonitorDeEntrega.Items(2).DisplayText = Traducs.Traducs.Traduc(22201)
        AvisoMesas_MonitorDeEntrega.Items(0).DisplayText = Traducs.Traducs.Traduc(22199)
        AvisoMesas_MonitorDeEntrega.Items(1).DisplayText = Traducs.Traducs.Traduc(22200)
        AvisoMesas_MonitorDeEntrega.Items(2).DisplayText = Traducs.Traducs.Traduc(22201)

        GroupBox8.Text = Traducs.Traducs.Traduc(22202)

        ' Invoice and delivery-note printer labels: two use 22000-range keys and three reuse older
        ' keys.
        Label47.Text = Traducs.Traducs.Traduc(22044)
        LblImpresora_Facturas.Text = Traducs.Traducs.Traduc(2028)
        Label46.Text = Traducs.Traducs.Traduc(22045)
        FifthLabel.Text = Traducs.Traducs.Traduc(1313)
        LblImpresora_Albaranes.Text = Traducs.Traducs.Traduc(2024)

        GroupBox4.Text = Traducs.Traducs.Traduc(2040)

        ConCliente_PermitirFacSim.Text = Traducs.Traducs.Traduc(22049)
        ConCliente_PermitirAlbaran.Text = Traducs.Traducs.Traduc(22047)

        ConCliente_PermitirFacAlbaran.Text = Traducs.Traducs.Traduc(22203)
        PaymentGroupBox.Text = Traducs.Traducs.Traduc(22675)
        AbrirCajonDespuesDeCerrar.Text = Traducs.Traducs.Traduc(22676)
        ' Four close-on-payment choices. Items 1 and 2 reuse older keys 1615 and 1616, while items
        ' 0 and 3 use keys 22677 and 22678.
        OpcionParaCerrarAlCobrar.Items(0).DisplayText = Traducs.Traducs.Traduc(22677)
        OpcionParaCerrarAlCobrar.Items(1).DisplayText = Traducs.Traducs.Traduc(1615)
        OpcionParaCerrarAlCobrar.Items(2).DisplayText = Traducs.Traducs.Traduc(1616)
        OpcionParaCerrarAlCobrar.Items(3).DisplayText = Traducs.Traducs.Traduc(22678)

        ' The last group of keys, 23064 to 23072, covers the direct-payment, day-close and
        ' cash-drawer captions.
        DesactivarPagoDirectoConsumoPersonal.Text = Traducs.Traducs.Traduc(23064)
        No_Cerrar_Dia_Si_Mesa_Con_Saldo.Text = Traducs.Traducs.Traduc(23068)
        No_Cerrar_Dias_Si_Tickets_Aparcados.Text = Traducs.Traducs.Traduc(23067)
        StatusLabel.Text = Traducs.Traducs.Traduc(23070)
        CashDrawerGroupBox.Text = Traducs.Traducs.Traduc(23071)
        VisualizarEtiquetaComprobanteEnTpv.Text = Traducs.Traducs.Traduc(23072)
        ' These two captions are fixed Spanish literals and are not looked up, so they read the
        ' same whatever language the other captions resolve to.
        HoldTablesLabel.Text = "Diseño Presupuestos"
        Label51.Text = "Impresora Presupuestos"

    End Sub
End Class
