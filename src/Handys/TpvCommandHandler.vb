' Runs one command of the supplement editor and reports its outcome. Each branch takes one of two
' paths. When EnPreCuenta is set, it goes through Client.TPV.EjecutaFuncionTpv or
' AddPluScanerSuplementos. Otherwise it goes through the matching Antena method. Line edits
' snapshot TablaSuplementos or a row's Unidades before the call and compare afterwards. That
' comparison becomes the Boolean array passed to EstadoEditorSuplementos, together with string
' data for the affected line.
Imports CapaDatos

Partial Public Class TpvCommandHandler
    Inherits CommandTransport

    Protected Overrides Sub ExecuteCommand(cmd As enumComandos, param As String)
        Select Case cmd
            ' Return to the initial state. Pre-account mode only asks the TPV to start the state
            ' change. The other mode restores the temporary pre-ticket data and calls Client.mg
            ' before asking the TPV to print the ticket document.
            Case enumComandos.CmdVolverAEstadoInicialCambioEstado
                If EnPreCuenta Then
                    Client.TPV.EjecutaFuncionTpv(CapaUtil.ModTiposTpv.FuncionesTpv.CambioEstado_Iniciar, "", Nothing)
                Else
                    Antena.RestaurarDatosTemporalesPreTicket()
                    Client.mg()
                    Client.TPV.EjecutaFuncionTpv(CapaUtil.ModTiposTpv.FuncionesTpv.IMPRIMIR_DOCUMENTO_TICKET, "", Nothing, False, False, CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna)
                End If
                ' The cancel request runs after either branch, so both modes end by cancelling the
                ' state change before the client is moved to HomeScreenAction.
                Client.TPV.EjecutaFuncionTpv(CapaUtil.ModTiposTpv.FuncionesTpv.CambioEstado_Cancelar, "", Nothing)
                Client.kr(New HomeScreenAction(Client))
                EstadoEditorSuplementos()
            ' On accept, pre-account mode starts the state change and hands the client to a new
            ' ComandaCommandHandler. The other mode restores pre-ticket data and returns to
            ' AccionEditorSuplementos.
            Case enumComandos.CmdSuplementosAceptarCambioEstado
                If EnPreCuenta Then
                    Client.TPV.EjecutaFuncionTpv(CapaUtil.ModTiposTpv.FuncionesTpv.CambioEstado_Iniciar, "", Nothing)
                    Client.kr(New ComandaCommandHandler(Client))
                Else
                    Antena.RestaurarDatosTemporalesPreTicket()
                    Client.kr(AccionEditorSuplementos)
                End If
                EstadoEditorSuplementos()
            Case enumComandos.CmdSuplementosCancelarCambioEstado
                If EnPreCuenta Then
                    Client.TPV.EjecutaFuncionTpv(CapaUtil.ModTiposTpv.FuncionesTpv.CambioEstado_Cancelar, "", Nothing)
                    Client.kr(New ComandaCommandHandler(Client))
                Else
                    Antena.CancelarCambioEstadoSuplementos()
                    Client.kr(AccionEditorSuplementos)
                End If
                EstadoEditorSuplementos()

            Case enumComandos.CmdSuplementosPulsarPLU
                ' The param is an optional quantity, then "*", then the PLU. With "3*1234",
                ' unidades is 3, cantidad is "3*" and plu is "1234". With plain "1234", unidades
                ' is 1, cantidad is "" and plu is "1234".
                Dim strs = param.Split("*"c)
                Dim unidades As Decimal = 1
                Dim cantidad As String
                ' AndAlso skips the parse when there is no "*". A failed TryParse leaves unidades
                ' at 0, which is why the Else branch sets it back to 1.
                If strs.Length > 1 AndAlso Decimal.TryParse(strs(0), unidades) Then
                    cantidad = strs(0) & "*"
                Else
                    unidades = 1
                    cantidad = ""
                End If
                ' The PLU is always the last segment. For "2*3*99" the PLU is "99", the quantity
                ' comes from "2", and the middle segment is ignored.
                Dim plu = strs(strs.Length - 1)
                ' Row count before the PLU is added. A larger count afterwards is the only sign
                ' that a new line was created.
                Dim lineasCount = TablaSuplementos.Select().Length
                If EnPreCuenta Then
                    Client.TPV.AddPluScanerSuplementos(plu, cantidad)
                Else
                    Antena.ModificarTpvEditorSuplementosPulsarPLU(plu, unidades)
                End If

                ' Sorting by Linea descending puts the highest line number at index 0, and that
                ' row is reported as the line just added.
                Dim lineasahora = DirectCast(TablaSuplementos.Select("", "Linea DESC"), DsComandas.Comandas_SuplementosRow())
                Dim estados As Boolean() = {
                lineasahora.Length > lineasCount,
                Client.lu()}
                ' datos(3) declares four slots, indexes 0 to 3: line number, units, description
                ' and last PLU read.
                Dim datos(3) As String
                If estados(0) Then
                    With lineasahora(0)
                        datos(0) = Convert.ToInt32(.Linea).ToString
                        ' Unidades is formatted with two decimals, so 3 becomes "3.00" (the
                        ' separator follows the current culture).
                        datos(1) = .Unidades.ToString("0.00")
                        datos(2) = .Descripcion
                        datos(3) = UltimaLineaPLULeida()
                    End With
                Else
                    ' When no line was added, the four slots still get filled with "0" and single
                    ' spaces so the array keeps its shape.
                    datos(0) = "0"
                    datos(1) = " "
                    datos(2) = " "
                    datos(3) = " "
                End If

                EstadoEditorSuplementos(estados, datos)
            Case enumComandos.CmdSuplementosLineaIncrementarUnidades
                Dim LineaSuplementos = UltimaLineaPLULeida(param)
                ' Units are captured before the change. The flag sent below is True only if they
                ' differ afterwards, so going from 2 to 3 reports True.
                Dim unidades = LineaSuplementos.Unidades
                If EnPreCuenta Then
                    Client.TPV.EjecutaFuncionTpv(CapaUtil.ModTiposTpv.FuncionesTpv.Suplemento_IncrementarUnidades, "", LineaSuplementos)
                Else
                    Antena.ModificarTpvEditorSuplementosLineasAumentarCantidad(LineaSuplementos, 1D)
                End If
                Dim datos = {
                    Convert.ToInt32(LineaSuplementos.Linea).ToString,
                    LineaSuplementos.Unidades.ToString("0.00"),
                    UltimaLineaPLULeida()
                }
                EstadoEditorSuplementos({unidades <> LineaSuplementos.Unidades}, datos)

            Case enumComandos.CmdSuplementosLineaDecrementarUnidades
                Dim LineaSuplementos = UltimaLineaPLULeida(param)
                Dim unidades = LineaSuplementos.Unidades
                If EnPreCuenta Then
                    Client.TPV.EjecutaFuncionTpv(CapaUtil.ModTiposTpv.FuncionesTpv.Suplemento_DecrementarUnidades, "", LineaSuplementos)
                Else
                    ' The non-pre-account path will not decrement a line that has 1 unit. It shows
                    ' an OK message instead, Unidades stays the same, and the reported flag is
                    ' False.
                    If LineaSuplementos.Unidades = 1 Then
                        Me.EstadoEditorSuplementos(MessageBoxButtons.OK, Traducs.Traducs.Traduc(9625))
                    Else
                        Antena.ModificarTpvEditorSuplementosLineasAumentarCantidad(LineaSuplementos, CDec(-1))
                    End If

                End If
                Dim datos = {
                    Convert.ToInt32(LineaSuplementos.Linea).ToString,
                    LineaSuplementos.Unidades.ToString("0.00"),
                    UltimaLineaPLULeida()
                }
                EstadoEditorSuplementos({unidades <> LineaSuplementos.Unidades}, datos)

            Case enumComandos.CmdSuplementosLineaCambiarUnidades
                ' The param is "newUnits|lineKey", so "4|7" targets the line found for "7". The
                ' TPV path receives the text "4". The Antena path receives the difference, for
                ' example 4 − 2 = 2, and makes no change if "4" does not parse.
                Dim valsLinea = param.Split("|"c)
                Dim LineaSuplementos = UltimaLineaPLULeida(valsLinea(1))
                Dim unidades = LineaSuplementos.Unidades
                If EnPreCuenta Then
                    Client.TPV.EjecutaFuncionTpv(CapaUtil.ModTiposTpv.FuncionesTpv.Suplemento_CambiarUnidades, valsLinea(0), LineaSuplementos)
                Else
                    Dim valorFinalUnidades As Decimal = 0
                    If Decimal.TryParse(valsLinea(0), valorFinalUnidades) Then
                        Antena.ModificarTpvEditorSuplementosLineasAumentarCantidad(LineaSuplementos, valorFinalUnidades - unidades)
                    End If
                End If
                Dim datos = {
                    Convert.ToInt32(LineaSuplementos.Linea).ToString,
                    LineaSuplementos.Unidades.ToString("0.00"),
                    UltimaLineaPLULeida()
                }
                EstadoEditorSuplementos({unidades <> LineaSuplementos.Unidades}, datos)
            Case enumComandos.CmdSuplementosLineaBorrar
                Dim LineaSuplementos = UltimaLineaPLULeida(param)
                If EnPreCuenta Then
                    Client.TPV.EjecutaFuncionTpv(CapaUtil.ModTiposTpv.FuncionesTpv.Suplemento_Borrar, "", LineaSuplementos)
                Else
                    Antena.ModificarTpvEditorSuplementosBorrarLinea(LineaSuplementos)
                End If
                ' The line number comes from CInt(param), not from the row. A Deleted row's fields
                ' cannot be read, so CInt(param) requires a numeric param.
                Dim datos = {
                    CInt(param).ToString,
                    UltimaLineaPLULeida()
                }
                ' Success here means the row ended up Deleted or Detached.
                EstadoEditorSuplementos({LineaSuplementos.RowState = DataRowState.Deleted Or LineaSuplementos.RowState = DataRowState.Detached}, datos)
            Case enumComandos.CmdSuplementosLineaComentarioCambioEstado
                Dim LineaSuplementos = UltimaLineaPLULeida(param)
                ' The comment function always goes through the TPV, whatever EnPreCuenta holds.
                ' Only the Client.lu result is reported, with no line data.
                Client.TPV.EjecutaFuncionTpv(CapaUtil.ModTiposTpv.FuncionesTpv.Suplemento_Comentario, "", LineaSuplementos)
                EstadoEditorSuplementos({
                    Client.lu()
                                        }, New String() {})
            Case Else
                ' Any other command repeats the first branch's mode-specific steps, without the
                ' cancel request, and reports through EstadoEditorSuplementosInterno.
                If EnPreCuenta Then
                    Client.TPV.EjecutaFuncionTpv(CapaUtil.ModTiposTpv.FuncionesTpv.CambioEstado_Iniciar, "", Nothing)
                Else
                    Antena.RestaurarDatosTemporalesPreTicket()
                    Client.mg()
                    Client.TPV.EjecutaFuncionTpv(CapaUtil.ModTiposTpv.FuncionesTpv.IMPRIMIR_DOCUMENTO_TICKET, "", Nothing, False, False, CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna)
                End If
                Client.kr(New HomeScreenAction(Client))
                EstadoEditorSuplementosInterno()
        End Select
    End Sub
End Class
