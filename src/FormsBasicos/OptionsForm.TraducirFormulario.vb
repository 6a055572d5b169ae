' Sets the visible captions of the options form's tabs, labels, option checkboxes, buttons, group
' boxes and combo items whenever the form is translated. Most captions come from Traduc with a
' numeric key, and several controls share a key so they show identical text. A few captions are
' fixed literals that do not change with the language. The Imports lets members of Traducs.Traducs
' be called without qualifying them.
Imports Traducs.Traducs

Partial Public Class OptionsForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Overrides the base form's translation step, so this text is set wherever the base class
    ''' triggers translation.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        ' The base implementation runs first, so anything it assigns to these controls is
        ' overwritten by the assignments below.
        MyBase.TraducirFormulario()

        ' Tabs are addressed by position, so the nine tabs must stay in this order. Moving a tab
        ' in the designer would give it another tab's caption.
        PageTab.Tabs(0).Text = Traduc(3)
        PageTab.Tabs(1).Text = Traduc(2888)
        PageTab.Tabs(2).Text = Traduc(2852)
        PageTab.Tabs(3).Text = Traduc(2853)
        PageTab.Tabs(4).Text = Traduc(2854)
        PageTab.Tabs(5).Text = Traduc(1373)
        PageTab.Tabs(6).Text = Traduc(2906)
        ' Key 8 is shared with ObservacionesLabel further down, so this tab and that label always
        ' show the same word.
        PageTab.Tabs(7).Text = Traduc(8)
        ' The ninth tab uses index 8, so the collection must hold at least nine tabs before the
        ' Reviews tab is looked up.
        PageTab.Tabs(8).Text = Traduc(17450)
        ' The Reviews tab is found by its key rather than its index, so its caption does not
        ' depend on tab order. It is a fixed English literal and is not translated.
        PageTab.Tabs.Item("Reviews").Text = "Reviews"

        ' Customer-style detail labels use the low keys 1 to 9. Key 3 is skipped here because it
        ' was used for the first tab.
        LblCodigo.Text = Traduc(1)
        LblCodigo_Postal.Text = Traduc(2)
        LblDireccion.Text = Traduc(4)
        LblE_Mail.Text = Traduc(5)
        LblNombre.Text = Traduc(7)
        ObservacionesLabel.Text = Traduc(8)
        LblPoblacion.Text = Traduc(9)


        ButtonReset.Text = Traduc(276)
        ButtonRestore.Text = Traduc(278)
        Opc_Recargo.Text = Traduc(365)
        LblTipo_Comision.Text = Traduc(511)
        Opc_Cobros.Text = Traduc(598)
        Opc_Regalo.Text = Traduc(793)
        LblPassWordActivation.Text = Traduc(940)
        LblTel_Fijo.Text = Traduc(1078)
        LblTel_Movil.Text = Traduc(1079)

        Opc_Arqueo.Text = Traduc(1166)
        Opc_Cierres_Centralizados.Text = Traduc(1190)
        Opc_Fra_Rectificativas.Text = Traduc(1225)
        Opc_Informes.Text = Traduc(1239)
        Opc_Personal.Text = Traduc(1275)
        Opc_Reservas.Text = Traduc(1283)
        ' Opc_Reservas and Opc_ReservasTyC both use key 1283 and will always read identically.
        Opc_ReservasTyC.Text = Traduc(1283)
        ' Key 1378 is reused for SegSmartTillOp5 and SegSmartTillOp6 below, so all three controls
        ' change together if that translation changes.
        Supervisor.Text = Traduc(1378)
        ' Each handheld option (Handy_ prefix) generally shares its key with the matching Opc_
        ' option, for example 1379 for both line-cancel options.
        Handy_Anular_Linea.Text = Traduc(1379)
        Opc_AnularLinea.Text = Traduc(1379)
        Opc_Arreglos.Text = Traduc(13100)
        Opc_ApuntesCaja.Text = Traduc(1482)
        Opc_Utilidades.Text = Traduc(1575)
        Opc_ConsultaSaldo.Text = Traduc(1682)
        Opc_Propina.Text = Traduc(1726)
        Opc_UtilidadExterna.Text = Traduc(1835)
        SecondToolStripButton.Text = Traduc(2256)
        Handy_Modif_Precio.Text = Traduc(2533)
        Opc_AbonoTicket.Text = Traduc(2848)
        Opc_AbonoPorLinea.Text = Traduc(2849)
        Opc_Cajon.Text = Traduc(2850)
        Opc_CajonEnCaja.Text = Traduc(2851)
        Acceso_Informes.Text = Traduc(2855)
        Activar_passWord_Presencia.Text = Traduc(2856)
        ' In the special edition this checkbox gets a fixed Spanish caption. Otherwise it follows
        ' the current language through key 2857.
        If FeatureFlags.EsEdicionEspecial() Then
            Activar_PassWord.Text = "Activar PassWord"
        Else
            Activar_PassWord.Text = Traduc(2857)
        End If
        Opc_AnularApunte.Text = Traduc(2858)
        Handy_Anular_Linea_Comprobante.Text = Traduc(2859)
        Opc_NoBorrar_SiComprobante.Text = Traduc(2859)
        Opc_VariarUniComprobante.Text = Traduc(13768)
        Opc_VariarPrecioComprobante.Text = Traduc(15519)
        Handy_Anular_Linea_Envio_Cocina.Text = Traduc(2860)
        Handy_VariarUniComprobante.Text = Traduc(13768)
        Opc_VariarUniEnviadasCocina.Text = Traduc(13767)
        Opc_AnularLineaCocina.Text = Traduc(2860)
        Opc_VariarUniEnviadasCocina.Text = Traduc(13767)
        Opc_BorradorConsumiciones.Text = Traduc(2861)
        Opc_BorradorGuardarropa.Text = Traduc(2862)
        ' The accept and cancel buttons take keys 2863 and 2895, which are distinct from the
        ' toolbar keys 2256 and 2877.
        BtnAccept.Text = Traduc(2863)
        Opc_BorrarTicket.Text = Traduc(2864)
        Opc_Caja.Text = Traduc(2865)
        Opc_CargaTarjeta.Text = Traduc(2866)
        Opc_CerrarDia.Text = Traduc(2867)
        Opc_CerrarTurno.Text = Traduc(2868)
        Opc_ChequeRegalo.Text = Traduc(2869)
        Opc_Cierres.Text = Traduc(2870)
        LblLeftHanded.Text = Traduc(2871)
        Opc_Comprobante.Text = Traduc(2872)
        Con_Presencia.Text = Traduc(2873)
        Opc_ConceptosCaja.Text = Traduc(2874)
        Opc_ConfInformesAut.Text = Traduc(2875)
        Opc_ConsultaDocumentos.Text = Traduc(2876)
        FirstToolStripButton.Text = Traduc(2877)
        LblNif.Text = Traduc(2878)
        Opc_DividirFactura.Text = Traduc(2879)
        Opc_Dto.Text = Traduc(1552)
        Opc_DtoLinea.Text = Traduc(2881)
        Handy_Emitir_Comprobante.Text = Traduc(2882)
        Handy_Emitir_Ticket.Text = Traduc(2883)
        Empleado_Vendedor.Text = Traduc(2884)
        Zurdo.Text = Traduc(2885)
        Opc_Encargos.Text = Traduc(2886)
        Opc_EnvioSMS.Text = Traduc(20340)
        Opc_ReabrirTurnos.Text = Traduc(20234)
        Opc_ImpArqueoUnaSolaVez.Text = Traduc(2889)
        Opc_ImpArqueoCiego.Text = Traduc(2890)
        Opc_ImpArqueoGeneral.Text = Traduc(2891)
        Opc_ImpArqueoSimple.Text = Traduc(2892)
        Opc_InformesAutomaticos.Text = Traduc(2893)
        Handy_Invitacion.Text = Traduc(2894)
        Opc_Invitacion.Text = Traduc(2894)
        BtnCancel.Text = Traduc(2895)
        Opc_LiquidacionCamareros.Text = Traduc(2896)
        Opc_ModifArqueoUnaVez.Text = Traduc(2897)
        Opc_Deposito.Text = Traduc(2898)
        Opc_ModificarPrecio.Text = Traduc(2899)
        LblNombre_Abrev1.Text = Traduc(2900)
        LblNombre_Abrev2.Text = Traduc(2901)
        Opc_OtrasOpciones.Text = Traduc(2902)
        Opc_Planning.Text = Traduc(2903)
        Handy_P1_P5.Text = Traduc(2904)
        Opc_Precio.Text = Traduc(2904)
        Opc_RepetirTicket.Text = Traduc(2905)
        Opc_SepararFacturas.Text = Traduc(2907)
        ' Handy_SepararComanda uses key 15964 rather than 2907, so it does not mirror
        ' Opc_SepararFacturas.
        Handy_SepararComanda.Text = Traduc(15964)
        Supervisor_CP.Text = Traduc(2909)
        Permiso_Para_Modificar_CP.Text = Traduc(17337)
        Opc_TicketsFactura.Text = Traduc(13046)
        Tipo_EmpleadoLabel.Text = Traduc(2911)
        Opc_TransferenciaPago.Text = Traduc(2912)
        Handy_Traspaso_Mesas.Text = Traduc(2913)
        Opc_TraspasoMesas.Text = Traduc(2913)
        Handy_Unidades_Negativas.Text = Traduc(2914)
        Opc_UtilidadesCajonAut.Text = Traduc(2915)
        Opc_VerBorrarCaja.Text = Traduc(2916)
        Opc_ResumenSaldos.Text = Traduc(13098)

        Opc_DesconexionHandys.Text = Traduc(13187)

        Opc_AnularLineaComandaAparcada.Text = Traduc(14816)
        Handy_AnularLineaComandaAparcada.Text = Traduc(14816)
        Handy_VariarPrecioComprobante.Text = Traduc(15519)

        Opc_Anular_SubLineaEnviadaCocina.Text = Traduc(17338)
        Opc_Anular_SubLineaEmisionComprobante.Text = Traduc(17339)
        Opc_Anular_SubLineaComandaAparcada.Text = Traduc(17340)
        Handy_Anular_SubLineaEnviadaCocina.Text = Traduc(17338)
        Handy_Anular_SubLineaComandaAparcada.Text = Traduc(17340)
        Handy_Anular_SubLineaEmisionComprobante.Text = Traduc(17339)

        LblImpresora_Cajon.Text = Traduc(1234)

        SubLineGroupBox.Text = Traduc(17451)
        SegSmartTillOp5.Text = Traduc(1378)
        ' Op1, Op2 and Op4 pass their translation through PrimeraEnMayusculas before assignment.
        ' Op3 and Op5 to Op8 receive the raw Traduc result.
        SegCajonAut_Op1.Text = PrimeraEnMayusculas(Traduc(11185))
        SegCajonAut_Op2.Text = PrimeraEnMayusculas(Traduc(11178))
        SegCajonAut_Op3.Text = Traduc(17452)
        SegCajonAut_Op4.Text = PrimeraEnMayusculas(Traduc(11181))
        SegCajonAut_Op5.Text = Traduc(1722)
        SegCajonAut_Op6.Text = Traduc(17453)
        SegCajonAut_Op7.Text = Traduc(17649)
        SegCajonAut_Op8.Text = Traduc(11117)

        ' The SMARTtill group reuses key 7890 for its third option, while the other options use
        ' the consecutive keys 17455 to 17457.
        SegSmartTillGroup.Text = Traduc(17454)
        SegSmartTillOp6.Text = Traduc(1378)
        SegSMARTtill_Op1.Text = Traduc(17455)
        SegSMARTtill_Op2.Text = Traduc(17456)
        SegSMARTtill_Op3.Text = Traduc(7890)
        SegSMARTtill_Op4.Text = Traduc(17457)

        Opc_ModificarClientes.Text = Traduc(20426)
        Opc_EstadisticaVentas.Text = Traduc(20427)

        '---> CONTROL PRESENCIA

        TipoJornada_CP.Items(0).DisplayText = Traduc(21210)
        ' Items at positions 0 and 1 of TipoJornada_CP receive keys 21210 and 21211, so the combo
        ' must already contain at least two items when this runs.
        TipoJornada_CP.Items(1).DisplayText = Traduc(21211)

        ' Label1 to Label4 use keys 466, 467, 468 and 465, so Label4 takes the lowest key despite
        ' coming last.
        Label1.Text = Traduc(466)
        Label2.Text = Traduc(467)
        Label3.Text = Traduc(468)
        Label4.Text = Traduc(465)

        Label5.Text = Traduc(477)
        Label6.Text = Traduc(473)
        Label7.Text = Traduc(464)

        Label9.Text = Traduc(17418) ' EXPORTACION:
        Label11.Text = Traduc(21212) ' ASISTENCIA:
        Label12.Text = Traduc(21213) ' CIERRES SEMANALES:

        Opc_ReimpresionCierre.Text = Traduc(21847) ' "REIMPRESION DE CIERRES"
        Opc_AsignarCliente.Text = Traduc(22316) ' "Asignar cliente de la ficha" 
        Opc_RestriccionFechasAsignarCliente.Text = Traduc(22315) ' "Restringir acceso a ciertas fechas"
        Opc_ConfigPerfilInformes.Text = Traduc(22314) ' Configuracion dispositivos de Informes
        ' Label8 introduces the two report-access options that follow with keys 22674 and 22699.
        Label8.Text = Traduc(22673)
        SoloInformesDelPerfil.Text = Traduc(22674)
        SoloAccesoInformesBackOfficeWeb.Text = Traduc(22699)

        ' Account and bank detail labels mix old keys (142, 144, 201) with newer ones (23042,
        ' 23043).
        Cuenta_CorrienteLabel.Text = Traduc(142)
        Label10.Text = Traduc(23043)
        Label14.Text = Traduc(201)
        Label13.Text = Traduc(144)
        Label15.Text = Traduc(23042)

        ' From here to the end, every caption is a fixed literal not passed through Traduc. These
        ' controls show the same text whatever language is selected.
        Label16.Text = "Empleado Timenet"
        TimenetGroup.Text = "Configuración Timenet"
        ToolbarButtonPrimary.Text = "Descargar Empleados Timenet"
        ToolbarButtonSecondary.Text = "Enviar Empleados a Timenet"

        Opc_PresupuestosTPV.Text = "Presupuestos"

        Label18.Text = "Empleado Reviews"

        ' Both automatic-closing options are untranslated Spanish text, like the budgets option
        ' above.
        Opc_ConfigCierresAutomaticos.Text = "Config. Cierres Automáticos"
        Opc_HistoricoCierresAutomaticos.Text = "Histórico Cierres Automáticos"

        ' This caption is also a fixed literal, unlike the balance-summary option
        ' Opc_ResumenSaldos, which uses key 13098.
        Opc_VerTotales_ResumenSaldo.Text = "Ver Totales en Resumen de Saldos"

    End Sub

End Class
