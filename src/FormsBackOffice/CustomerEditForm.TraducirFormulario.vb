#Region "Imports"
Imports System
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports CapaDatos
Imports CapaDatos_Gestion
Imports System.Windows.Forms
Imports ControlFiscal
Imports Traducs.Traducs

#End Region

Partial Public Class CustomerEditForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' The base call runs first so that anything it captions is then overwritten by the more
    ''' specific texts here. Every caption is chosen by its numeric Traduc key, so changing a key
    ''' changes the text in every language at once.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        'Traduccion del Formulario
        MyBase.TraducirFormulario()

        '----------------------------------------------------
        'Aquí pondremos todas las traducciones a realizar
        '----------------------------------------------------


        'Pestañas
        MainTabs.Tabs(0).Text = Traduc(3)   '"Datos Personales"
        MainTabs.Tabs(1).Text = Traduc(66)  '"Datos Facturación"
        MainTabs.Tabs(2).Text = Traduc(147) ' "Datos Bancarios"
        MainTabs.Tabs(3).Text = Traduc(148) '"Datos Comunicación"
        MainTabs.Tabs(4).Text = Traduc(145) '"Direcciones Envíos"
        MainTabs.Tabs(5).Text = Traduc(199) '"Delegaciones"
        MainTabs.Tabs(6).Text = Traduc(15361) '"Opciones Cliente"
        MainTabs.Tabs(7).Text = Traduc(224) '"Control Vacaciones"
        MainTabs.Tabs(8).Text = Traduc(218) '"Agentes"
        MainTabs.Tabs(9).Text = Traduc(176) '"Memo"

        Me.NoteLabel.Text = Traduc(15362)

        'Pestaña Datos Personales
        Me.Label5.Text = Traduc(114) '"Responsable de :"
        Me.Porcen_ComisionLabel.Text = Traduc(115) '"Porc. % Comision"
        Me.DescuentoLabel.Text = Traduc(116)
        Me.Porcen_Retencion_ComercialLabel.Text = Traduc(117)
        Me.ClaimLabel.Text = Traduc(118) '"Condiciones de Pago"
        Me.Dia_Pago1Label.Text = Traduc(119)
        Me.Dia_Pago2Label.Text = Traduc(120)
        Me.BillingLabel.Text = Traduc(121)
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Text = Traduc(122)

        '2. "Documentos a Crear en TPV "
        Me.Opcion_Documentos_Tpv.Items.Item(0).DisplayText = Traduc(123) ' = "Albaranes"
        Me.Opcion_Documentos_Tpv.Items.Item(1).DisplayText = Traduc(14337) 'Ticket Balanza
        Me.Opcion_Documentos_Tpv.Items.Item(2).DisplayText = Traduc(112) '"Factura"

        Me.Albaranes_No_Valorados.Text = Traduc(124)

        Me.Importe_Pendiente_AlbaranesLabel.Text = Traduc(125)

        '3. "Que Tarifa Aplicar ?"
        Me.Tpv_QueTarifaAplicar.Items.Item(0).DisplayText = Traduc(129) '"T1"
        Me.Tpv_QueTarifaAplicar.Items.Item(1).DisplayText = Traduc(130) '"T2"
        Me.Tpv_QueTarifaAplicar.Items.Item(2).DisplayText = Traduc(128) '"T3"
        Me.Tpv_QueTarifaAplicar.Items.Item(3).DisplayText = Traduc(126) '"Precio Base"

        '4. "Aplicar Ofertas de TPV ?"
        Me.Aplicar_Ofertas_En_TPV.Text = Traduc(127)

        'Bloqueando Ventas
        Me.Bloquear_Ventas.Text = Traduc(131) '"Bloqueando Ventas"
        Me.GroupBox8.Text = Traduc(132)
        Me.Bloquear_Si_Credito_Superado.Text = Traduc(133) ' "Bloquear si Crédito Pendiente"
        ' This caption is a fixed Spanish literal, so it stays the same whatever language is
        ' chosen.
        Me.NifLabel.Text = "Nº Documento (Nif/Cif/etc..)"
        Me.Cliente_Habitual.Text = Traduc(135)
        Me.TaxIdLabel.Text = Traduc(136)
        Me.ZipCodeLabel.Text = Traduc(137)
        ' Key 1 also begins the tax code caption below, so a change here alters both labels.
        Me.CodigoLabel.Text = Traduc(1)
        ' The short tax name from the settings is added after the translated text with a space.
        ' For example, with key 1 and a short name "X", the caption becomes Traduc(1) & " X".
        Me.TaxCodeLabel.Text = Traduc(1) & " " & CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto
        ' The same key captions the postal code on two tabs, so both always read the same.
        Me.PostalCodeTrackLabel.Text = Traduc(2)
        Me.Codigo_PostalLabel.Text = Traduc(2)
        Me.AddressLabel2.Text = Traduc(139)
        Me.CommercialLabel.Text = Traduc(140)
        Me.AddButton.Text = Traduc(141)
        Me.Cuenta_CorrienteLabel.Text = Traduc(142)
        Me.PaymentNoteLabel.Text = Traduc(143)
        Me.Label8.Text = Traduc(144)
        Me.PublicidadGroupBox.Text = Traduc(145)
        Me.GroupBox13.Text = Traduc(146)

        'Pestaña Modulo Bancario
        Me.GroupBox10.Text = Traduc(149)
        Me.Label2.Text = Traduc(150)
        Me.Direccion_BancoLabel.Text = Traduc(14891)
        ' The same key is used for the main address and the tracking address.
        Me.Direccion_TrazabilidadLabel.Text = Traduc(4)
        Me.DireccionLabel.Text = Traduc(4)
        Me.Direccion1_EnvioLabel.Text = Traduc(151)
        Me.E_MailLabel.Text = Traduc(5)
        Me.EMail_BancoLabel.Text = Traduc(14892)
        Me.EMail_TrazabilidadLabel.Text = Traduc(5)
        Me.EMail_EnvioLabel.Text = Traduc(152)
        Me.Tpv_QueTarifaAplicarLabel.Text = Traduc(154)
        Me.Nombre_BancoLabel.Text = Traduc(155)

        'Pestaña opciones Maquetadas  
        '1. Opciones Clientes
        Me.GroupBox11.Text = Traduc(15361) '"Opciones del Cliente"
        Me.NoEnviar_Documentacion_Email.Text = Traduc(156)
        Me.Enviar_Email_Publicidad.Text = Traduc(15490)
        Me.EditButton.Text = Traduc(158)
        Me.Importe_Pendiente_FacturasLabel.Text = Traduc(159)
        Me.FaxLabel.Text = Traduc(6)
        Me.ContactLabel.Text = Traduc(160) '"documentación"
        Me.Fecha_AltaLabel.Text = Traduc(161)

        'Pestaña vacaciones
        Me.Fecha_Final_Vacaciones1Label.Text = Traduc(603) & " 1" '"Vacaciones"
        Me.Fecha_Final_Vacaciones2Label.Text = Traduc(603) & " 2" '"Vacaciones"
        Me.Fecha_Final_Vacaciones3Label.Text = Traduc(603) & " 3" '"Vacaciones"
        Me.EndDate4Label.Text = Traduc(603) & " 4" '"Vacaciones"
        Me.Fecha_Final_BloqueoLabel.Text = Traduc(166) '"Fecha Final de Bloqueo"
        Me.Fecha_Inicio_Vacaciones1Label.Text = Traduc(604) & " 1" 'Inicio Vacaciones 
        Me.Fecha_Inicio_Vacaciones2Label.Text = Traduc(604) & " 2" 'Inicio Vacaciones 
        Me.Fecha_Inicio_Vacaciones3Label.Text = Traduc(604) & " 3" 'Inicio Vacaciones 
        Me.Fecha_Inicio_Vacaciones4Label.Text = Traduc(604) & " 4" 'Inicio Vacaciones 
        Me.BlockDateLabel.Text = Traduc(171) '"Fecha"
        Me.Fecha_Vto_Vacaciones1Label.Text = Traduc(1071) & " 1" '"Fecha de Vencimiento"
        Me.DateExpiry2Label.Text = Traduc(1071) & " 2" '"Fecha de Vencimiento"
        Me.Fecha_Vto_Vacaciones3Label.Text = Traduc(1071) & " 3" '"Fecha de Vencimiento"
        Me.DateExpiry4Label.Text = Traduc(1071) & " 4" '"Fecha de Vencimiento"
        Me.Forma_EnvioLabel.Text = Traduc(72) '"Forma de Envío"
        Me.ShipDaysLabel.Text = Traduc(177) '"Opciones de Facturación"
        Me.Label4.Text = Traduc(178) '"Facturar a este Cliente por tartas"
        Me.Imp_Max_CreditoLabel.Text = Traduc(179) '"Importe Máximo de Credito"
        Me.Minimo_A_FacturarLabel.Text = Traduc(180) '"Mínimo a Acumular"
        Me.GroupBox5.Text = Traduc(181) '"Contodown Vacaciones"
        Me.MinimumLabel.Text = Traduc(182) '"Al introducir Facturas,Pedidos y Albaranes en el programa, Confirmar si es un Cliente en Vacaciones"
        Me.En_Vacaciones_No_Facturas.Text = Traduc(183)
        Me.En_Vacaciones_No_Albaranes.Text = Traduc(184) '"Imprimir Albaranes de Clientes no bloqueados en Período de Vacaciones"
        Me.En_Vacaciones_No_Pedidos.Text = Traduc(185) '"Imprimir Pedidos de Clientes no bloqueados en Período de Vacaciones"
        Me.Nombre_ComercialLabel.Text = Traduc(186) '"Nombre Comercial"
        Me.Nombre_FiscalLabel.Text = Traduc(187) '"Nombre Fiscal"
        Me.Num_Copias_FraLabel.Text = Traduc(188) '"Número de Copias de Factura"
        Me.Dias_Vto_Vacaciones1Label.Text = Traduc(189) & " 1" '"Días de Vencimiento a partir de la Fecha de liquidación de Pago"
        Me.DaysExpiry2Label.Text = Traduc(189) & " 2" '"Días de Vencimiento a partir de la Fecha de liquidación de Pago"
        Me.Dias_Vto_Vacaciones3Label.Text = Traduc(189) & " 3" '"Días de Vencimiento a partir de la Fecha de liquidación de Pago"
        Me.DaysExpiry4Label.Text = Traduc(189) & " 4" '"Días de Vencimiento a partir de la Fecha de liquidación de Pago"

        'Pestaña Documentación 
        Me.ObservacionesLabel.Text = Traduc(8) '"Observaciones"
        Me.PaisLabel.Text = Traduc(193) '"País"
        Me.Importe_Pendiente_PedidosLabel.Text = Traduc(194) '"Importe Pendiente de Pedidos"
        Me.GroupBox6.Text = Traduc(195) '"Bloquear Ventas"
        Me.Persona_QueEfectua_BloqueoVentasLabel.Text = Traduc(196) '"Persona que Efectua el Bloqueo"
        Me.Label1.Text = Traduc(197)
        Me.Poblacion_BancoLabel.Text = Traduc(14893) ' Dentro del Formulario Clientes
        Me.Poblacion_TrazabilidadLabel.Text = Traduc(9)
        Me.PoblacionLabel.Text = Traduc(9)
        Me.MunicipalityLabel.Text = Traduc(198)
        Me.TpvLabel.Text = Traduc(200)
        Me.BancoSectionLabel.Text = Traduc(201) '"Retención"
        Me.ProvinciaLabel.Text = Traduc(84) '"Provincia"
        Me.Provincia_EnvioLabel.Text = Traduc(202)
        Me.DeleteButton.Text = Traduc(203)
        Me.Recargo_Equiv.Text = Traduc(204)
        Me.RepresentanteLabel.Text = Traduc(87) '"Representante"
        Me.Responsable_TrazabilidadLabel.Text = Traduc(10)
        Me.Retencion.Text = Traduc(205)
        Me.RetentionLabel.Text = Traduc(206)
        Me.Serie_Venta_TpvLabel.Text = Traduc(15847) ' "Serie de Venta en Tpv"
        Me.Label16.Text = Traduc(15848) ' "Cambio automático de Serie"
        Me.PhoneLabel.Text = Traduc(15849) ' "nº Ulim Ticket"
        Me.BankLabel.Text = Traduc(208) '"Opciones EDI"
        Me.BankAccountLabel.Text = Traduc(209)
        Me.Telefono_BancoLabel.Text = Traduc(14894)
        ' The landline and tracking phones share key 210 and differ only by the appended " 1" or "
        ' 2".
        Me.Tel_FijoLabel.Text = Traduc(210) & " 1" '"Telefono"
        Me.Telefono1_TrazabilidadLabel.Text = Traduc(210) & " 1" '"Telefono"
        Me.Telefono2_TrazabilidadLabel.Text = Traduc(210) & " 2" '"Telefono"
        Me.Telefono2Label.Text = Traduc(210) & " 2" '"Telefono"
        Me.Tel_MovilLabel.Text = Traduc(211) '"Móvil"
        Me.PersonLabel.Text = Traduc(213) '"Bloqueo Ventas"
        Me.BlockTypeLabel.Text = Traduc(214) '"Si Bloqueo"
        Me.CreditLabel.Text = Traduc(215) '"Opciones de Bloqueo por Crédito y Plazos de Vencimiento en Pagos"
        Me.Total_Credito_PendienteLabel.Text = Traduc(2931) '"Total Crédito Pendiente"
        Me.CreditNoteLabel.Text = Traduc(217) '"Control de Créditos Y Plazos de Vencimientos"
        Me.ResponsibleLabel2.Text = Traduc(219) '" Facturación de Albaranes de Clientes Bajo TPV "
        Me.Una_Fra_Por_Albaran.Text = Traduc(220) '"Única factura por álbaran"
        Me.UnaFra_Por_Delegacion.Text = Traduc(221) '"Única factura por delegación"
        Me.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion.Text = Traduc(222)
        Me.Label3.Text = Traduc(223)
        Me.WebLabel.Text = Traduc(225) '"Direccion WEB"

        ' Items are set by position, and the list needs at least three entries. Key 112 is also
        ' used for the third point-of-sale document option above.
        Me.Facturar_Desde_Tpv_Que_Hacer.Items.Item(0).DisplayText = Traduc(153)
        Me.Facturar_Desde_Tpv_Que_Hacer.Items.Item(1).DisplayText = Traduc(69)
        Me.Facturar_Desde_Tpv_Que_Hacer.Items.Item(2).DisplayText = Traduc(112)

        IbanLabel.Text = Traduc(14895)
        ' The four receipt states are set by position. The designer list must hold at least four
        ' items, in the order these keys expect.
        Me.SEPA_Estado_Recibos.Items.Item(0).DisplayText = Traduc(14896)
        Me.SEPA_Estado_Recibos.Items.Item(1).DisplayText = Traduc(14897)
        Me.SEPA_Estado_Recibos.Items.Item(2).DisplayText = Traduc(14898)
        Me.SEPA_Estado_Recibos.Items.Item(3).DisplayText = Traduc(14899)

        Me.SEPA_Notificar_Cambio_Cuenta.Text = Traduc(14900)
        ' " (BIC)" is appended untranslated after the text, so it appears in every language.
        Me.Label11.Text = Traduc(14901) & " (BIC)"
        Me.SEPA_Notificar_cambio_Banco.Text = Traduc(14902)
        Me.Label12.Text = Traduc(14903)
        Me.Label13.Text = Traduc(14904)
        Me.SEPA_Comunicar_Ref_Mandato.Text = Traduc(14905)
        Me.Label14.Text = Traduc(14884)

        DescriptionLabel.Text = Traduc(2871)
        CancelButton.Text = Traduc(2895)
        AcceptButton.Text = Traduc(2863)
        TaxNoteLabel.Text = Traduc(1115)

        Label18.Text = Traduc(17574) 'Lista de precios impuestos
        Label19.Text = Traduc(621) 'Nombre del Template

        Cliente_Inactivo.Text = Traduc(19763)

        Numero_Identificacion_Local_TarjetasPrepago.Text = Traduc(21199)

        'Tipo de Documento
        TipoDocumento_Cliente.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ' Items.Add appends to the list each time it runs, so this method must run only once per
        ' form instance. A second run would show every document type twice. The numbers 1 to 6 are
        ' the stored values, so keep each number tied to the same meaning even if the display
        ' order changes.
        TipoDocumento_Cliente.Items.Add(1, "N.I.F.")
        ' Entries 1 and 2 are fixed literals. Entries 3 to 6 come from Traduc, so only they change
        ' with the language.
        TipoDocumento_Cliente.Items.Add(2, "ID Unión Europea")
        TipoDocumento_Cliente.Items.Add(3, Traduc(19352))
        TipoDocumento_Cliente.Items.Add(4, Traduc(22227))
        TipoDocumento_Cliente.Items.Add(5, Traduc(22228))
        TipoDocumento_Cliente.Items.Add(6, Traduc(22229))

        Label21.Text = Traduc(21967)
        Label22.Text = Traduc(19263)

        Label23.Text = Traduc(291)

        PrintButton.Text = Traduc(22698)

        ' This caption is a fixed Spanish literal and is not translated. The 40-character figure
        ' appears only in this text; nothing here enforces it.
        Label24.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fiscal del cliente supere los 40 dígitos"

    End Sub

End Class
