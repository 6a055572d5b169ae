Imports Traducs.Traducs

Partial Class ConfigurationForm
    Inherits CapaUtil.zFormBase


    ''' <summary>
    ''' Sets the visible text of this screen's controls through Traduc. A control not named here
    ''' keeps the text it already has, unless the base method sets it.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()

        ' The base class translates first. Any caption it sets on a control named here is then
        ' replaced by the text given in this method.
        MyBase.TraducirFormulario()

        ClickButton15.Text = Traduc(15923) 'Traslado Inventario
        DGes_Agencias.Text = Traduc(1836) 'Agencias
        DocumentLabel.Text = Traduc(1836) 'Agencias
        DA_art_generalesLabel.Text = Traduc(229) 'Datos generales
        CheckEditorL.Text = Traduc(1837) 'Articulos
        PriceListStatusLabel.Text = Traduc(1837) 'Articulos
        FifteenthEditorCheck.Text = Traduc(1474) 'Artículos
        CheckEditorJ.Text = Traduc(1839) 'Carta metálica
        CT_tecladoLabel.Text = Traduc(1839) 'Carta metálica
        PriceListLabel.Text = Traduc(1839) 'Carta metálica
        Label26.Text = Traduc(1840) 'Grupos de Cartas
        Label61.Text = Traduc(1840) 'Grupos de Cartas
        CheckEditorN.Text = Traduc(237) 'Clientes Directos
        DG_clientesLabel.Text = Traduc(237) 'Clientes Directos
        Label62.Text = Traduc(237) 'Clientes Directos
        CodigoLabel.Text = Traduc(1) 'Código
        chk_arti_alter.Text = Traduc(240) 'Codigos alternativos
        chk_artiGEST_alter.Text = Traduc(240) 'Codigos alternativos
        SeventhEditorCheck.Text = Traduc(240) 'Codigos alternativos
        chk_arti_coef.Text = Traduc(1841) 'Coeficientes (familia)
        chk_artiGEST_coef.Text = Traduc(1841) 'Coeficientes (familia)
        NinthEditorCheck.Text = Traduc(1841) 'Coeficientes (familia)
        DA_comentariosLabel.Text = Traduc(1567) 'Comentarios
        Label54.Text = Traduc(1567) 'Comentarios
        GroupBox10.Text = Traduc(1843) 'Dias
        GroupPanelC.Text = Traduc(1843) 'Dias
        GroupBox2.Text = Traduc(1843) 'Dias
        ' The day number is appended straight to the translated prefix with nothing in between, so
        ' any space must come from the translation itself. With a prefix of "Day ", the label for
        ' day 10 reads "Day 10". The same prefix serves both the sending-day labels and the
        ' reception-day checks below.
        Dim est_str_dia = Traduc(1844) 'Día
        D1Label.Text = est_str_dia & "1" 'Día
        D10Label.Text = est_str_dia & "10" 'Día
        D11Label.Text = est_str_dia & "11" 'Día
        D12Label.Text = est_str_dia & "12" 'Día
        D13Label.Text = est_str_dia & "13" 'Día
        D14Label.Text = est_str_dia & "14" 'Día
        D15Label.Text = est_str_dia & "15" 'Día
        D16Label.Text = est_str_dia & "16" 'Día
        D17Label.Text = est_str_dia & "17" 'Día
        D18Label.Text = est_str_dia & "18" 'Día
        D19Label.Text = est_str_dia & "19" 'Día
        Label6.Text = est_str_dia & "2" 'Día
        D20Label.Text = est_str_dia & "20" 'Día
        D21Label.Text = est_str_dia & "21" 'Día
        D22Label.Text = est_str_dia & "22" 'Día
        D23Label.Text = est_str_dia & "23" 'Día
        D24Label.Text = est_str_dia & "24" 'Día
        D25Label.Text = est_str_dia & "25" 'Día
        D26Label.Text = est_str_dia & "26" 'Día
        D27Label.Text = est_str_dia & "27" 'Día
        D28Label.Text = est_str_dia & "28" 'Día
        D29Label.Text = est_str_dia & "29" 'Día
        Label5.Text = est_str_dia & "3" 'Día
        D30Label.Text = est_str_dia & "30" 'Día
        D31Label.Text = est_str_dia & "31" 'Día
        Label4.Text = est_str_dia & "4" 'Día
        Label3.Text = est_str_dia & "5" 'Día
        Label2.Text = est_str_dia & "6" 'Día
        Label1.Text = est_str_dia & "7" 'Día
        D8Label.Text = est_str_dia & "8" 'Día
        D9Label.Text = est_str_dia & "9" 'Día
        NotifyByEmailCheck.Text = est_str_dia & "1" 'Día
        RecepcionD10Check.Text = est_str_dia & "10" 'Día
        RecepcionD11Check.Text = est_str_dia & "11" 'Día
        RecepcionD12Check.Text = est_str_dia & "12" 'Día
        RecepcionD13Check.Text = est_str_dia & "13" 'Día
        RecepcionD14Check.Text = est_str_dia & "14" 'Día
        RecepcionD15Check.Text = est_str_dia & "15" 'Día
        RecepcionD16Check.Text = est_str_dia & "16" 'Día
        RecepcionD17Check.Text = est_str_dia & "17" 'Día
        RecepcionD18Check.Text = est_str_dia & "18" 'Día
        RecepcionD19Check.Text = est_str_dia & "19" 'Día
        RecepcionD2Check.Text = est_str_dia & "2" 'Día
        RecepcionD20Check.Text = est_str_dia & "20" 'Día
        RecepcionD21Check.Text = est_str_dia & "21" 'Día
        RecepcionD22Check.Text = est_str_dia & "22" 'Día
        RecepcionD23Check.Text = est_str_dia & "23" 'Día
        RecepcionD24Check.Text = est_str_dia & "24" 'Día
        RecepcionD25Check.Text = est_str_dia & "25" 'Día
        RecepcionD26Check.Text = est_str_dia & "26" 'Día
        RecepcionD27Check.Text = est_str_dia & "27" 'Día
        RecepcionD28Check.Text = est_str_dia & "28" 'Día
        RecepcionD29Check.Text = est_str_dia & "29" 'Día
        RecepcionD3Check.Text = est_str_dia & "3" 'Día
        RecepcionD30Check.Text = est_str_dia & "30" 'Día
        RecepcionD31Check.Text = est_str_dia & "31" 'Día
        RecepcionD4Check.Text = est_str_dia & "4" 'Día
        RecepcionD5Check.Text = est_str_dia & "5" 'Día
        RecepcionD6Check.Text = est_str_dia & "6" 'Día
        RecepcionD7Check.Text = est_str_dia & "7" 'Día
        RecepcionD8Check.Text = est_str_dia & "8" 'Día
        RecepcionD9Check.Text = est_str_dia & "9" 'Día
        GroupBoxSection2.Text = Traduc(1876) 'Días de envio
        ' These group boxes copy the caption just set instead of calling Traduc again, so they
        ' must follow it and always show the same text. The other copied captions further on
        ' follow the same pattern.
        GroupBox13.Text = GroupBoxSection2.Text 'Días de EnvÍo
        GroupBox4.Text = GroupBoxSection2.Text 'Días de Envío
        GroupBoxSection3.Text = Traduc(1877) 'Días de recepción
        GroupBox14.Text = GroupBoxSection3.Text 'Días de Recepción
        GroupBox7.Text = GroupBoxSection3.Text 'Días de Recepción
        GroupBoxSection1.Text = Traduc(1878) 'Días no reparto
        GroupBox12.Text = GroupBoxSection1.Text 'Días no reparto
        GroupBox3.Text = GroupBoxSection1.Text 'Días no reparto
        GroupBoxSection4.Text = Traduc(3) 'Direcciones
        GroupBox15.Text = GroupBoxSection4.Text 'Direcciones
        GroupPanelB.Text = GroupBoxSection4.Text 'Direcciones
        GroupPanelA.Text = Traduc(1879) 'Direcciones Clientes Directos
        SecondGroupBox.Text = GroupPanelA.Text 'Direcciones Clientes Directos
        chk_departamentos_GEST.Text = Traduc(242) 'Departamentos
        DA_departamentosLabel.Text = chk_departamentos_GEST.Text 'Departamentos
        PriceListDateLabel.Text = chk_departamentos_GEST.Text 'Departamentos
        DescripcionLabel.Text = Traduc(51) 'Descripción
        AllergenGroup.Text = Traduc(1882) 'Domicilio envios
        GroupBoxSection6.Text = Traduc(1883) 'Domicilio envios
        GroupBoxSection5.Text = Traduc(1884) 'Domicilio mantenimiento
        Label8.Text = Traduc(464) 'Domingo
        CheckEditorM.Text = Traduc(988) 'Empleados
        DP_empleadosLabel.Text = Traduc(988) 'Empleados
        Label59.Text = Traduc(988) 'Empleados
        DocumentNoteLabel.Text = Traduc(1885) 'Existencias separadasxFecha
        ThirdEditorCheck.Text = Traduc(1886) 'Familias
        FourthEditorCheck.Text = Traduc(1886) 'Familias
        TenthEditorCheck.Text = Traduc(1886) 'Familias
        CheckEditorK.Text = Traduc(1887) 'Familias - fastfoods
        DS_familiasLabel.Text = Traduc(1887) 'Familias - fastfoods
        Label49.Text = Traduc(1887) 'Familias - fastfoods
        DA_fastfoodsLabel.Text = Traduc(1226) 'Fastfoods
        Label51.Text = Traduc(1226) 'Fastfoods
        chk_Fichas_PEL.Text = Traduc(1889) 'Fichas de peleterías
        CheckEditorP.Text = Traduc(1426) 'Formas de pago
        DG_formas_pagoLabel.Text = Traduc(1426) 'Formas de pago
        Label65.Text = Traduc(1426) 'Formas de pago
        DocumentNoteLabel.Text = Traduc(1890) 'Grupos
        Label11.Text = Traduc(465) 'Lunes
        ClickButton17.Text = Traduc(1566) 'Mantenimiento stocks complementarios
        chk_arti_stock.Text = Traduc(1893) 'Mantenimiento de stocks minimos y maximos
        chk_artiGEST_stock.Text = Traduc(1893) 'Mantenimiento de stocks minimos y maximos
        SixthEditorCheck.Text = Traduc(1893) 'Mantenimiento de stocks minimos y maximos
        chk_artiGEST_tarifas.Text = Traduc(1894) 'Mantenimiento de tarifas
        FifthEditorCheck.Text = Traduc(1894) 'Mantenimiento de tarifas
        ShowAlertsCheck.Text = Traduc(15764) 'Mantenimiento de Alergenos
        LogChangesCheck.Text = Traduc(15764) 'Mantenimiento de Alergenos
        Label14.Text = Traduc(466) 'Martes
        DGes_Marcas.Text = Traduc(1895) 'Marcas
        Label70.Text = Traduc(1895) 'Marcas
        Label13.Text = Traduc(467) 'Miércoles
        chk_maxipantallas_GEST.Text = Traduc(1717) 'Maxipantallas
        Da_maxipantallaLabel.Text = Traduc(1717) 'Maxipantallas
        Label50.Text = Traduc(1717) 'Maxipantallas
        DGes_MediosCobro.Text = Traduc(1896) 'MediosCobro
        Label72.Text = Traduc(1896) 'MediosCobro
        DA_menusLabel.Text = Traduc(1249) 'Menús
        Label52.Text = Traduc(1249) 'Menús
        Label12.Text = Traduc(468) 'Jueves
        ' One lookup serves all these buttons, so they always show the same caption and change
        ' together when that translation changes.
        Dim pod_str As String = Traduc(263)
        ClickButton13.Text = pod_str
        ActionButtonC.Text = pod_str
        ClickButton5.Text = pod_str
        ClickButton11.Text = pod_str
        ClickButton9.Text = pod_str
        ClickButton7.Text = pod_str
        ClickButton18.Text = pod_str
        ClickButton3.Text = pod_str
        ActionButtonP.Text = pod_str
        ActionButtonJ.Text = pod_str
        FirstClickButton.Text = pod_str
        ActionButtonN.Text = pod_str
        ActionButtonA.Text = pod_str
        FifthClickButton.Text = pod_str
        ActionButtonL.Text = pod_str
        ActionButtonH.Text = pod_str
        ResetButton.Text = pod_str
        SaveButton.Text = pod_str
        ClickButton1.Text = Traduc(721) 'Modificar
        ActionButtonE.Text = Traduc(721) 'Modificar
        ThirdClickButton.Text = Traduc(721) 'Modificar
        TellaNoBotonSinFoco3.Text = Traduc(721) 'Modificar
        DA_perfiles_comLabel.Text = Traduc(1897) 'Perfiles de comanda
        Label53.Text = Traduc(1897) 'Perfiles de comanda
        OptionBoxB.Text = Traduc(1898) 'Peticiones de producción
        ExtraLabel.Text = Traduc(1898) 'Peticiones de producción
        PriceListNoteLabel.Text = Traduc(1898) 'Peticiones de producción
        chk_plantilla_ped.Text = Traduc(1899) 'Pedidos automáticos a clientes
        chk_plantilla_TyC.Text = Traduc(1900) 'Plantilla de ticket de clientes
        CheckEditorO.Text = Traduc(1901) 'Poblaciones
        DG_poblacionesLabel.Text = Traduc(1901) 'Poblaciones
        Label64.Text = Traduc(1901) 'Poblaciones
        chk_arti_preciosp.Text = Traduc(199) 'Precio Peso a Pieza
        chk_artiGEST_preciosp.Text = Traduc(199) 'Precio Peso a Pieza
        EighthEditorCheck.Text = Traduc(199) 'Precio Peso a Pieza
        chk_proveedores_GEST.Text = Traduc(266) 'Proveedores
        DS_ProveedoresLabel.Text = Traduc(266) 'Proveedores
        Label48.Text = Traduc(266) 'Proveedores
        DP_RelacionesPublicas.Text = Traduc(1902) 'RRPP
        DGes_Representantes.Text = Traduc(1903) 'Representantes
        Label71.Text = Traduc(1903) 'Representantes
        Label9.Text = Traduc(473) 'Sábado
        DG_salonesLabel.Text = Traduc(1904) 'Salones
        Label63.Text = Traduc(1904) 'Salones
        SupplementEditorCheck.Text = Traduc(1905) 'Series restaurante - comandas
        DGes_Series.Text = Traduc(1906) 'Series restaurante - comandas
        Label73.Text = Traduc(1906) 'Series restaurante - comandas
        EleventhEditorCheck.Text = Traduc(1907) 'Stock a cliente de entrega
        TwelfthEditorCheck.Text = Traduc(1907) 'Stock a cliente de entrega
        ThirteenthEditorCheck.Text = Traduc(1907) 'Stock a cliente de entrega
        ' As with the buttons above, a single lookup labels all of these, so they always share one
        ' caption.
        Dim btn_pop As String = Traduc(270)
        ActionButtonQ.Text = btn_pop '270 'Popup
        ActionButtonK.Text = btn_pop '270 'Popup
        SecondClickButton.Text = btn_pop '270 'Popup
        ActionButtonO.Text = btn_pop '270 'Popup
        ActionButtonB.Text = btn_pop '270 'Popup
        SixthClickButton.Text = btn_pop '270 'Popup
        ActionButtonM.Text = btn_pop '270 'Popup
        ActionButtonI.Text = btn_pop '270 'Popup
        ClickButton12.Text = btn_pop '270 'Popup
        ClickButton10.Text = btn_pop '270 'Popup
        ClickButton14.Text = btn_pop '270 'Popup
        ClickButton19.Text = btn_pop '270 'Popup
        ActionButtonD.Text = btn_pop '270 'Popup
        ClickButton6.Text = btn_pop '270 'Popup
        ClickButton8.Text = btn_pop '270 'Popup
        ClickButton4.Text = btn_pop '270 'Popup
        PreviewButton.Text = btn_pop '270 'Popup
        CancelButton.Text = btn_pop '270 'Popup
        ' Traduc(1429) is used as a composite format string with the short tax name as argument 0.
        ' Its translation must therefore hold the placeholder {0} and no higher numbered
        ' placeholder. Stray braces or a {1} make String.Format throw, and then no caption after
        ' this point is set.
        CheckEditorQ.Text = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto)
        DG_ivaLabel.Text = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto)
        LanguageLabel.Text = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto)
        DGes_Tarifas.Text = Traduc(1908) 'Tarifas
        Label74.Text = Traduc(1908) 'Tarifas
        chk_Temporada.Text = Traduc(1909) 'Temporada en tarifas
        DGes_Tipos_Articulos.Text = Traduc(1910) 'Tipos de artículos
        Label75.Text = Traduc(1910) 'Tipos de artículos
        DGes_Tipos_Clientes.Text = Traduc(1911) 'Tipos de cliente
        Label69.Text = Traduc(1911) 'Tipos de cliente
        DGes_Tipos_Remesas.Text = Traduc(1912) 'Tipos de remesa
        Label68.Text = Traduc(1912) 'Tipos de remesa
        ClickButton16.Text = Traduc(702) 'Traslados
        ActionButtonF.Text = Traduc(685) 'Turnos
        FourthClickButton.Text = Traduc(685) 'Turnos
        ClickButton2.Text = Traduc(685) 'Turnos
        ActionButtonG.Text = Traduc(685) 'Turnos
        FourteenthEditorCheck.Text = Traduc(1913) 'Turnos de trabajo
        chk_turnos_GEST.Text = Traduc(1914) 'Turnos de trabajo
        DP_turnoslabel.Text = Traduc(1914) 'Turnos de trabajo
        Label58.Text = Traduc(1914) 'Turnos de trabajo
        Label10.Text = Traduc(477) 'Viernes
        Label24.Text = Traduc(1915) 'Zonas de reparto
        Label60.Text = Traduc(1915) 'Zonas de reparto
        DGes_Zonas_Facturacion.Text = Traduc(1916) 'Zonas de facturación
        LanguageNoteLabel.Text = Traduc(1916) 'Zonas de facturación 

        ' Items(0) and Items(1) are addressed by position, so each option set must keep at least
        ' two items. The captions assume Tradicional comes first and Adaptativo second.
        opt_arti.Items(0).DisplayText = Traduc(1179) 'Tradicional
        opt_arti.Items(1).DisplayText = Traduc(1838) 'Adaptativo
        opt_artiGEST.Items(0).DisplayText = Traduc(1179) 'Tradicional
        opt_artiGEST.Items(1).DisplayText = Traduc(1838) 'Adaptativo
        opt_artiPAN.Items(0).DisplayText = Traduc(1179) 'Tradicional
        opt_artiPAN.Items(1).DisplayText = Traduc(1838) 'Adaptativo
        opt_diasenvio.Items(0).DisplayText = Traduc(1884) 'Domicilio mantenimiento
        opt_diasenvio.Items(1).DisplayText = Traduc(1883) 'Domicilio envios
        ' The two option sets list the same choices in opposite order. Item 1 here takes the text
        ' of item 0 above (maintenance address), and item 0 takes item 1 (shipping address). These
        ' lines read from opt_diasenvio, so they must stay after it is captioned.
        TrackingOption.Items(1).DisplayText = opt_diasenvio.Items(0).DisplayText 'Domicilio mantenimiento
        TrackingOption.Items(0).DisplayText = opt_diasenvio.Items(1).DisplayText 'Domicilio envios
        chk_PreciosProgramados_GEST.Text = Traduc(14085) 'Precios Programados
        SupplementNoteLabel.Text = chk_PreciosProgramados_GEST.Text 'Precios Programados
        SupplementLabel.Text = chk_PreciosProgramados_GEST.Text 'Precios Programados

        ' The two controls below copy this label's caption, so all three stay in step with one
        ' lookup.
        DG_Idiomas_DocumentoLabel.Text = Traduc(14841) 'Idiomas de documento
        DG_Ges_Idiomas_Documento.Text = DG_Idiomas_DocumentoLabel.Text 'Idiomas de documento
        LanguageDocumentCheck.Text = DG_Idiomas_DocumentoLabel.Text 'Idiomas de documento

        DG_AlergenosLabel.Text = Traduc(15764) 'Alergenos

        ' The result of PrimeraEnMayusculas is copied to ArticleNoteLabel next, so both labels
        ' show the same text.
        DA_SugerenciasLabel.Text = PrimeraEnMayusculas(Traduc(14740)) 'SUGERENCIAS
        ArticleNoteLabel.Text = DA_SugerenciasLabel.Text 'SUGERENCIAS

        ' The text this label gets depends on the country flag. The two checks below copy
        ' whichever text was chosen, so they must stay after this If.
        If FeatureFlags.Pais_RepDominicana() Then
            DA_Idiomas_ArticulosLabel.Text = Traduc(15281) 'Palabras mágicas QS
        Else
            DA_Idiomas_ArticulosLabel.Text = Traduc(14842) 'Idiomas de Palabras Clave de artículos
        End If
        LanguageArticleCheck.Text = DA_Idiomas_ArticulosLabel.Text 'Idiomas de Palabras Clave de artículos
        SuggestionCheck.Text = DA_Idiomas_ArticulosLabel.Text 'Idiomas de Palabras Clave de artículos

        DA_ArticulosCartaElectronicaLabel.Text = Traduc(13697) 'Articulos Carta Electrónica
        DA_PerfilesSuplementoLabel.Text = Traduc(15609) 'Perfiles de Suplementos
        PerfilesSuplemento_Label_PAN.Text = DA_PerfilesSuplementoLabel.Text


        ' The check and the label below copy this caption, so all three show the same text.
        DA_PacksLabel.Text = Traduc(15224) 'Packs
        AllergenCheck.Text = DA_PacksLabel.Text 'Packs
        Packs_Label_PAN.Text = DA_PacksLabel.Text 'Packs


        ' Tabs are found by key, so each key here must match one defined on TabControl exactly.
        TabControl.Tabs("terminales").Text = Traduc(2232) 'Terminales de Comanda
        TabControl.Tabs("paramrecepcion").Text = Traduc(15921) 'Parametros Recepcion
        TabControl.Tabs("paramenvio").Text = Traduc(15920) 'Parametros Envio

        TabControl.Tabs("hosteleria").Text = Traduc(1880) 'Hostelería
        TabControl.Tabs("gestion").Text = Traduc(1875) 'Gestion
        TabControl.Tabs("panaderias").Text = Traduc(1881) 'Carnicerías / Pescaderías / Fruterías / Pastelerías

        AllergenGroup.Text = Traduc(1882) 'Domicilio envios
        ScheduleGroupBox.Text = Traduc(1883) 'Domicilio envios
        DaysGroupBox.Text = Traduc(1884) 'Domicilio mantenimiento
        GroupBoxSection6.Text = Traduc(1883) 'Domicilio envios

        OptionsGroupBox.Text = Traduc(1934) 'Dias Recepcion confirmados

        ' These weekday captions use the same text numbers as the weekday labels above, so both
        ' sets of day names always match.
        RecepcionD1Semana.Text = Traduc(466) 'Martes
        ConfirmReceiptCheck.Text = Traduc(467) 'Miércoles
        RecepcionD3Semana.Text = Traduc(468) 'Jueves
        ManualSendCheck.Text = Traduc(465) 'Lunes
        AutoSendCheck.Text = Traduc(477) 'Viernes
        RecepcionD6Semana.Text = Traduc(473) 'Sábado
        RecepcionD7Semana.Text = Traduc(464) 'Domingo

        EndDateLabel.Text = Traduc(1399) 'Desde
        UnitLabel.Text = Traduc(1400) 'Hasta

        gp_unica.Text = Traduc(1937) 'Regeneracion Prod → Del Gestion Medios Producción
        StartDateLabel.Text = Traduc(1935) 'Cantidad/Intervalo dias
        gp_seguimiento.Text = Traduc(1938) 'Seguimiento Peticiones
        IntervaloLabel.Text = Traduc(1936) 'Intervalo dias
        ReceptionOption.Items(0).DisplayText = Traduc(15828) 'Tradicional
        ReceptionOption.Items(1).DisplayText = Traduc(1940) 'Recepcion por dia marcado
        Num_dias_anterioresLabel.Text = Traduc(1941) 'Num. días anteriores
        Recibir_dia_marcadoLabel.Text = Traduc(1942) 'Recibir dia marcado
        IntervalGroupBox.Text = Traduc(15830) 'Recepcion Automatica

        opt_EnvioRecepcion.Items(0).DisplayText = Traduc(2196) 'Envio
        opt_EnvioRecepcion.Items(1).DisplayText = Traduc(15922) 'Recepcion
        RecVentasTPVCMtoEditorCheck.Text = Traduc(224) 'Ventas TPV
        RecControlPCMtoEditorCheck.Text = Traduc(1373) 'Control P.
        RecPedidosTellaNoEditorCheck.Text = Traduc(2390) 'Pedidos
        RecComStockTellaNoEditorCheck.Text = Traduc(12124) 'Combinar Stock...
        RecFabricacionTellaNoEditorCheck.Text = Traduc(1137) 'Fabricación
        SkipWeekendsCheck.Text = Traduc(1633) 'Fichero
        RecRegularizacionesTellaNoEditorCheck.Text = Traduc(567) 'Regularizaciones
        RecTraspasosTellaNoEditorCheck.Text = Traduc(13153) 'Traspasos (Recepcion)
        RecPedidosCompraTellaNoEditorCheck.Text = Traduc(628) 'Pedidos Compra
        RecFacturasCompraTellaNoEditorCheck.Text = Traduc(12213) 'Recepción de facturas de compra
        ActionsGroupBox.Text = Traduc(1634) 'Punto Venta

        ' Columns are looked up by key in band 0, so "Terminal", "Descripcion" and "Conexion" must
        ' exist in that band's layout before this method runs.
        With HistoryGrid.DisplayLayout.Bands(0)
            .Columns("Terminal").Header.Caption = Traduc(450) 'Terminal
            .Columns("Descripcion").Header.Caption = Traduc(51) 'Descripción
            .Columns("Conexion").Header.Caption = Traduc(1842) 'Conexion
        End With 'Terminales
        ' The series grid is only relabelled when the Frm_Series flag is on. With the flag off,
        ' its headers keep whatever text the layout already has.
        If FeatureFlags.Frm_Series() Then
            With EventsGrid.DisplayLayout.Bands(0)
                .Columns("Serie").Header.Caption = Traduc(3778) 'Serie
                .Columns("Descripcion").Header.Caption = Traduc(51) 'Descripción
            End With 'Series
        End If


    End Sub


End Class
