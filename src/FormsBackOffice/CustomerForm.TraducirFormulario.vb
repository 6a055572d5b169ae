Partial Class CustomerForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Sets every caption on the screen from the translation table by numeric key. Several keys are
    ''' shared by more than one control, so editing the text of a key changes all of them.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        ' The base captions are set first. Any control the base also sets is overwritten by the
        ' assignments below, because they run later.
        MyBase.TraducirFormulario()

        ' Textos estándar de los controles.

        Label5.Text = Traducs.Traducs.Traduc(114)   ' % Descuento Base
        Porcen_ComisionLabel.Text = Traducs.Traducs.Traduc(115)   ' % De Comision
        DescuentoLabel.Text = Traducs.Traducs.Traduc(116)   ' Descuento
        Porcen_Retencion_ComercialLabel.Text = Traducs.Traducs.Traduc(117)   ' % Retencion
        FieldLabel6.Text = Traducs.Traducs.Traduc(118)   ' Dias De Pago
        Dia_Pago1Label.Text = Traducs.Traducs.Traduc(119)   ' Primer Dia De Pago
        Dia_Pago2Label.Text = Traducs.Traducs.Traduc(120)   ' Segundo Dia De Pago
        TpvSerieLabel.Text = Traducs.Traducs.Traduc(121)   ' Opcion Defecto En Documentos
        Facturar_Desde_Tpv_Que_HacerLabel.Text = Traducs.Traducs.Traduc(122)   ' Facturar Desde TPV
        Aplicar_Ofertas_En_TPV.Text = Traducs.Traducs.Traduc(127)   ' Aplicar Ofertas En TPV
        Albaranes_No_Valorados.Text = Traducs.Traducs.Traduc(124)   ' Albaranes No Valorados
        PhotoClearButton.Text = Traducs.Traducs.Traduc(276)   ' TPV
        ' This caption is a fixed literal and does not go through Traduc, so it shows the same
        ' text in every language.
        NifLabel.Text = "Nº Documento (Nif/Cif/etc..)"
        ClienteDePago_EnTicketsPendientesLabel.Text = Traducs.Traducs.Traduc(277) 'Cliente De Pago En Tickets Pendientes (No Facturados)
        Cliente_Habitual.Text = Traducs.Traducs.Traduc(135)   ' Cliente Habitual
        FieldLabel1.Text = Traducs.Traducs.Traduc(137)   ' Direccion De Envio
        CodigoLabel.Text = Traducs.Traducs.Traduc(1)   ' Codigo
        ' The caption joins the translated code caption with the short tax name from the settings.
        ' For example, with "Codigo" and a short name of "IVA", it reads "Codigo IVA".
        FieldLabel2.Text = Traducs.Traducs.Traduc(1) & " " & CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto  ' Codigo
        Codigo_PostalLabel.Text = Traducs.Traducs.Traduc(2)   ' Codigo Postal
        FieldLabel3.Text = Traducs.Traducs.Traduc(140)   ' Documentacion Por Email
        ToolBarButton2.Text = Traducs.Traducs.Traduc(141)   ' Documentacion
        Label22.Text = Traducs.Traducs.Traduc(142)   ' Por Email
        FieldLabel5.Text = Traducs.Traducs.Traduc(143)   ' Datos Secundarios
        Label2.Text = Traducs.Traducs.Traduc(145)   ' Otros Datos
        PhotoBrowseButton.Text = Traducs.Traducs.Traduc(278)   ' RRSS
        ' The suffixes " -1-", " -2-" and " -3-" number the three reminder slots. They are
        ' appended after translation, so they are the same in every language.
        Recordatorio_DescDia1Label.Text = Traducs.Traducs.Traduc(51) & " -1-"   ' Descripcion
        Recordatorio_DescDiaMes1Label.Text = Traducs.Traducs.Traduc(51) & " -1-"   ' Descripcion
        Recordatorio_Descripcion1Label.Text = Traducs.Traducs.Traduc(51) & " -1-"   ' Descripcion
        Recordatorio_DescDia2Label.Text = Traducs.Traducs.Traduc(51) & " -2-"   ' Descripcion
        Recordatorio_DescDiaMes2Label.Text = Traducs.Traducs.Traduc(51) & " -2-"   ' Descripcion
        Recordatorio_Descripcion2Label.Text = Traducs.Traducs.Traduc(51) & " -2-"   ' Descripcion
        Recordatorio_DescDia3Label.Text = Traducs.Traducs.Traduc(51) & " -3-"   ' Descripcion
        Recordatorio_DescDiaMes3Label.Text = Traducs.Traducs.Traduc(51) & " -3-"   ' Descripcion
        Recordatorio_Descripcion3Label.Text = Traducs.Traducs.Traduc(51) & " -3-"   ' Descripcion
        Recordatorio_DiaMes1Label.Text = Traducs.Traducs.Traduc(282) & " -1-"   ' Dia del mes
        ' The slot number comes from the suffix, not from the control name. DiaMes3 shows -2- and
        ' DiaMes5 shows -3-.
        Recordatorio_DiaMes3Label.Text = Traducs.Traducs.Traduc(282) & " -2-"   ' Dia del mes
        Recordatorio_DiaMes5Label.Text = Traducs.Traducs.Traduc(282) & " -3-"   ' Dia del mes
        Recordatorio_Dia1Label.Text = Traducs.Traducs.Traduc(1703) & " -1-"     ' Dia de la semana
        Recordatorio_Dia2Label.Text = Traducs.Traducs.Traduc(1703) & " -2-"     ' Dia de la semana
        Recordatorio_Dia3Label.Text = Traducs.Traducs.Traduc(1703) & " -3-"     ' Dia de la semana

        Label19.Text = Traducs.Traducs.Traduc(4)   ' Direccion
        DireccionLabel.Text = Traducs.Traducs.Traduc(4)   ' Direccion
        E_MailLabel.Text = Traducs.Traducs.Traduc(5)   ' Email
        Label16.Text = Traducs.Traducs.Traduc(5)   ' Email
        Tpv_QueTarifaAplicarLabel.Text = Traducs.Traducs.Traduc(154)   ' Tpv Que Tarifa Aplicar
        BankFieldLabel20.Text = Traducs.Traducs.Traduc(155)   ' Email Publicidad
        NoEnviar_Documentacion_Email.Text = Traducs.Traducs.Traduc(156)   ' No Enviar Por Email
        Enviar_Email_Publicidad.Text = Traducs.Traducs.Traduc(15490)   ' Enviar Email Publicidad
        ToolBarButton4.Text = Traducs.Traducs.Traduc(158)   ' Tipo Transporte
        FaxLabel.Text = Traducs.Traducs.Traduc(6)   ' Fax
        Recordatorio_Fecha1Label.Text = Traducs.Traducs.Traduc(24) & " -1-"   ' Fecha
        Recordatorio_Fecha2Label.Text = Traducs.Traducs.Traduc(24) & " -2-"   ' Fecha
        Recordatorio_Fecha3Label.Text = Traducs.Traducs.Traduc(24) & " -3-"   ' Fecha
        Fecha_AltaLabel.Text = Traducs.Traducs.Traduc(161)   ' Fecha Alta
        Fecha_NacimientoLabel.Text = Traducs.Traducs.Traduc(291)   ' Fecha Nacimiento
        BankDataLabel7.Text = Traducs.Traducs.Traduc(293)   ' Aux. Desde Tpv?
        BankDataLabel6.Text = Traducs.Traducs.Traduc(294)   ' Distancia
        BankDataLabel5.Text = Traducs.Traducs.Traduc(295)   ' Tiempo en producciones
        BankDataLabel4.Text = Traducs.Traducs.Traduc(296)   ' Vendedor
        BankDataLabel3.Text = Traducs.Traducs.Traduc(297)   ' Clave Interna
        BankDataLabel1.Text = Traducs.Traducs.Traduc(177)   ' Forma Pago
        Ruta_FotoLabel.Text = Traducs.Traducs.Traduc(298)   ' Ruta Foto
        ToolBarButton1.Text = Traducs.Traducs.Traduc(299)   ' Tipos Restriccion
        ToolBarButton3.Text = Traducs.Traducs.Traduc(300)   ' Texto Libre

        ' Tabs are addressed by position, so the tab control must hold at least nine tabs.
        ' Reordering the tabs in the designer moves these captions onto different tabs.
        MainTabControl.Tabs(0).Text = Traducs.Traducs.Traduc(3)   ' Datos Generales
        MainTabControl.Tabs(1).Text = Traducs.Traducs.Traduc(147)   ' Datos Fiscales
        MainTabControl.Tabs(2).Text = Traducs.Traducs.Traduc(145)   ' Otros Datos
        MainTabControl.Tabs(3).Text = Traducs.Traducs.Traduc(199)   ' Direcciones
        MainTabControl.Tabs(4).Text = Traducs.Traducs.Traduc(292)   ' Sexo
        MainTabControl.Tabs(5).Text = Traducs.Traducs.Traduc(304)   ' Aux2
        MainTabControl.Tabs(6).Text = Traducs.Traducs.Traduc(303)   ' Aux1
        MainTabControl.Tabs(7).Text = Traducs.Traducs.Traduc(15361)   ' Notas
        MainTabControl.Tabs(8).Text = Traducs.Traducs.Traduc(176)   ' Contactos

        Nombre_FiscalLabel.Text = Traducs.Traducs.Traduc(7)   ' Nombre Fiscal
        Nombre_ComercialLabel.Text = Traducs.Traducs.Traduc(186)   ' Nombre Comercial
        Num_Copias_FraLabel.Text = Traducs.Traducs.Traduc(188)   ' Copias A Imprimir
        GroupBox11.Text = Traducs.Traducs.Traduc(15361)   ' Notas
        ObservacionesLabel.Text = Traducs.Traducs.Traduc(8)   ' Observaciones
        Label23.Text = Traducs.Traducs.Traduc(15362)   ' Nombres Contactos
        PaisLabel.Text = Traducs.Traducs.Traduc(193)   ' Pais
        Label1.Text = Traducs.Traducs.Traduc(197)   ' Fax
        Label18.Text = Traducs.Traducs.Traduc(9)   ' Poblacion
        PoblacionLabel.Text = Traducs.Traducs.Traduc(9)   ' Poblacion
        BankDataLabel2.Text = Traducs.Traducs.Traduc(200)   ' Tel2
        ProvinciaLabel.Text = Traducs.Traducs.Traduc(84)   ' Provincia
        RepresentanteLabel.Text = Traducs.Traducs.Traduc(87)   ' Representante
        Retencion.Text = Traducs.Traducs.Traduc(205)   ' Retencion
        Serie_Venta_TpvLabel.Text = Traducs.Traducs.Traduc(15847)   ' Serie Venta TPV
        Label25.Text = Traducs.Traducs.Traduc(15848)  ' Es requerido facturar siempre donde se sirvió?
        Label24.Text = Traducs.Traducs.Traduc(15849)  ' Frase en Cabecera de Facturación
        BankFieldLabel17.Text = Traducs.Traducs.Traduc(210)   ' Telefono
        ' Both phone fields reuse key 210 and are told apart only by the appended " 1" and " 2".
        Tel_FijoLabel.Text = Traducs.Traducs.Traduc(210) & " 1"   ' Telefono
        Telefono2Label.Text = Traducs.Traducs.Traduc(210) & " 2"   ' Telefono
        Tel_MovilLabel.Text = Traducs.Traducs.Traduc(211)   ' Movil
        FieldLabel4.Text = Traducs.Traducs.Traduc(213)   ' Tipo Precio
        Tipo_PrecioLabel2.Text = Traducs.Traducs.Traduc(305)   ' Autogenerado
        FieldLabel7.Text = Traducs.Traducs.Traduc(214)   ' Tip. De Cliente
        NotesLabel3.Text = Traducs.Traducs.Traduc(217)   ' Tip. De Cliente
        NotesLabel2.Text = Traducs.Traducs.Traduc(219)   ' Tarifa
        Una_Fra_Por_Albaran.Text = Traducs.Traducs.Traduc(220)   ' 1 Fra Por Albaran
        WebLabel.Text = Traducs.Traducs.Traduc(225)   ' Web

        ' Textos de los option set
        Tpv_QueTarifaAplicar.Items(0).DisplayText = Traducs.Traducs.Traduc(129)   ' Tarifa Asoc
        ' Only the display text of each existing option set item is replaced. The item's data
        ' value and its position stay as the designer defined them, so the index order here must
        ' match that item order.
        Tpv_QueTarifaAplicar.Items(1).DisplayText = Traducs.Traducs.Traduc(130)   ' Tarifa Principal
        Tpv_QueTarifaAplicar.Items(2).DisplayText = Traducs.Traducs.Traduc(128)   ' Ultima usada
        Tpv_QueTarifaAplicar.Items(3).DisplayText = Traducs.Traducs.Traduc(126)   ' Seleccionar al comenzar
        Facturar_Desde_Tpv_Que_Hacer.Items(0).DisplayText = Traducs.Traducs.Traduc(153)   ' Albaran   
        Facturar_Desde_Tpv_Que_Hacer.Items(1).DisplayText = Traducs.Traducs.Traduc(69)   ' Factura
        ' Key 112 is shared with the third option of Opcion_Documentos_Tpv.
        Facturar_Desde_Tpv_Que_Hacer.Items(2).DisplayText = Traducs.Traducs.Traduc(112)   ' Preguntar
        Hombre_Mujer.Items(0).DisplayText = Traducs.Traducs.Traduc(301)   ' Hombre
        Hombre_Mujer.Items(1).DisplayText = Traducs.Traducs.Traduc(302)   ' Mujer
        Opcion_Documentos_Tpv.Items(0).DisplayText = Traducs.Traducs.Traduc(123)   ' Albaran
        Opcion_Documentos_Tpv.Items(1).DisplayText = Traducs.Traducs.Traduc(14337)   ' Pedido
        Opcion_Documentos_Tpv.Items(2).DisplayText = Traducs.Traducs.Traduc(112)   ' Preguntar
        ' This reuses key 116, the same key as DescuentoLabel, so both captions always read alike.
        Label8.Text = Traducs.Traducs.Traduc(116)   ' Descuento

        BankFieldLabel15.Text = Traducs.Traducs.Traduc(14895)   ' Estado Mandato
        SEPA_Estado_Recibos.Items(0).DisplayText = Traducs.Traducs.Traduc(14896)   ' Emitir Recibo sin firma Mandato
        SEPA_Estado_Recibos.Items(1).DisplayText = Traducs.Traducs.Traduc(14897)   ' No emitir Recibo sin firma Mandato
        SEPA_Estado_Recibos.Items(2).DisplayText = Traducs.Traducs.Traduc(14898)   ' Pendiente firma Mandato
        SEPA_Estado_Recibos.Items(3).DisplayText = Traducs.Traducs.Traduc(14899)   ' Con firma Mandato
        SEPA_Notificar_Cambio_Cuenta.Text = Traducs.Traducs.Traduc(14900)   ' Notificar cambio cuenta bancaria
        ' The " (BIC)" suffix is appended untranslated.
        Label11.Text = Traducs.Traducs.Traduc(14901) & " (BIC)"   ' Cuenta bancaria (S.W.I.F.T / BIC)
        SEPA_Notificar_cambio_Banco.Text = Traducs.Traducs.Traduc(14902)   ' El banco no es el mismo que el del mandato de domiciliación
        Label12.Text = Traducs.Traducs.Traduc(14903)   ' País del Banco
        Label13.Text = Traducs.Traducs.Traduc(14904)   ' Tipo Cuenta bancaria
        SEPA_Comunicar_Ref_Mandato.Text = Traducs.Traducs.Traduc(14905)   ' Comunicar Referencia del Mandato
        Label14.Text = Traducs.Traducs.Traduc(14884)   ' Código asignado para la entidad acreedora
        BankStatusLabel.Text = Traducs.Traducs.Traduc(2871)   ' Suscripcion
        BankResetButton.Text = Traducs.Traducs.Traduc(2895)   ' Pers. Admin.
        BankLookupButton.Text = Traducs.Traducs.Traduc(2863)   ' Presupuesto
        SerieInfoLabel.Text = Traducs.Traducs.Traduc(1115)   ' Persona De Contacto
        Label26.Text = Traducs.Traducs.Traduc(17574)    ' Telefono persona
        InactiveCustomerButton.Text = Traducs.Traducs.Traduc(17575)    ' Fecha Nacimiento persona
        Label27.Text = Traducs.Traducs.Traduc(621)  ' Vtos.
        Cliente_Inactivo.Text = Traducs.Traducs.Traduc(19763) ' Cliente Inactivo
        Label26.Text = Traducs.Traducs.Traduc(17574)    ' Telefono persona
        Numero_Identificacion_Local_TarjetasPrepago.Text = Traducs.Traducs.Traduc(21199) 'Nº Identificación Local
        ' DropDownList restricts the value to the six listed types, so no free text can be typed.
        TipoDocumento_Cliente.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ' Items are appended on every call and the list is never cleared here, so running this
        ' method a second time would list each type twice. The numbers 1 to 6 are the data values
        ' the field holds; only the display text varies by language.
        TipoDocumento_Cliente.Items.Add(1, "N.I.F.") ' N.I.F
        ' The first two entries are fixed literals and are not translated.
        TipoDocumento_Cliente.Items.Add(2, "ID Unión Europea")
        TipoDocumento_Cliente.Items.Add(3, Traducs.Traducs.Traduc(19352)) ' Pasaporte 
        TipoDocumento_Cliente.Items.Add(4, Traducs.Traducs.Traduc(22227)) ' Tarj Residencia
        TipoDocumento_Cliente.Items.Add(5, Traducs.Traducs.Traduc(22228)) ' Documento Identificación / Pasaporte de país no asociado a la Unión Europea
        TipoDocumento_Cliente.Items.Add(6, Traducs.Traducs.Traduc(22229)) '  Certificado de registro de residentes comunitarios
        Label29.Text = Traducs.Traducs.Traduc(21967)
        ResidenceCountryLabel.Text = Traducs.Traducs.Traduc(19263)
        CountryResidenceButton.Text = Traducs.Traducs.Traduc(22698)
        ' This explanatory caption is a fixed literal, not a translated text. It refers to fiscal
        ' names longer than 40 characters.
        Label31.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fiscal del cliente supere los 40 dígitos"
    End Sub

End Class
