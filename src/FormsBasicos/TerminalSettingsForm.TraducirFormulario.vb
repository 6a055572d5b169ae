' Fills in the visible text of the terminal settings form: tab captions, option-list entries,
' labels, group boxes and check boxes. It does this by overriding TraducirFormulario from
' CapaUtil.zFormBase, running the base version first and then assigning each control's text. Most
' texts come from Traduc called with a fixed number; the import lets Traduc be written without
' qualification. The last few texts are literal strings. Tabs are found by key and list entries by
' position, so the designer's keys and item order must match what is used here.
Imports Traducs.Traducs

Partial Class TerminalSettingsForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Takes no input and returns nothing; its only effect is to set Text or DisplayText on
    ''' controls of this form. Any control not named here keeps whatever text it had before,
    ''' possibly set by the base call.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        ' The base class runs first, so for any control that it also sets, the assignment made
        ' below is the one left on screen.
        MyBase.TraducirFormulario()
        ' Tabs are looked up by key string, not by position. Renaming a tab key in the designer
        ' means changing the matching string here too.
        SettingsTab.Tabs("Generalidades").Text = Traduc(2012)
        SettingsTab.Tabs("Facturas").Text = Traduc(1224)
        ' Four parameter tabs share the Traduc(2067) text and differ only by the appended number.
        ' Param5 gets its own string, so Param6 carries the suffix " 5". For example, the Param6
        ' tab shows Traduc(2067) followed by " 5".
        SettingsTab.Tabs("Param1").Text = Traduc(2067) & " 1"
        SettingsTab.Tabs("Param2").Text = Traduc(2067) & " 2"
        SettingsTab.Tabs("Param3").Text = Traduc(2067) & " 3"
        SettingsTab.Tabs("Param4").Text = Traduc(2067) & " 4"
        SettingsTab.Tabs("Param5").Text = Traduc(1969)
        SettingsTab.Tabs("Param6").Text = Traduc(2067) & " 5"
        ' Entries are addressed by index 0 to 3, so each label is tied to a position, not to a
        ' stored value. Each index used must exist in the control's item list. If the entries are
        ' reordered in the designer, these texts attach to the wrong options.
        Tipo_Agrupacion.Items(0).DisplayText = Traduc(2022)
        Tipo_Agrupacion.Items(1).DisplayText = Traduc(2023)
        Tipo_Agrupacion.Items(2).DisplayText = Traduc(2020)
        Tipo_Agrupacion.Items(3).DisplayText = Traduc(2021)
        Tipo_Impresion_Informes.Items(0).DisplayText = Traduc(1233)
        Tipo_Impresion_Informes.Items(1).DisplayText = Traduc(2173)
        Informes_Codigo_Desc.Items(0).DisplayText = Traduc(1240)
        Informes_Codigo_Desc.Items(1).DisplayText = Traduc(1241)
        Peticion_Cambio.Items(0).DisplayText = Traduc(2184)
        Peticion_Cambio.Items(1).DisplayText = Traduc(2183)
        Peticion_Cambio.Items(2).DisplayText = Traduc(2185)
        Cantidad_Sola.Items(0).DisplayText = Traduc(1961)
        Cantidad_Sola.Items(1).DisplayText = Traduc(1962)
        ' This list has four positions, and index 2 takes its text from a number outside the
        ' neighbouring range. The position is what decides which entry gets which text.
        Pago_Directo.Items(0).DisplayText = Traduc(2066)
        Pago_Directo.Items(1).DisplayText = Traduc(2063)
        Pago_Directo.Items(2).DisplayText = Traduc(15771)
        Pago_Directo.Items(3).DisplayText = Traduc(2065)
        PrinterLabelSecondary.Text = Traduc(1999)
        Modo_Balanza.Items(0).DisplayText = Traduc(2169)
        Modo_Balanza.Items(1).DisplayText = Traduc(2177)
        Modo_Balanza.Items(2).DisplayText = Traduc(2176)
        Apagar_Ordenador.Items(0).DisplayText = Traduc(2044)
        Apagar_Ordenador.Items(1).DisplayText = Traduc(2101)
        Apagar_Ordenador.Items(2).DisplayText = Traduc(1956)
        DevoluIVA.Text = Traduc(1946)
        Activar_Segunda_Pantalla.Text = Traduc(1951)
        Actualizar_Almacen_En_Cierre.Text = Traduc(1952)
        LblAlmacen_Salida.Text = Traduc(1954)
        ClosingGroupBox.Text = Traduc(1955)
        WarningGroupBox.Text = Traduc(1958)
        GroupBox30.Text = Traduc(1959)
        ' Traduc(1616) is used again at the end, for item 2 of OpcionParaCerrarAlCobrar. That
        ' check box and that list entry therefore always show identical text.
        Cerrar_Sin_Imprimir.Text = Traduc(1616)
        VisualizarOpcion_EnviosEmail.Text = Traduc(20227)
        LblCodigo.Text = Traduc(1)
        CommunicationsLabel.Text = Traduc(2167)
        Label2.Text = Traduc(1965)
        LblCodigo_Local.Text = Traduc(1966)
        LblComentario_Repeticiones_TicFac.Text = Traduc(2168)
        Coment_Tic_Aparcados.Text = Traduc(1968)
        GroupBox6.Text = Traduc(1970)
        Label11.Text = Traduc(1971)
        Control_Empleados.Text = Traduc(1972)
        LblDescripcion.Text = Traduc(51)
        ' The " %" suffix is appended after the lookup, so the percent sign appears whatever
        ' string Traduc returns.
        LblDescuento.Text = Traduc(1723) & " %"
        LblInformes_Direccion.Text = Traduc(4)
        Label9.Text = Traduc(1976)
        Label10.Text = Traduc(1977)
        Label14.Text = Traduc(2170)
        CourtesyTimeLabel.Text = Traduc(1982)
        VouchersLabel.Text = Traduc(2172)
        GroupBox5.Text = Traduc(901)
        Empleado_Grafico.Text = Traduc(1989)
        LblCamarero_Defecto.Text = Traduc(1990)
        GroupBox1.Text = Traduc(1991)
        Entrada_Deposito.Text = Traduc(1992)
        Enviar_Datos_Comunicaciones_Cierre.Text = Traduc(1993)
        Enviar_Datos_Comunicaciones_Cierre_Turno.Text = Traduc(17588)
        Enviar_Datos_Por_Red_AlCierre.Text = Traduc(1994)
        Enviar_Datos_Red_Cierre_Turno.Text = Traduc(17589)
        Label18.Text = Traduc(15406)
        Label17.Text = Traduc(15407)
        ' Both collection lists start with the same Traduc(15408) text for item 0. Their item 1
        ' texts differ: 15409 here and 20434 below. This list also has a third entry that the
        ' e-mail list lacks.
        Enviar_Recaudacion_Cierre_Dia.Items(0).DisplayText = Traduc(15408)
        Enviar_Recaudacion_Cierre_Dia.Items(1).DisplayText = Traduc(15409)
        Enviar_Recaudacion_Cierre_Dia.Items(2).DisplayText = Traduc(15410)
        Enviar_Recaudacion_PorEmail_AlCierre.Items(0).DisplayText = Traduc(15408)
        Enviar_Recaudacion_PorEmail_AlCierre.Items(1).DisplayText = Traduc(20434)
        GroupBox4.Text = Traduc(1997)
        Exportar_Datos_Cierre_Dia.Text = Traduc(1998)
        LblForma_Pago1.Text = Traduc(22031)
        GroupBox10.Text = Traduc(1426)
        Hora_Informes.Text = Traduc(1229)
        Empleados_Solo_Con_Dispositivo.Text = Traduc(2013)
        LblImp_Aviso_Caja1.Text = Traduc(2016)
        LblImp_Aviso_Caja2.Text = Traduc(2017)
        LblImp_Aviso_Caja3.Text = Traduc(2018)
        GroupingGroupBox.Text = Traduc(2019)
        LblImpresora_Cajon.Text = Traduc(1234)
        LblImpresora_Comprobante_Tic.Text = Traduc(2025)
        Impresora_Comprobante_Tic_AparcLabel.Text = Traduc(2026)
        LblImpresora_Display.Text = Traduc(2027)
        LblImpresora_Informes.Text = Traduc(1235)
        LblImpresora_Tickets.Text = Traduc(2031)
        Imprimir_Comprobante_Aparcar.Text = Traduc(2033)
        Imprimir_Ticket.Text = Traduc(2034)
        Mantener_PrecioManual_Barra.Text = Traduc(2174)
        LblMaxiPantalla_Defecto.Text = Traduc(2039)
        DisplayGroup.Text = Traduc(2175)
        LblMotivo_Regularizacion.Text = Traduc(2042)
        LblInformes_Nif.Text = Traduc(393)
        No_Cerrar_Turno_Si_Tickets_Aparcados.Text = Traduc(2046)
        No_Permitir_Cambio_Empleado_Por_Operacion.Text = Traduc(2048)
        LblReferencia_TicAparcado.Text = Traduc(2049)
        GroupBox3.Text = Traduc(2050)
        LblInformes_Nombre_Empresa.Text = Traduc(2051)
        Label12.Text = Traduc(2052)
        LblNumeracion_Informes.Text = Traduc(1263)
        LblNumero_Max_Repeticiones_TicFac.Text = Traduc(2179)
        LblNumeracion_Vale.Text = Traduc(2181)
        ' Both Avanzadas controls get the same string, Traduc(939), so they read alike in the two
        ' places they appear.
        Avanzadas1.Text = Traduc(939)
        Avanzadas2.Text = Traduc(939)
        EmployeesGroup.Text = Traduc(2060)
        ExtraGroupBox.Text = Traduc(764)
        ReportsGroup.Text = Traduc(2077)
        DetailGroupBox.Text = Traduc(2078)
        LblPassword_Bloqueo.Text = Traduc(2081)
        LblPerfil_Plus.Text = Traduc(2083)
        Pedir_Motivo_Abonos.Text = Traduc(2091)
        Label13.Text = Traduc(21200)
        Pedir_Motivo_Anulaciones.Text = Traduc(1293)
        Pedir_Motivo_AnulacionesComprobante.Text = Traduc(21201)
        AutoPrintCheck.Text = Traduc(22039)
        AutoNumberCheck.Text = Traduc(22040)
        Label3.Text = Traduc(2094)
        lb_export_auto.Text = Traduc(2095)
        LblInformes_Poblacion.Text = Traduc(9)
        ' Five labels share one base text and are told apart only by the appended " 1" to " 5".
        ' For example, Label8 shows Traduc(1565) followed by " 5".
        Label4.Text = Traduc(1565) & " 1"
        Label5.Text = Traduc(1565) & " 2"
        Label6.Text = Traduc(1565) & " 3"
        Label7.Text = Traduc(1565) & " 4"
        Label8.Text = Traduc(1565) & " 5"
        Recuperar_Empleado_Ultima_Linea.Text = Traduc(2103)
        ' The label and GroupBox8 both use Traduc(2108), so they always show the same text.
        Codigo_Segunda_PantallaLabel.Text = Traduc(2108)
        GroupBox8.Text = Traduc(2108)
        GroupBox36.Text = Traduc(19696)
        GroupBoxCommunications.Text = Traduc(19695)
        Label30.Text = Traduc(19694)
        PrinterLabel.Text = Traduc(2186)
        RegularizationToolButton.Text = Traduc(2187)
        Terminal_Destino_RegaloLabel.Text = Traduc(22038)
        LblTexto_Display_Cortesia_Linea1.Text = Traduc(2114)
        LblTexto_Display_Cortesia_Linea2.Text = Traduc(2115)
        LblTexto_Emision_Comprobante.Text = Traduc(2116)
        LblTexto_Display_Linea_Final1.Text = Traduc(2117)
        LblTexto_Display_Linea_Final2.Text = Traduc(2118)
        LblTexto_Display_Linea_Inicial1.Text = Traduc(2119)
        LblTexto_Display_Linea_Inicial2.Text = Traduc(2120)
        GiftTicketGroup.Text = Traduc(2188)
        Ticket_Regalo_Tda.Text = Traduc(22050)
        SoloQuantityGroupBox.Text = Traduc(1734)
        Aparca_Tic_Empleado.Text = Traduc(2122)
        SeriesHeaderLabel.Text = Traduc(2124)
        DisplayTextGroupLabel.Text = Traduc(2125)
        Label1.Text = Traduc(2126)
        FooterGroupBox.Text = Traduc(2189)
        Tipo_Precio_RegaloLabel.Text = Traduc(2129)
        Con_Dto_Linea.Text = Traduc(2131)
        ToolbarButton.Text = Traduc(2133)
        VouchersGroup.Text = Traduc(2190)
        VisualizacionDisplayPeso.Text = Traduc(2135)
        BorrarDisplayDespuesDeTicket.Text = Traduc(14079)
        Visualizar_Camarero_Comanda.Text = Traduc(2136)
        Terminal_Bloqueado.Text = Traduc(13660)
        Motivo_BloqueoLabel.Text = Traduc(182)
        Label15.Text = Traduc(13879)
        ' This list is given texts for two positions only, index 0 and index 1.
        Opcion_AnularApuntesCaja.Items(0).DisplayText = Traduc(1479)
        Opcion_AnularApuntesCaja.Items(1).DisplayText = Traduc(14146)
        SeriesGroupBox.Text = Traduc(14147)
        ' Labels on the later tabs follow the same pattern: one fixed number per control, each
        ' assigned once. A given control can be moved or renamed in the designer only if its line
        ' here is updated to match.
        Impresora_Fra_RectificativasLabel.Text = Traduc(2029)
        GroupBoxTerminal.Text = Traduc(14761)
        LblTerminalMasterCaja.Text = Traduc(14762)
        Label19.Text = Traduc(15727)
        Label20.Text = Traduc(2030)
        Multiseleccion_Lineas.Text = Traduc(17761)
        Label21.Text = Traduc(22051)
        AvisarSiClienteConTicketsPendientes.Text = Traduc(20523)
        Esperar_Avisos_Jalsavelnda.Text = Traduc(15942)
        LblAlmacen_Salida_Comandas_Externas.Text = Traduc(21450)
        Label16.Text = Traduc(22041)
        ChannelHeaderLabel.Text = Traduc(22046)
        Label23.Text = Traduc(22257)
        ErroresGroupBox.Text = Traduc(22675)
        AbrirCajonDespuesDeCerrar.Text = Traduc(22676)
        ' Four closing options are labelled by index 0 to 3. Item 1 and item 2 reuse the numbers
        ' 1615 and 1616, so item 2 matches the Cerrar_Sin_Imprimir check box.
        OpcionParaCerrarAlCobrar.Items(0).DisplayText = Traduc(22677)
        OpcionParaCerrarAlCobrar.Items(1).DisplayText = Traduc(1615)
        OpcionParaCerrarAlCobrar.Items(2).DisplayText = Traduc(1616)
        OpcionParaCerrarAlCobrar.Items(3).DisplayText = Traduc(22678)
        ' From here to the end, the texts are fixed Spanish literals and are not passed through
        ' Traduc. These five captions therefore stay the same whatever Traduc returns for the
        ' other controls.
        Label24.Text = "Serie Destino Docs. Importe Cero"
        No_Cerrar_Dias_Si_Tickets_Aparcados.Text = "No Cerrar Día Si Tickets Aparcados"
        PresupuestosTpvLabel.Text = "Diseño Presupuestos"
        Label46.Text = "Impresora Presupuestos"
        Label25.Text = "Serie Albaranes Balanza Emisor"
    End Sub
End Class
