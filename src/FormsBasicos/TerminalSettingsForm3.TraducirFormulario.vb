' Sets the display text of the terminal-settings form's tabs, option-set items, check editors,
' labels, group boxes and two buttons. Most of this text comes from Traducs.Traducs.Traduc, which
' is called with an integer key. Its one method overrides the TraducirFormulario hook of
' CapaUtil.zFormBase. It calls the base version first and then assigns each caption in a fixed
' sequence, reading controls the designer must already have created. Option-set captions are
' assigned by item position, and several captions add literal text after the looked-up string. The
' last two captions are plain literals that never go through the lookup.
Partial Class TerminalSettingsForm3
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' The method keeps no state of its own. Every caption is either Traduc's result for a fixed
    ''' key or a literal, so calling it again just reassigns the same properties with whatever
    ''' Traduc returns at that moment. Each control field is read directly, so any that are still
    ''' Nothing would cause a NullReferenceException partway through.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        ' Runs the inherited translation first. If the base assigns text to any of the controls
        ' below, these later assignments replace it.
        MyBase.TraducirFormulario()

        ' Tabs are fetched by their key string, so each key here has to match the key given to the
        ' tab in the designer. The cast to UltraTab is what exposes the Text property.
        CType(Me.MainTabEditor.Tabs("Generalidades"), Infragistics.Win.UltraWinTabControl.UltraTab).Text = Traducs.Traducs.Traduc(2012)
        ' Four tabs share key 2067 and differ only by the literal number appended after the
        ' lookup. That number is never translated; for example, Param2 shows Traduc(2067) followed
        ' by " 2".
        CType(Me.MainTabEditor.Tabs("Param1"), Infragistics.Win.UltraWinTabControl.UltraTab).Text = Traducs.Traducs.Traduc(2067) + " 1"
        CType(Me.MainTabEditor.Tabs("Param2"), Infragistics.Win.UltraWinTabControl.UltraTab).Text = Traducs.Traducs.Traduc(2067) + " 2"
        CType(Me.MainTabEditor.Tabs("Param3"), Infragistics.Win.UltraWinTabControl.UltraTab).Text = Traducs.Traducs.Traduc(2067) + " 3"
        CType(Me.MainTabEditor.Tabs("Param4"), Infragistics.Win.UltraWinTabControl.UltraTab).Text = Traducs.Traducs.Traduc(2067) + " 4"
        ' Param5 gets its own key with no suffix, while Param6 continues the shared 2067 series
        ' with suffix " 5". The visible numbers therefore do not follow the tab keys.
        CType(Me.MainTabEditor.Tabs("Param5"), Infragistics.Win.UltraWinTabControl.UltraTab).Text = Traducs.Traducs.Traduc(1969)
        CType(Me.MainTabEditor.Tabs("Param6"), Infragistics.Win.UltraWinTabControl.UltraTab).Text = Traducs.Traducs.Traduc(2067) + " 5"
        CType(Me.MainTabEditor.Tabs("Facturas"), Infragistics.Win.UltraWinTabControl.UltraTab).Text = Traducs.Traducs.Traduc(1224)

        ' Option-set items are addressed by index, not by value. The index used here must match
        ' the item order set in the designer, because reordering or inserting items there shifts
        ' which caption each item receives. The CType to UltraOptionSet is needed to reach Items.
        CType(Me.Tipo_Impresion_Informes, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(0).DisplayText = Traducs.Traducs.Traduc(1233)
        CType(Me.Tipo_Impresion_Informes, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(1).DisplayText = Traducs.Traducs.Traduc(2173)
        ' Informes_Codigo_Desc has two items, indexes 0 and 1, and each gets a caption from its
        ' own key.
        CType(Me.Informes_Codigo_Desc, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(0).DisplayText = Traducs.Traducs.Traduc(1240)
        CType(Me.Informes_Codigo_Desc, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(1).DisplayText = Traducs.Traducs.Traduc(1241)

        ' Peticion_Cambio has three captions for indexes 0, 1 and 2. They are written in index
        ' order, which need not match key order.
        CType(Me.Peticion_Cambio, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(0).DisplayText = Traducs.Traducs.Traduc(2184)
        CType(Me.Peticion_Cambio, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(1).DisplayText = Traducs.Traducs.Traduc(2183)
        CType(Me.Peticion_Cambio, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(2).DisplayText = Traducs.Traducs.Traduc(2185)

        ' Cantidad_Sola has two items, each captioned once.
        CType(Me.Cantidad_Sola, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(0).DisplayText = Traducs.Traducs.Traduc(1961)
        CType(Me.Cantidad_Sola, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(1).DisplayText = Traducs.Traducs.Traduc(1962)

        ' Pago_Directo gets four captions, for indexes 0 through 3. Each index is set exactly
        ' once, and the key for index 2 is not adjacent to the others; what matters is only which
        ' index it is written to.
        CType(Me.Pago_Directo, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(0).DisplayText = Traducs.Traducs.Traduc(2066)
        CType(Me.Pago_Directo, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(1).DisplayText = Traducs.Traducs.Traduc(2063)
        CType(Me.Pago_Directo, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(2).DisplayText = Traducs.Traducs.Traduc(15771)
        CType(Me.Pago_Directo, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(3).DisplayText = Traducs.Traducs.Traduc(2065)

        ' This caption sits between the Pago_Directo option set and the Apagar_Ordenador option
        ' set and gets its own key.
        Me.DirectPaymentCardLabel.Text = Traducs.Traducs.Traduc(1999)

        ' Apagar_Ordenador gets three captions, for indexes 0 to 2, in the same positional scheme
        ' as the other option sets.
        CType(Me.Apagar_Ordenador, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(0).DisplayText = Traducs.Traducs.Traduc(2044)
        CType(Me.Apagar_Ordenador, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(1).DisplayText = Traducs.Traducs.Traduc(2101)
        CType(Me.Apagar_Ordenador, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(2).DisplayText = Traducs.Traducs.Traduc(1956)

        ' Check editors are cast to UltraCheckEditor before Text is set. If a designer field were
        ' replaced by a control of another type, the CType would throw InvalidCastException when
        ' this method runs.
        CType(Me.DevoluIVA, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1946)
        CType(Me.Activar_Segunda_Pantalla, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1951)
        CType(Me.Actualizar_Almacen_En_Cierre, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1952)
        Me.LblAlmacen_Salida.Text = Traducs.Traducs.Traduc(1954)
        Me.ShutdownGroupBox.Text = Traducs.Traducs.Traduc(1955)
        Me.AvisoCajaGroupBox.Text = Traducs.Traducs.Traduc(1958)
        Me.GroupBox30.Text = Traducs.Traducs.Traduc(1959)
        ' Key 1616 is used again at the end for item 2 of OpcionParaCerrarAlCobrar, so both places
        ' show the same looked-up text.
        CType(Me.Cerrar_Sin_Imprimir, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1616)
        CType(Me.VisualizarOpcion_EnviosEmail, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(20228)

        ' Labels and group boxes are set without a cast, because Text is reached directly on each
        ' field.
        Me.LblCodigo.Text = Traducs.Traducs.Traduc(1)
        Me.CodigoComunicacionesLabel.Text = Traducs.Traducs.Traduc(2167)
        Me.Label2.Text = Traducs.Traducs.Traduc(1965)
        Me.LblCodigo_Local.Text = Traducs.Traducs.Traduc(1966)
        Me.LblComentario_Repeticiones_TicFac.Text = Traducs.Traducs.Traduc(2168)
        CType(Me.Coment_Tic_Aparcados, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1968)
        Me.GroupBox6.Text = Traducs.Traducs.Traduc(1970)
        Me.Label11.Text = Traducs.Traducs.Traduc(1971)
        CType(Me.Control_Empleados, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1972)
        Me.LblDescripcion.Text = Traducs.Traducs.Traduc(51)
        ' The literal " %" is appended after the lookup, so the percent sign always follows
        ' whatever text Traduc returns for key 1723.
        Me.LblDescuento.Text = Traducs.Traducs.Traduc(1723) + " %"
        Me.LblInformes_Direccion.Text = Traducs.Traducs.Traduc(4)
        Me.Label9.Text = Traducs.Traducs.Traduc(1976)
        Me.Label10.Text = Traducs.Traducs.Traduc(1977)
        Me.Label1.Text = Traducs.Traducs.Traduc(2833)
        Me.Label14.Text = Traducs.Traducs.Traduc(2170)
        Me.CourtesyMessageTimeLabel.Text = Traducs.Traducs.Traduc(1982)
        Me.ValesLabel.Text = Traducs.Traducs.Traduc(2172)
        Me.GroupBox5.Text = Traducs.Traducs.Traduc(901)
        CType(Me.Empleado_Grafico, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1989)
        Me.LblCamarero_Defecto.Text = Traducs.Traducs.Traduc(1990)
        Me.GroupBox1.Text = Traducs.Traducs.Traduc(1991)
        CType(Me.Entrada_Deposito, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1992)
        CType(Me.Enviar_Datos_Comunicaciones_Cierre, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1993)
        ' The same-day and per-shift variants of the communications send option each get their own
        ' key. Here the shift variant uses 17588, and the network pair below uses 1994 and 17589.
        CType(Me.Enviar_Datos_Comunicaciones_Cierre_Turno, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(17588)
        CType(Me.Enviar_Datos_Por_Red_AlCierre, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1994)
        CType(Me.Enviar_Datos_Red_Cierre_Turno, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(17589)
        Me.Label18.Text = Traducs.Traducs.Traduc(15406)
        Me.Label17.Text = Traducs.Traducs.Traduc(15407)
        ' Enviar_Recaudacion_Cierre_Dia gets three captions. Its item 0 shares key 15408 with item
        ' 0 of Enviar_Recaudacion_PorEmail_AlCierre, so those two items read alike.
        CType(Me.Enviar_Recaudacion_Cierre_Dia, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(0).DisplayText = Traducs.Traducs.Traduc(15408)
        CType(Me.Enviar_Recaudacion_Cierre_Dia, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(1).DisplayText = Traducs.Traducs.Traduc(15409)
        CType(Me.Enviar_Recaudacion_Cierre_Dia, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(2).DisplayText = Traducs.Traducs.Traduc(15410)
        ' Enviar_Recaudacion_PorEmail_AlCierre is given captions only for indexes 0 and 1. Its
        ' second item uses key 20434 rather than following the neighbouring set's keys.
        CType(Me.Enviar_Recaudacion_PorEmail_AlCierre, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(0).DisplayText = Traducs.Traducs.Traduc(15408)
        CType(Me.Enviar_Recaudacion_PorEmail_AlCierre, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(1).DisplayText = Traducs.Traducs.Traduc(20434)
        Me.GroupBox4.Text = Traducs.Traducs.Traduc(1997)
        CType(Me.Exportar_Datos_Cierre_Dia, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1998)
        ' The literal " 1/10" is appended to the looked-up text and is never translated.
        Me.LblForma_Pago1.Text = Traducs.Traducs.Traduc(71) + " 1/10"
        Me.GroupBox10.Text = Traducs.Traducs.Traduc(1426)
        CType(Me.Hora_Informes, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1229)
        CType(Me.Empleados_Solo_Con_Dispositivo, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(2013)
        ' The three LblImp_Aviso_Caja labels get keys 2016, 2017 and 2018 in that order.
        Me.LblImp_Aviso_Caja1.Text = Traducs.Traducs.Traduc(2016)
        Me.LblImp_Aviso_Caja2.Text = Traducs.Traducs.Traduc(2017)
        Me.LblImp_Aviso_Caja3.Text = Traducs.Traducs.Traduc(2018)
        Me.EmissionGroupBox.Text = Traducs.Traducs.Traduc(2019)
        Me.LblImpresora_Cajon.Text = Traducs.Traducs.Traduc(1234)
        Me.LblImpresora_Comprobante_Tic.Text = Traducs.Traducs.Traduc(2025)
        Me.Impresora_Comprobante_Tic_AparcLabel.Text = Traducs.Traducs.Traduc(2026)
        Me.LblImpresora_Display.Text = Traducs.Traducs.Traduc(2027)
        Me.LblImpresora_Informes.Text = Traducs.Traducs.Traduc(1235)
        ' Key 2031 is used here and again for Label22 further down, where literal text is added
        ' after it.
        Me.LblImpresora_Tickets.Text = Traducs.Traducs.Traduc(2031)
        CType(Me.Imprimir_Comprobante_Aparcar, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(2033)
        CType(Me.Imprimir_Ticket, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(2034)
        CType(Me.Mantener_PrecioManual_Barra, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(2174)
        Me.LblMaxiPantalla_Defecto.Text = Traducs.Traducs.Traduc(2039)
        Me.LblMotivo_Regularizacion.Text = Traducs.Traducs.Traduc(2042)
        Me.LblInformes_Nif.Text = Traducs.Traducs.Traduc(393)
        CType(Me.No_Cerrar_Turno_Si_Tickets_Aparcados, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(2046)
        CType(Me.No_Permitir_Cambio_Empleado_Por_Operacion, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(2048)
        Me.LblReferencia_TicAparcado.Text = Traducs.Traducs.Traduc(2049)
        Me.GroupBox3.Text = Traducs.Traducs.Traduc(2050)
        Me.LblInformes_Nombre_Empresa.Text = Traducs.Traducs.Traduc(2051)
        Me.Label12.Text = Traducs.Traducs.Traduc(2052)
        Me.LblNumeracion_Informes.Text = Traducs.Traducs.Traduc(1263)
        Me.LblNumero_Max_Repeticiones_TicFac.Text = Traducs.Traducs.Traduc(2179)
        Me.LblNumeracion_Vale.Text = Traducs.Traducs.Traduc(2181)
        ' Avanzadas1 and Avanzadas2 are given the same key, so both show identical text.
        Me.Avanzadas1.Text = Traducs.Traducs.Traduc(939)
        Me.Avanzadas2.Text = Traducs.Traducs.Traduc(939)
        Me.EmpleadosGroupBox.Text = Traducs.Traducs.Traduc(2060)
        Me.GridGroupBox.Text = Traducs.Traducs.Traduc(764)
        Me.NumberingGroupBox.Text = Traducs.Traducs.Traduc(2077)
        Me.ProfileGroupBox.Text = Traducs.Traducs.Traduc(2078)
        Me.LblPassword_Bloqueo.Text = Traducs.Traducs.Traduc(2081)
        Me.LblPerfil_Plus.Text = Traducs.Traducs.Traduc(2083)
        CType(Me.Pedir_Motivo_Abonos, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(2091)
        Me.Label13.Text = Traducs.Traducs.Traduc(21200)
        CType(Me.Pedir_Motivo_Anulaciones, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(1293)

        ' The receipt-cancellation check editor uses key 21201, which is separate from the key
        ' 1293 given to Pedir_Motivo_Anulaciones just above.
        CType(Me.Pedir_Motivo_AnulacionesComprobante, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(21201)
        ' CheckEditor2 receives key 22039 and CheckEditor1 receives key 22040. The pairing is
        ' fixed by field name, not by the numeric order of the names.
        CType(Me.CheckEditor2, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(22039)
        CType(Me.CheckEditor1, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(22040)
        Me.Label3.Text = Traducs.Traducs.Traduc(2094)
        Me.lb_export_auto.Text = Traducs.Traducs.Traduc(2095)
        Me.LblInformes_Poblacion.Text = Traducs.Traducs.Traduc(9)
        ' Label4 to Label8 share key 1565 and are distinguished only by the literal suffixes 1 to
        ' 5.
        Me.Label4.Text = Traducs.Traducs.Traduc(1565) + " 1"
        Me.Label5.Text = Traducs.Traducs.Traduc(1565) + " 2"
        Me.Label6.Text = Traducs.Traducs.Traduc(1565) + " 3"
        Me.Label7.Text = Traducs.Traducs.Traduc(1565) + " 4"
        Me.Label8.Text = Traducs.Traducs.Traduc(1565) + " 5"
        CType(Me.Recuperar_Empleado_Ultima_Linea, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(2103)
        ' Codigo_Segunda_PantallaLabel and GroupBox8 both use key 2108 and therefore show the same
        ' text.
        Me.Codigo_Segunda_PantallaLabel.Text = Traducs.Traducs.Traduc(2108)
        Me.GroupBox8.Text = Traducs.Traducs.Traduc(2108)
        Me.GroupBox36.Text = Traducs.Traducs.Traduc(19696)
        Me.TicketRegaloLabel.Text = Traducs.Traducs.Traduc(2186)
        ' A tool button caption is set the same way as the labels, straight through Text.
        Me.SerieAlbaranesToolButton.Text = Traducs.Traducs.Traduc(2187)
        Me.Terminal_Destino_RegaloLabel.Text = Traducs.Traducs.Traduc(22038)
        Me.LblTexto_Display_Cortesia_Linea1.Text = Traducs.Traducs.Traduc(2114)
        Me.LblTexto_Display_Cortesia_Linea2.Text = Traducs.Traducs.Traduc(2115)
        Me.LblTexto_Emision_Comprobante.Text = Traducs.Traducs.Traduc(2116)
        Me.LblTexto_Display_Linea_Final1.Text = Traducs.Traducs.Traduc(2117)
        Me.LblTexto_Display_Linea_Final2.Text = Traducs.Traducs.Traduc(2118)
        Me.LblTexto_Display_Linea_Inicial1.Text = Traducs.Traducs.Traduc(2119)
        Me.LblTexto_Display_Linea_Inicial2.Text = Traducs.Traducs.Traduc(2120)
        Me.NumeracionValesGroupBox.Text = Traducs.Traducs.Traduc(2188)
        CType(Me.Ticket_Regalo_Tda, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(22050)
        Me.TicketPrinterGroupBox.Text = Traducs.Traducs.Traduc(1734)
        CType(Me.Aparca_Tic_Empleado, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(2122)
        Me.Caption2.Text = Traducs.Traducs.Traduc(2124)
        Me.DisplayTextLabel.Text = Traducs.Traducs.Traduc(2125)
        Me.PaymentGroupBox.Text = Traducs.Traducs.Traduc(2189)
        Me.Tipo_Precio_RegaloLabel.Text = Traducs.Traducs.Traduc(2129)
        CType(Me.Con_Dto_Linea, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(2131)
        Me.ToolbarButton.Text = Traducs.Traducs.Traduc(2133)
        Me.EmpleadosOpcionesGroupBox.Text = Traducs.Traducs.Traduc(2190)
        CType(Me.VisualizacionDisplayPeso, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(2135)
        CType(Me.BorrarDisplayDespuesDeTicket, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(14079)
        CType(Me.Visualizar_Camarero_Comanda, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(2136)
        CType(Me.Terminal_Bloqueado, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(13660)
        Me.Motivo_BloqueoLabel.Text = Traducs.Traducs.Traduc(182)
        CType(Me.AvisarSiClienteConTicketsPendientes, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(20523)
        Me.Label15.Text = Traducs.Traducs.Traduc(13879)
        ' Opcion_AnularApuntesCaja gets captions for indexes 0 and 1. The group box around it is
        ' captioned separately, two lines further on.
        CType(Me.Opcion_AnularApuntesCaja, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(0).DisplayText = Traducs.Traducs.Traduc(1479)
        CType(Me.Opcion_AnularApuntesCaja, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(1).DisplayText = Traducs.Traducs.Traduc(14146)
        Me.OptionGroup1.Text = Traducs.Traducs.Traduc(14147)

        Me.Impresora_Fra_RectificativasLabel.Text = Traducs.Traducs.Traduc(2029)
        Me.TerminalLockGroup.Text = Traducs.Traducs.Traduc(14761)
        Me.LblTerminalMasterCaja.Text = Traducs.Traducs.Traduc(14762)
        Me.Label19.Text = Traducs.Traducs.Traduc(15727)
        Me.Label20.Text = Traducs.Traducs.Traduc(2030)
        CType(Me.Multiseleccion_Lineas, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(17761)
        Me.Label21.Text = Traducs.Traducs.Traduc(22051)
        ' Label22 reuses key 2031 and adds the literal " (Opcional)". That suffix is not passed
        ' through Traduc, so it reads the same whatever the lookup returns.
        Me.Label22.Text = Traducs.Traducs.Traduc(2031) + " (Opcional)"
        Me.LinesGroup.Text = Traducs.Traducs.Traduc(19695)
        Me.Label37.Text = Traducs.Traducs.Traduc(19694)
        ' The field name Esperar_Avisos_Jalsavelnda is used exactly as declared. Its caption comes
        ' from key 15942 like the other check editors.
        CType(Me.Esperar_Avisos_Jalsavelnda, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(15942)
        Me.LblAlmacen_Salida_Comandas_Externas.Text = Traducs.Traducs.Traduc(21450)
        Me.Label23.Text = Traducs.Traducs.Traduc(22257)
        Me.GroupBox37.Text = Traducs.Traducs.Traduc(22675)
        CType(Me.AbrirCajonDespuesDeCerrar, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(22676)
        ' OpcionParaCerrarAlCobrar gets four captions, for indexes 0 to 3. Index 2 shares key 1616
        ' with Cerrar_Sin_Imprimir, so those two captions match.
        CType(Me.OpcionParaCerrarAlCobrar, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(0).DisplayText = Traducs.Traducs.Traduc(22677)
        CType(Me.OpcionParaCerrarAlCobrar, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(1).DisplayText = Traducs.Traducs.Traduc(1615)
        CType(Me.OpcionParaCerrarAlCobrar, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(2).DisplayText = Traducs.Traducs.Traduc(1616)
        CType(Me.OpcionParaCerrarAlCobrar, Infragistics.Win.UltraWinEditors.UltraOptionSet).Items(3).DisplayText = Traducs.Traducs.Traduc(22678)
        ' This is the last caption that goes through Traduc. Every assignment after it bypasses
        ' the lookup.
        CType(Me.No_Cerrar_Dias_Si_Tickets_Aparcados, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Text = Traducs.Traducs.Traduc(23067)

        ' These two captions are assigned fixed Spanish literals instead of Traduc lookups. They
        ' keep this exact text no matter what the other captions on the form return.
        Me.BudgetsTpvTitleLabel.Text = "Diseño Presupuestos"
        Me.Label46.Text = "Impresora Presupuestos"

    End Sub
End Class
