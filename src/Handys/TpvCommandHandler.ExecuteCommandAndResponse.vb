' Handles the commands a handheld client sends while a comanda is open. ExecuteCommand runs the
' matching TPV function on oContexto.TPV, may switch the context to another state handler through
' oContexto.nCambiarEstado, and answers through nEnviarRespuesta with a Boolean array and a String
' array that the client reads by position. BuildCommandResponse answers query commands with a
' MemoryStream built from a pipe-separated string, a data table, or a length-prefixed protobuf
' message, and returns Nothing for commands it does not handle. The field
' sAdministradorCadenasJson carries a PLU prefix from one PLU press to the next while supplement
' or menu-suma composition is running. It is cleared when composition ends and by the combinado
' and porción commands.
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaUtil
Imports CapaUtil.ModTiposTpv
Imports enumF_Tpv = CapaUtil.ModTiposTpv.FuncionesTpv
Imports enumTiposDesgloseComandas = CapaUtil.ModTiposTpv.TiposDesgloseComandas

Partial Public Class TpvCommandHandler
    Inherits CommandHandlerBase

    ''' <summary>
    ''' Two paths lead in. When the header row dso_Cabecera is Detached, every command other than
    ''' the two listed state changes is diverted before the Select. Otherwise the command is
    ''' dispatched case by case. Most cases send exactly one response; the state-change cases notify
    ''' instead.
    ''' </summary>
    Protected Overrides Sub ExecuteCommand(ByVal iCodComando As enumComandos, ByVal vParámetro As String)
        ' CmdVolverAEstadoInicialCambioEstado and CmdComandaAceptarCambioEstado are excluded so
        ' they still reach their own Select cases even with a detached header.
        If iCodComando <> enumComandos.CmdVolverAEstadoInicialCambioEstado AndAlso oContexto.TPV.dso_Cabecera.RowState = DataRowState.Detached AndAlso iCodComando <> enumComandos.CmdComandaAceptarCambioEstado Then
            Try
                ' A payment request on a detached header is refused with message 22659 and no
                ' state change. The single flag sent back tells the client whether PaxActual is 0.
                If iCodComando = enumComandos.CmdComandaPagoCambioEstado Then
                    nMostrarMensaje(MessageBoxButtons.OK, Traducs.Traducs.Traduc(22659))
                    nEnviarRespuesta(New Boolean() {oContexto.TPV.PaxActual = 0}, New String() {})
                Else
                    ' Every other diverted command resets to the initial state and sends no
                    ' response from here.
                    oContexto.nCambiarEstado(New InitialStateChange(oContexto))
                End If
            Catch ex As Exception
            End Try
        Else
            Select Case iCodComando
                ' Anular runs only when PaxActual is positive and the total is positive. The
                ' CmdAsignaComandas step runs whenever PaxActual is positive, even with a zero
                ' total. Both steps run before the state switch.
                Case enumComandos.CmdVolverAEstadoInicialCambioEstado
                    ' This is the only case that checks TPV for Nothing; every other case
                    ' dereferences it directly.
                    If oContexto.TPV IsNot Nothing Then
                        If oContexto.TPV.PaxActual > 0 AndAlso oContexto.TPV.oTotales.Total > 0D Then
                            oContexto.TPV.nTeclasRapido_Anular()
                        End If
                        If oContexto.TPV.PaxActual > 0 Then
                            oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdAsignaComandas, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                        End If
                    End If
                    oContexto.nCambiarEstado(New InitialStateChange(oContexto))
                    nNotificarCambioEstado()
                ' Runs the same assignment step as the return-to-initial case but without Anular,
                ' then moves to AcceptComandaChange.
                Case enumComandos.CmdComandaAceptarCambioEstado
                    If oContexto.TPV.PaxActual > 0 Then
                        oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdAsignaComandas, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    End If
                    oContexto.nCambiarEstado(New AcceptComandaChange(oContexto))
                    nNotificarCambioEstado()
                Case enumComandos.CmdComandaPagoCambioEstado
                    ' The payment handler is built over the same context and becomes the active
                    ' state; the client is only told that the state changed.
                    Dim oAccion As New PaymentCommandHandler(oContexto)
                    oContexto.nCambiarEstado(oAccion)
                    nNotificarCambioEstado()
                ' The PLU code and its prefix come from one of two places. A direct press lets
                ' ObtenerCodigoReal work them out from the parameter. Otherwise the parameter is
                ' split on '*': the last piece is the code and the piece before it, with '*' added
                ' back, is the prefix. For example, "3*1025" gives code "1025" and prefix "3*".
                ' "2*3*1025" gives the same, because earlier pieces are dropped. "1025" gives an
                ' empty prefix.
                Case enumComandos.CmdComandaPulsarPLUDirecto, enumComandos.CmdComandaPulsarPLU
                    Dim sTmp As String = ""
                    Dim sCodTemporal As String = ""
                    If iCodComando = enumComandos.CmdComandaPulsarPLUDirecto Then
                        oContexto.TPV.ObtenerCodigoReal(vParámetro, sCodTemporal, sTmp)
                    Else
                        Dim vVec As String() = vParámetro.Split("*"c)
                        sCodTemporal = vVec(vVec.Length - 1)
                        If vVec.Length > 1 Then
                            sTmp = vVec(vVec.Length - 2) & "*"
                        End If
                    End If

                    ' While supplement or menu-suma composition is active before this press, the
                    ' prefix from this press is discarded and the stored one is reused. If both
                    ' modes are active, both overrides assign the same value.
                    Dim bEstamosEnModoComponerSuplemento = oContexto.TPV.bComponerSuplementos > 0
                    If bEstamosEnModoComponerSuplemento Then sTmp = sAdministradorCadenasJson
                    Dim bEstamosEnModoComponerMenuSuma = oContexto.TPV.bComponerMenuSuma > 0
                    If bEstamosEnModoComponerMenuSuma Then sTmp = sAdministradorCadenasJson

                    oContexto.TPV.nVirtualPulsadoBoton(sCodTemporal, sTmp)

                    ' The client reads these nine flags by index. Flags 1 and 8 are true only when
                    ' a composition mode was active before the press and its counter reached 0
                    ' after it, meaning this press finished the composition.
                    Dim vPulsaBtn(8) As Boolean
                    vPulsaBtn(0) = oContexto.TPV.bMostrandoBusquedaPorFiltrosTPV
                    vPulsaBtn(1) = bEstamosEnModoComponerSuplemento AndAlso (oContexto.TPV.bComponerSuplementos = 0)
                    vPulsaBtn(2) = oContexto.bPEsModoEdicionActivo()
                    vPulsaBtn(3) = oContexto.bPEsModoNego_Contestando_Pax
                    vPulsaBtn(4) = oContexto.bPEsModoNego_Contestando_Comensal_Selecting
                    vPulsaBtn(5) = oContexto.bPEsModoNego_Contestando_Importe
                    vPulsaBtn(6) = oContexto.bPEsModoNego_Contestando_comensal
                    vPulsaBtn(7) = oContexto.TPV.bSeleccionandoFiltroEspecialPorTipo
                    vPulsaBtn(8) = bEstamosEnModoComponerMenuSuma AndAlso (oContexto.TPV.bComponerMenuSuma = 0)

                    ' In edit mode the code is also tried as an amount, using current-culture
                    ' parsing. For example, "25" parses to 25, which is positive, so flag 5
                    ' becomes the result of mbImporteEnCaja(25). "0" or non-numeric text leaves
                    ' flag 5 as the negotiation state set above.
                    If vPulsaBtn(2) Then
                        Dim imp_dec As Decimal = 0D
                        If Decimal.TryParse(sCodTemporal, imp_dec) Then
                            If imp_dec > 0 Then vPulsaBtn(5) = oContexto.mbImporteEnCaja(imp_dec)
                        End If
                    End If

                    ' The client reads three strings: the comanda total, filter text (empty unless
                    ' a filter mode applies), and a quantity that defaults to "0".
                    Dim vRespuestas(2) As String
                    vRespuestas(0) = nObj_TotalComanda()
                    vRespuestas(1) = ""
                    vRespuestas(2) = "0"
                    ' The supplement filter applies when the filter search is showing and
                    ' supplement composition is active after the press. If this press started the
                    ' composition, the stored prefix is still the press's own sTmp, so it is saved
                    ' and bJlQtySuma is reported as a whole number. The filter text is then the
                    ' stored prefix followed by the where clause.
                    If vPulsaBtn(0) AndAlso oContexto.TPV.bComponerSuplementos > 0 Then
                        If Not bEstamosEnModoComponerSuplemento Then
                            vRespuestas(2) = oContexto.bJlQtySuma.ToString("0")
                            sAdministradorCadenasJson = sTmp
                        End If
                        vRespuestas(1) = sAdministradorCadenasJson & oContexto.TPV.sWhereConCampoFiltradoPorFiltros
                    End If
                    ' This is the menu-suma counterpart, using the special filter by type. It
                    ' saves the prefix on the entering press but reports no quantity.
                    If vPulsaBtn(7) AndAlso oContexto.TPV.bComponerMenuSuma > 0 Then
                        If Not bEstamosEnModoComponerMenuSuma Then
                            sAdministradorCadenasJson = sTmp
                        End If
                        vRespuestas(1) = sAdministradorCadenasJson & oContexto.TPV.sWhereFiltroEspecialPorTipo
                    End If
                    ' Once a composition has finished, the stored prefix is cleared so the next
                    ' PLU press uses its own prefix again.
                    If vPulsaBtn(1) Or vPulsaBtn(8) Then
                        sAdministradorCadenasJson = ""
                    End If
                    nEnviarRespuesta(vPulsaBtn, vRespuestas)
                ' The comensales function runs with no arguments, and only the refreshed total
                ' goes back, with an empty flag array.
                Case enumComandos.CmdComandaComensales
                    Dim iCuenta As Integer = oContexto.TPV.dtComandas_Lineas.Select().Length
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaComensales, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)

                    Dim vRespuestas(0) As String
                    vRespuestas(0) = nObj_TotalComanda()
                    nEnviarRespuesta(New Boolean() {}, vRespuestas)
                ' Payment options are computed in three steps: pick an option, act on it, and
                ' report back.
                Case enumComandos.CmdComandaOpcionesPago

                    ' A negative total including tip blocks payment entirely. Message 22660 is
                    ' shown and the fixed reply {True, False, False} is sent before leaving.
                    If oContexto.TPV.dso_Cabecera.Total_Con_Propina < 0D Then
                        nMostrarMensaje(MessageBoxButtons.OK, Traducs.Traducs.Traduc(22660))
                        nEnviarRespuesta(New Boolean() {True, False, False}, New String() {})
                        Exit Sub
                    End If

                    Dim dsTmp = New DsCoDesc.DtCoDescDataTable
                    ' When this flag is true, the options menu is skipped and option 2 is forced.
                    ' That happens if the user has CmdSubtotalesCobro and partial payments are
                    ' allowed, or if Resto is 0 on a comanda with an end button.
                    Dim bMostrarBoton_1_PagoTotal As Boolean = (oContexto.TPV.bAccesosPermitidos.bTieneLaFuncion(enumF_Tpv.CmdSubtotalesCobro, False) AndAlso oContexto.bJlPuedeHacerPagosParciales)
                    If oContexto.TPV.Resto = 0D AndAlso oContexto.TPV.bComandaConBtnFinComanda Then bMostrarBoton_1_PagoTotal = True
                    Dim wResp As Decimal

                    ' The menu lists option 1 always, option 2 only with CmdSubtotalesCobro
                    ' rights, and option 4 only with CmdIvaPorRangos rights. Its title shows Resto
                    ' formatted as a total. Any returned value outside 1, 2 and 4 matches no case
                    ' below.
                    If Not bMostrarBoton_1_PagoTotal Then
                        dsTmp.nAñadirFila(1D, Traducs.Traducs.Traduc(11566))
                        If oContexto.TPV.bAccesosPermitidos.bTieneLaFuncion(enumF_Tpv.CmdSubtotalesCobro, False) Then _
                            dsTmp.nAñadirFila(2D, Traducs.Traducs.Traduc(387).ToUpper)
                        If oContexto.TPV.bAccesosPermitidos.bTieneLaFuncion(enumF_Tpv.CmdIvaPorRangos, False) Then _
                            dsTmp.nAñadirFila(4D, Traducs.Traducs.Traduc(2872))

                        Dim sImporte = zDecimales.bDecPrecioParaTotal(oContexto.TPV.Resto)
                        wResp = nElegirOpcion(dsTmp, Traducs.Traducs.Traduc(1384) & ": " & sImporte, True)
                    Else
                        wResp = 2D
                    End If

                    Select Case wResp
                        Case 1D
                            oContexto.TPV.bPagoTotalSinSubtotales(oContexto.TPV.PaxActual, oContexto.TPV.bIdComanda)

                        Case 2D
                            ' If the partial-payment process fails to open, the result is marked
                            ' -1. The two line-rearranging calls below still run in either case.
                            If Not oContexto.TPV.nCobroParcialAbrirProceso() Then wResp = -1D

                            oContexto.TPV.cblObtenerLineasNoCobradasYRotas()
                            oContexto.TPV.nUnirLineasAnularRoturaYSeparar()

                        Case 4D
                            oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdIvaPorRangos, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    End Select

                    ' The four flags mean: [0] opening a partial payment failed; [1] the result
                    ' was not a successful option 2, which includes -1; [2] bMnBloqueado; [3] the
                    ' menu was skipped. For example, a forced option 2 that opens correctly sends
                    ' {False, False, bloqueado, True}.
                    Dim vRespuestas(3) As Boolean
                    vRespuestas(0) = (wResp = -1D)
                    vRespuestas(1) = (wResp <> 2D)
                    vRespuestas(2) = oContexto.bMnBloqueado
                    vRespuestas(3) = bMostrarBoton_1_PagoTotal

                    nEnviarRespuesta(vRespuestas, New String() {})

                ' A charge is only attempted when there is exactly one payment form, partial
                ' payments are allowed, or Resto is 0 with an end button. In every case the first
                ' payment-form row is used.
                Case enumComandos.CmdComandaCierreDocumento
                    Dim aOtros As DsParametrosTpv.FormasDePagoDataTable = oContexto.TPV.bTrFormasDePago
                    If aOtros.Select.Length = 1 OrElse oContexto.bJlPuedeHacerPagosParciales _
                            OrElse (oContexto.TPV.Resto = 0D AndAlso oContexto.TPV.bComandaConBtnFinComanda) Then
                        Dim wDsF_Pago As DsParametrosTpv.FormasDePagoRow = aOtros.Select()(0)
                        Dim iCodFP_01 As Decimal = wDsF_Pago.Codigo
                        ' Tipo_FP 1 sets bEsEfectivo. Only then can the client be asked for a
                        ' tendered amount.
                        Dim bEsEfectivo As Boolean = (wDsF_Pago.Tipo_FP = 1)
                        Dim wimporte As Decimal = oContexto.TPV.Resto
                        Dim pDecTotalEntregado As Decimal = wimporte

                        ' The amount tendered is never recorded below Resto. For example, with
                        ' Resto 18.40, entering 20 keeps 20 and entering 10 gives 18.40.
                        ' Cancelling the prompt leaves it equal to Resto.
                        If bEsEfectivo AndAlso oContexto.bMnPermiteImporteEntregado Then
                            Dim bCancelado As Boolean
                            Dim iOpcionElegida As Decimal = nPedirOpcion(CByte(5), CByte(2), True, String.Format("{0} ({1} €)", Traducs.Traducs.Traduc(11246), zDecimales.bDecPrecioParaTotal(wimporte)), "0", bCancelado)
                            If Not bCancelado Then
                                pDecTotalEntregado = Math.Max(iOpcionElegida, wimporte)
                            End If
                        Else
                            pDecTotalEntregado = wimporte
                        End If

                        ' The charge goes through a PaymentRuleSet built with CommandRuleHost(Me).
                        ' Only the first alert returned by bPasarCobro is examined: its warning
                        ' text is shown if present, and its bCobroCorrecto decides success.
                        If pDecTotalEntregado >= 0 Then
                            Dim DatosCobro As PaymentRuleSet
                            DatosCobro = oContexto.TPV.fDatosCobro(New CommandRuleHost(Me))

                            Dim vMensajesAlerta = DatosCobro.bPasarCobro(iCodFP_01, pDecTotalEntregado)
                            If vMensajesAlerta.Count > 0 Then
                                If vMensajesAlerta(0).sMsgAviso.Length > 0 Then nMostrarMensaje(MessageBoxButtons.OK, vMensajesAlerta(0).sMsgAviso)

                                ' A failed charge cancels with Anular and sends its own reply of
                                ' three false flags and one empty string. The normal reply below
                                ' is skipped.
                                If Not vMensajesAlerta(0).bCobroCorrecto Then
                                    oContexto.TPV.nTeclasRapido_Anular()
                                    nEnviarRespuesta(New Boolean() {False, False, False}, New String() {""})
                                    Exit Sub
                                End If

                                ' Message 22661 is shown when payments are still pending editing
                                ' and bAvisoPagosPendientes_ImporteIncorrecto returns False.
                                If DatosCobro.bHayPagosPendientesAEditar() AndAlso Not oContexto.TPV.bAvisoPagosPendientes_ImporteIncorrecto(DatosCobro) Then
                                    Dim sTxt As String = Traducs.Traducs.Traduc(22661)
                                    nMostrarMensaje(MessageBoxButtons.OK, sTxt)
                                End If

                            End If
                        End If
                    End If

                    ' This reply is sent whether or not a charge was attempted: [0] PaxActual is
                    ' 0, [1] the view model is active, [2] bMnBloqueado. The table/submesa code is
                    ' filled in only when [1] is true.
                    Dim vRespuesta(0) As String
                    vRespuesta(0) = ""
                    Dim vResp(2) As Boolean
                    vResp(0) = (oContexto.TPV.PaxActual = 0)
                    vResp(1) = oContexto.bPEsViewModelActivo()
                    vResp(2) = oContexto.bMnBloqueado
                    If vResp(1) Then
                        Dim sImpreCopiaEnFeTPV As String = nObj_CodigoConcatenadoMesaYSubMesa()
                        vRespuesta(0) = sImpreCopiaEnFeTPV
                    End If
                    nEnviarRespuesta(vResp, vRespuesta)

                ' The stored PLU prefix is cleared so a composition left from earlier PLU presses
                ' does not carry into the combined product. The string array is Nothing.
                Case enumComandos.CmdComandaCombinado
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdProductoCombinado, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    sAdministradorCadenasJson = ""
                    nEnviarRespuesta(New Boolean() {oContexto.TPV.bMostrandoBusquedaPorFiltrosTPV}, Nothing)
                ' Same clearing as for combinado, but the flag reported is whether a special
                ' filter by type is being selected.
                Case enumComandos.CmdComandaPorcionFastFood
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdProductoPorciones, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    sAdministradorCadenasJson = ""

                    Dim iBuscandoFiltroPorTipoXSeleccionado As Boolean = oContexto.TPV.bSeleccionandoFiltroEspecialPorTipo
                    nEnviarRespuesta(New Boolean() {iBuscandoFiltroPorTipoXSeleccionado}, Nothing)
                Case enumComandos.CmdComandaInvita
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaInvita, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    nEnviarRespuesta(New Boolean() {oContexto.TPV.bComandaTodosPlatosInvitados}, Nothing)
                ' The line is looked up from the parameter and passed to the kitchen-send
                ' function. The client gets a state-change notification instead of a response.
                Case enumComandos.CmdComandaLineaCocina
                    Dim oRsCom As DsComandas.Comandas_LineasRow = nDatosLínea(vParámetro)
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaEnviaComandaCMD, "", oRsCom, False, False, UtilidadesEspecialesTpv.Ninguna)
                    nNotificarCambioEstado()
                Case enumComandos.CmdComandaAvisoCocina
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaLineaAddComentarios, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    nNotificarCambioEstado()
                ' The parameter is passed on unchanged as the transfer argument. The reply has the
                ' same shape as the one after closing a document: PaxActual is 0, view model
                ' active, and the table/submesa code only when active.
                Case enumComandos.CmdComandaTraspaso
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdTraspaso, vParámetro, Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vRespuestas(0) As String
                    vRespuestas(0) = ""
                    Dim vPulsaBtn(1) As Boolean
                    vPulsaBtn(0) = (oContexto.TPV.PaxActual = 0)
                    vPulsaBtn(1) = oContexto.bPEsViewModelActivo()
                    If vPulsaBtn(1) Then
                        vRespuestas(0) = nObj_CodigoConcatenadoMesaYSubMesa()
                    End If
                    nEnviarRespuesta(vPulsaBtn, vRespuestas)
                Case enumComandos.CmdComandaPrecio
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdPrecio, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vRespuestas(0) As String
                    vRespuestas(0) = nObj_TotalComanda()
                    nEnviarRespuesta(New Boolean() {}, vRespuestas)
                ' The level name falls back to "Nivel " plus the number when sNombreNivelComanda
                ' returns nothing. For example, level 2 with no configured name sends "Nivel 2"
                ' with flag True. Level 0 sends flag False.
                Case enumComandos.CmdComandaNivel
                    Dim vRespuestas(0) As String
                    Dim vRespuestasB(0) As Boolean
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaNivel, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    vRespuestas(0) = oContexto.TPV.sNombreNivelComanda(oContexto.TPV.CocheNivelActual)
                    If String.IsNullOrEmpty(vRespuestas(0)) Then vRespuestas(0) = "Nivel " & oContexto.TPV.CocheNivelActual.ToString
                    vRespuestasB(0) = oContexto.TPV.CocheNivelActual <> 0
                    nEnviarRespuesta(vRespuestasB, vRespuestas)
                Case enumComandos.CmdComandaSeparacionCambioEstado
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaSeparacionCambioEstado, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vResp(0) As Boolean
                    vResp(0) = oContexto.bMnSeparacionEstadoEntra
                    nEnviarRespuesta(vResp, New String() {})
                ' Flag [1] is never set and stays False. The strings are the table/submesa code
                ' and the total.
                Case enumComandos.CmdComandaSubMesa
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaEditarSubmesas, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vResp(1) As Boolean
                    Dim vRes(1) As String
                    vResp(0) = oContexto.bPEsViewModelActivo()
                    vRes(0) = nObj_CodigoConcatenadoMesaYSubMesa()
                    vRes(1) = nObj_TotalComanda()
                    nEnviarRespuesta(vResp, vRes)
                Case enumComandos.CmdComandaCliente
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaCliente, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vRes(0) As String
                    vRes(0) = nObj_TotalComanda()
                    nEnviarRespuesta(New Boolean() {}, vRes)
                Case enumComandos.CmdComandaPropina
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaPropina, vParámetro, Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vRes(0) As String
                    vRes(0) = nObj_TotalComanda()
                    nEnviarRespuesta(New Boolean() {}, vRes)
                ' The parameter is split at the first '|' only, and just the second part is used.
                ' For example, "A|B|C" yields "B|C". A parameter without '|' gives one piece and
                ' the error reply, and so does a second part longer than 64 characters.
                Case enumComandos.CmdComandaAsignarCodigoFide
                    Dim aSplit As String() = vParámetro.Split(New Char() {"|"c}, 2)
                    If aSplit.Length <> 2 Then
                        nEnviarRespuesta(New Boolean() {False}, New String() {"Identificador incorrecto"})
                        Exit Sub
                    End If
                    If aSplit(1).Length > 64 Then
                        nEnviarRespuesta(New Boolean() {False}, New String() {"Identificador incorrecto"})
                        Exit Sub
                    End If
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdAsignarPromocionALaComanda, aSplit(1), Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vResp(0) As Boolean
                    vResp(0) = False
                    nEnviarRespuesta(vResp, New String() {"fidelizacion Leida"})
                ' The parameter is "units|line". The first part is the function argument and the
                ' second identifies the line and is echoed back. The row is read after the
                ' function runs, so the units string shows the new value with two decimals. For
                ' example, "3|15" echoes "15" and 3 formatted as 3.00 in the current culture.
                Case enumComandos.CmdComandaLineaCambiarUnidades
                    Dim vSplit As String() = vParámetro.Split("|"c)
                    Dim wRsCom As DsComandas.Comandas_LineasRow = nDatosLínea(vSplit(1))
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaLineaCambiarUnidades, vSplit(0), wRsCom, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vRespuestas(2) As String
                    vRespuestas(0) = nObj_TotalComanda()
                    vRespuestas(1) = vSplit(1)
                    vRespuestas(2) = String.Format("{0:0.00}", wRsCom.Unidades)

                    Dim vRespuestasB(0) As Boolean
                    vRespuestasB(0) = False
                    ' The modified-for-kitchen flag is only evaluated for lines with a non-empty
                    ' Imp_Aux; all other lines report False.
                    If wRsCom.Imp_Aux.Length > 0 Then vRespuestasB(0) = oContexto.TPV.mbModificadoParaComanda(wRsCom.Linea)
                    nEnviarRespuesta(vRespuestasB, vRespuestas)
                ' Same reply layout as changing units, but the parameter is only the line
                ' identifier.
                Case enumComandos.CmdComandaLineaIncrementarUnidades
                    Dim wRsCom As DsComandas.Comandas_LineasRow = nDatosLínea(vParámetro)
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaLineaIncrementarUnidades, "", wRsCom, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vRespuestas(2) As String
                    vRespuestas(0) = nObj_TotalComanda()
                    vRespuestas(1) = vParámetro
                    vRespuestas(2) = String.Format("{0:0.00}", wRsCom.Unidades)
                    Dim vRespuestasB(0) As Boolean
                    vRespuestasB(0) = False
                    If wRsCom.Imp_Aux.Length > 0 Then vRespuestasB(0) = oContexto.TPV.mbModificadoParaComanda(wRsCom.Linea)
                    nEnviarRespuesta(vRespuestasB, vRespuestas)
                ' Mirrors the increment case with the decrement function.
                Case enumComandos.CmdComandaLineaDecrementarUnidades
                    Dim wRsCom As DsComandas.Comandas_LineasRow = nDatosLínea(vParámetro)
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaLineaDecrementarUnidades, "", wRsCom, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vRespuestas(2) As String
                    vRespuestas(0) = nObj_TotalComanda()
                    vRespuestas(1) = vParámetro
                    vRespuestas(2) = String.Format("{0:0.00}", wRsCom.Unidades)
                    Dim vRespuestasB(0) As Boolean
                    vRespuestasB(0) = False
                    If wRsCom.Imp_Aux.Length > 0 Then vRespuestasB(0) = oContexto.TPV.mbModificadoParaComanda(wRsCom.Linea)
                    nEnviarRespuesta(vRespuestasB, vRespuestas)
                ' The line-level invite reuses CmdComandaInvita, passing the row so only that line
                ' is affected; only the total is returned.
                Case enumComandos.CmdComandaLineaInvita
                    Dim wRsCom As DsComandas.Comandas_LineasRow = nDatosLínea(vParámetro)
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaInvita, "", wRsCom, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vRespuestas(0) As String
                    vRespuestas(0) = nObj_TotalComanda()
                    nEnviarRespuesta(New Boolean() {}, vRespuestas)
                ' The parameter order here is "line|price", the reverse of the units change.
                Case enumComandos.CmdComandaLineaPrecio
                    Dim vSplit As String() = vParámetro.Split("|"c)
                    Dim wRsCom As DsComandas.Comandas_LineasRow = nDatosLínea(vSplit(0))
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdPrecio, vSplit(1), wRsCom, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vRespuestas(0) As String
                    vRespuestas(0) = nObj_TotalComanda()
                    nEnviarRespuesta(New Boolean() {}, vRespuestas)
                ' The row reference is read again after deletion. A Detached or Deleted state
                ' tells the client the line is gone; otherwise it stays.
                Case enumComandos.CmdComandaLineaBorrar
                    Dim wRsCom As DsComandas.Comandas_LineasRow = nDatosLínea(vParámetro)
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaLineaBorrar, "", wRsCom, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vRespuestasB(0) As Boolean
                    vRespuestasB(0) = wRsCom.RowState = DataRowState.Detached Or wRsCom.RowState = DataRowState.Deleted
                    Dim vRespuestas(1) As String
                    vRespuestas(0) = nObj_TotalComanda()
                    vRespuestas(1) = vParámetro
                    nEnviarRespuesta(vRespuestasB, vRespuestas)
                ' The line count is taken before the transfer so it can be compared afterwards.
                Case enumComandos.CmdComandaLineaTraspaso
                    Dim vSplit As String() = vParámetro.Split("|"c)
                    Dim wRsCom As DsComandas.Comandas_LineasRow = nDatosLínea(vSplit(0))
                    Dim iCuenta As Integer = oContexto.TPV.dtComandas_Lineas.Select().Length
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdTraspaso, vSplit(1), wRsCom, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vRespuestas(2) As String
                    vRespuestas(0) = ""
                    vRespuestas(1) = vSplit(0)
                    vRespuestas(2) = ""
                    Dim bEstabaEditando As Boolean = oContexto.bPEsViewModelActivo()
                    If bEstabaEditando Then vRespuestas(2) = nObj_CodigoConcatenadoMesaYSubMesa()

                    ' With PaxActual at 0, changes are assumed and the total is left empty.
                    ' Otherwise a change is reported when the line count moved or the view model
                    ' was active. For example, 5 lines before and 4 after gives True.
                    Dim bEstaComandando As Boolean = (oContexto.TPV.PaxActual = 0)
                    Dim bHuboCambios As Boolean = True
                    If Not bEstaComandando Then
                        vRespuestas(0) = nObj_TotalComanda()
                        Dim aCabecera() As Data.DataRow = oContexto.TPV.dtComandas_Lineas.Select()
                        bHuboCambios = (iCuenta <> aCabecera.Length) Or bEstabaEditando
                    End If
                    Dim vRespuestasB(2) As Boolean
                    vRespuestasB(0) = bHuboCambios
                    vRespuestasB(1) = bEstaComandando
                    vRespuestasB(2) = bEstabaEditando
                    nEnviarRespuesta(vRespuestasB, vRespuestas)

                ' Both split parts are echoed back unchanged with a single True flag.
                Case enumComandos.CmdComandaLineaNivel
                    Dim vSplit As String() = vParámetro.Split("|"c)
                    Dim wRsCom As DsComandas.Comandas_LineasRow = nDatosLínea(vSplit(0))
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaNivel, vSplit(1), wRsCom, False, False, UtilidadesEspecialesTpv.Ninguna)
                    nEnviarRespuesta(New Boolean() {True}, vSplit)
                ' The modifier function depends on Tipo_Desglose. Menu sets flag 0,
                ' ProductoCombinado sets flag 2, and anything else uses the generic line modifiers
                ' with both flags False.
                Case enumComandos.CmdComandaLineaEditaCambioEstado
                    Dim wRsCom As DsComandas.Comandas_LineasRow = nDatosLínea(vParámetro)
                    Dim enFcion As enumF_Tpv
                    Dim vResp(2) As Boolean
                    Select Case Convert.ToInt16(wRsCom.Tipo_Desglose)
                        Case enumTiposDesgloseComandas.Menu
                            enFcion = enumF_Tpv.CmdMenuAddModificadores
                            vResp(0) = True
                            vResp(2) = False
                        Case enumTiposDesgloseComandas.ProductoCombinado
                            enFcion = enumF_Tpv.CmdProductoCombinado_AddModificadores
                            vResp(0) = False
                            vResp(2) = True
                        Case Else
                            enFcion = enumF_Tpv.CmdComandaLineaAddModificadores
                            vResp(0) = False
                            vResp(2) = False
                    End Select

                    oContexto.TPV.bEjecutarAccionFunción(enFcion, "", wRsCom, False, False, UtilidadesEspecialesTpv.Ninguna)

                    ' Flag 1 means the line can still be edited. That is true unless it came from
                    ' a separation or a division, or the comanda is facturada by weblink.
                    vResp(1) = Not (wRsCom.VieneDeLaSeparacion Or wRsCom.VieneDeLaDivision Or oContexto.TPV.dso_Cabecera.ComandaFacturada_Weblink)
                    nEnviarRespuesta(vResp, New String() {})
                ' After adding comments, the reply reports whether edit mode is active.
                Case enumComandos.CmdComandaLineaComentariosCambioEstado

                    Dim wRSCom As DsComandas.Comandas_LineasRow = nDatosLínea(vParámetro)
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaLineaAddComentarios, "", wRSCom, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vResp(0) As Boolean
                    vResp(0) = oContexto.bPEsModoEdicionActivo()
                    nEnviarRespuesta(vResp, New String() {})

                ' After the supplement edit, the reply reports whether supplement mode is active.
                Case enumComandos.CmdComandaLineaSuplementoCambioEstado
                    Dim wRSCom As DsComandas.Comandas_LineasRow = nDatosLínea(vParámetro)
                    oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdComandaModificaSuplemento, "", wRSCom, False, False, UtilidadesEspecialesTpv.Ninguna)
                    Dim vResp(0) As Boolean

                    vResp(0) = oContexto.bPEsModoSuplementoActivo()
                    nEnviarRespuesta(vResp, New String() {})
                ' Any unlisted command assigns comandas when PaxActual is positive and resets to
                ' the initial state. It uses the initial-state notification rather than the
                ' state-change one.
                Case Else
                    If oContexto.TPV.PaxActual > 0 Then
                        oContexto.TPV.bEjecutarAccionFunción(enumF_Tpv.CmdAsignaComandas, "", Nothing, False, False, UtilidadesEspecialesTpv.Ninguna)
                    End If
                    oContexto.nCambiarEstado(New InitialStateChange(oContexto))
                    nNotificarEstadoInicial()
            End Select
        End If
    End Sub


    ''' <summary>
    ''' Builds the data payload for query commands. Each branch either encodes a string through
    ''' oFormateador, converts a table, or serializes a protobuf message. Nothing is returned for
    ''' other commands.
    ''' </summary>
    Protected Overrides Function BuildCommandResponse(ByVal iCodComando As enumComandos, ByVal vParámetro As String) As System.IO.MemoryStream

        Select Case iCodComando
            ' The client splits the header reply on '|', so the field order is fixed:
            ' table/submesa code, total, then thirteen "1"/"0" flags. The eleventh field is always
            ' "1". New fields must be appended to keep existing positions.
            Case enumComandos.CmdComandaConsultaCabecera
                Dim dsTpv = oContexto.TPV.bAccesosPermitidos
                ' The tarifa flag is on whenever bTpvTarifa allows at least one tarifa.
                Dim bMuestraTarifa As Boolean = oContexto.TPV.bTpvTarifa.NumeroMax > 0


                Dim sbRespuesta As New Text.StringBuilder
                sbRespuesta.AppendFormat(Me.nObj_CodigoConcatenadoMesaYSubMesa())
                sbRespuesta.AppendFormat("|{0}", nObj_TotalComanda())
                sbRespuesta.AppendFormat("|{0}", If(dsTpv.bTieneLaFuncion(enumF_Tpv.CmdComandaInvita, False), "1", "0"))
                sbRespuesta.AppendFormat("|{0}", If(dsTpv.bTieneLaFuncion(enumF_Tpv.CmdComandaLineaBorrar, False), "1", "0"))
                sbRespuesta.AppendFormat("|{0}", If(dsTpv.bTieneLaFuncion(enumF_Tpv.CmdTraspaso, False), "1", "0"))
                sbRespuesta.AppendFormat("|{0}", If(dsTpv.bTieneLaFuncion(enumF_Tpv.CmdComandaEditarSubmesas, False), "1", "0"))
                sbRespuesta.AppendFormat("|{0}", If(dsTpv.bTieneLaFuncion(enumF_Tpv.CmdPrecio, False), "1", "0"))
                sbRespuesta.AppendFormat("|{0}", If(oContexto.TPV.bTieneBusquedaPorFiltros, "1", "0"))
                sbRespuesta.AppendFormat("|{0}", If(dsTpv.bTieneLaFuncion(enumF_Tpv.CmdComandaSeparacionCambioEstado, False), "1", "0"))
                sbRespuesta.AppendFormat("|{0}", If(oContexto.TPV.bInpedirContabilizarAlFacturar, "1", "0"))
                sbRespuesta.AppendFormat("|{0}", "1")
                sbRespuesta.AppendFormat("|{0}", If(dsTpv.bTieneLaFuncion(enumF_Tpv.CmdComandaPropina, False), "1", "0"))
                ' Whether a comanda date applies depends on the Salon_Barra value of the current
                ' header.
                sbRespuesta.AppendFormat("|{0}", If(oContexto.TPV.bTrConfigTactilTablas.bFecha_Comanda(oContexto.TPV.dso_Cabecera.Salon_Barra, True), "1", "0"))
                sbRespuesta.AppendFormat("|{0}", If(bMuestraTarifa, "1", "0"))
                sbRespuesta.AppendFormat("|{0}", If(oContexto.TPV.bComandaConBtnFinComanda, "1", "0"))

                Return MyBase.oFormateador.nFormatearMemoryStream(sbRespuesta)
            ' The reply has seven '|' fields. An invited line repeats the translated text 6061 in
            ' the four amount fields; otherwise they hold price, supplement, discount and line
            ' total. Level, Comprobante_Emitido and Listada_Slip always follow as the last three
            ' fields.
            Case enumComandos.CmdComandaLineaConsultaDetalle
                Dim wRsCom As DsComandas.Comandas_LineasRow = nDatosLínea(vParámetro)

                Dim sbRespuesta = New Text.StringBuilder

                If wRsCom.Invitacion Then
                    sbRespuesta.AppendFormat("{0}|{0}|{0}|{0}", Traducs.Traducs.Traduc(6061))
                Else
                    sbRespuesta.AppendFormat("{0}|{1}|{2}|{3}", zDecimales.bDecPrecio(wRsCom.Precio),
                        zDecimales.bDecPrecioParaTotal(wRsCom.Suplemento),
                        zDecimales.bDecPrecioParaTotal(wRsCom.Dto1_Importe),
                         zDecimales.bDecPrecioParaTotal(wRsCom.Total_Linea))
                End If
                sbRespuesta.AppendFormat("|{0}|{1}|{2}", wRsCom.Nivel_Impresion.ToString("0"), CStr(IIf(wRsCom.Comprobante_Emitido, "1", "0")), CStr(IIf(wRsCom.Listada_Slip, "1", "0")))

                Return MyBase.oFormateador.nFormatearMemoryStream(sbRespuesta)
            ' In submesa mode only lines of the active submesa are selected. All submesas are
            ' shown only outside submesa mode when bImprimirEstadoCuentasSeparadas is set.
            Case enumComandos.CmdComandaConsultaComandaXML
                Dim sFiltroSubMesas As String = ""
                If oContexto.TPV.mbEstamosSubMesas Then sFiltroSubMesas = String.Format("Submesa = {0}", oContexto.TPV.bJlSubMesaActiva)

                Dim mostrarTodasLasSubmesas As Boolean = (Not oContexto.TPV.mbEstamosSubMesas) AndAlso oContexto.TPV.bImprimirEstadoCuentasSeparadas

                ' A parameter of "1" restricts the list to lines that are modified for the kitchen
                ' or have a RowState other than Unchanged.
                Dim bSelectSoloPaxRecienAsignado As Boolean = (vParámetro.Length > 0 AndAlso vParámetro = "1")
                Dim oProtoTPV = New Handys.ProtoComanda With {.MesaYSubmesa = Me.nObj_CodigoConcatenadoMesaYSubMesa(), .Total = nObj_TotalComanda(), .MostrarTodasLasSubmesas = mostrarTodasLasSubmesas, .PaxPendientesDeAsignar = oContexto.bJlRestaComensalesSinAsignar}
                For Each oLin As DsComandas.Comandas_LineasRow In oContexto.TPV.dtComandas_Lineas.Select(sFiltroSubMesas)
                    ' The kitchen state is only set for lines with a non-empty Imp_Aux. It is
                    ' Modificado when mbModificadoParaComanda says so, Enviado when all units were
                    ' printed, and SinCocina otherwise. For example, 3 units with 3 printed gives
                    ' Enviado, and 2 printed stays SinCocina.
                    Dim oMod As Handys.ProtoComanda.LineaComanda.enumModificadorCocina = Handys.ProtoComanda.LineaComanda.enumModificadorCocina.SinCocina
                    If oLin.Imp_Aux.Length > 0 Then
                        If oContexto.TPV.mbModificadoParaComanda(oLin.Linea) Then
                            oMod = Handys.ProtoComanda.LineaComanda.enumModificadorCocina.Modificado
                        ElseIf oLin.Uds_Impre_Cocina = oLin.Unidades Then
                            oMod = Handys.ProtoComanda.LineaComanda.enumModificadorCocina.Enviado
                        End If
                    End If
                    If Not bSelectSoloPaxRecienAsignado OrElse oMod = Handys.ProtoComanda.LineaComanda.enumModificadorCocina.Modificado OrElse oLin.RowState <> DataRowState.Unchanged Then
                        Dim oTipoDesglose As Handys.ProtoComanda.LineaComanda.enumTipoDesglose = Handys.ProtoComanda.LineaComanda.enumTipoDesglose.SinDesglose
                        ' The breakdown type is read only when Codigo_Desglose is positive. A
                        ' value that fails to convert leaves SinDesglose.
                        If oLin.Codigo_Desglose > 0 Then
                            Try
                                oTipoDesglose = Convert.ToInt32(oLin.Tipo_Desglose)
                            Catch ex As Exception
                            End Try
                        End If
                        Dim oProtoLinea = New Handys.ProtoComanda.LineaComanda With {.Id = oLin.Linea, .Unidades = String.Format("{0:0.00}", oLin.Unidades), .Descripcion = oLin.Descripcion, .Nivel = oLin.Nivel_Impresion, .CodigoPLU = oLin.PLU.ToString("0"), .TipoDesglose = oTipoDesglose, .TipoEnvioCocina = oMod, .MostrarSubmesa = mostrarTodasLasSubmesas, .Submesa = oLin.Submesa}
                        oProtoTPV.Lineas.Add(oProtoLinea)
                    End If
                Next

                ' The message is written with a Base128 length prefix so the client can frame it.
                ' Position is reset so the caller reads from the start. Any serialization failure
                ' returns Nothing instead of a partial stream.
                Dim ms As New IO.MemoryStream
                Try
                    ProtoBuf.Serializer.SerializeWithLengthPrefix(Of Handys.ProtoComanda)(ms, oProtoTPV, ProtoBuf.PrefixStyle.Base128)
                    ms.Position = 0
                Catch ex As System.Threading.ThreadAbortException
                    Return Nothing
                Catch ex As Exception
                    Return Nothing
                End Try
                Return ms

            ' One row is added per configured level, in ascending Nivel order, with its number,
            ' the constant "1", its description and 0.
            Case enumComandos.CmdComandaConsultaNivelesXML
                Dim dsSubLineas As New Handys.DsAndroid.sublineas_comandaDataTable
                For Each dr As DataRow In oContexto.TPV.bTrConfigTactilTablas.nTablaT34(oContexto.TPV.bIdComanda, False).Select("", "Nivel")
                    Dim iNivel As Integer = CInt(dr("Nivel"))
                    dsSubLineas.Addsublineas_comandaRow(iNivel, "1", dr("Descripcion").ToString, 0)
                Next
                Return MyBase.oFormateador.nTablaAMemoryStream(dsSubLineas)

            ' The document key comes straight from the context as the stream.
            Case enumComandos.CmdComandaConsultaDocumentoImpresion
                Return oContexto.mbClaveDocumento()

            ' The current kitchen-monitor state of the comanda is wrapped in ProtoComandaDetalle.
            ' It is serialized with the same length-prefix framing and failure handling as the
            ' comanda list.
            Case enumComandos.CmdComandaDetalleConsulta
                Dim x = oContexto.TPV.ObtenerEstadoComandaActualMonitoresCocina()
                Dim protoCom As New Handys.ProtoComandaDetalle(x)
                Dim ms As New IO.MemoryStream
                Try
                    ProtoBuf.Serializer.SerializeWithLengthPrefix(Of Handys.ProtoComandaDetalle)(ms, protoCom, ProtoBuf.PrefixStyle.Base128)
                    ms.Position = 0
                Catch ex As Threading.ThreadAbortException
                    Return Nothing
                Catch ex As Exception
                    Return Nothing
                End Try
                Return ms


            ' Commands without a query payload return Nothing.
            Case Else
                Return Nothing
        End Select

    End Function
End Class
