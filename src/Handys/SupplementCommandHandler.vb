' Applies supplement-editing commands from a handheld to the supplements of an order line and
' reports each outcome through EnviarResultado. Each command goes either to the terminal's own
' supplement process, when bSuplementosDesdeTPV is set, or to SupplementActions. The commands that
' finish editing switch the handler through Contexto.CambiarEstado and call FinCambioEstado. Line
' commands reply with a change flag, the line number, the units and TotalSuplementos. Any command
' not matched falls to the end of the method, which confirms the supplements and returns to the
' initial state.
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.ModTiposTpv

Public Class SupplementCommandHandler
    Inherits CommandHandlerBase

#Region "Suplementos"
    Protected Overrides Sub HandleSupplementCommand(modoEvento As CommandHandlerBase.enumComandos, info As String)

        Select Case modoEvento
            ' Confirms the supplements by either route, then always leaves the supplement process
            ' before going to the initial state.
            Case CommandHandlerBase.enumComandos.CmdVolverAEstadoInicialCambioEstado
                If bSuplementosDesdeTPV Then
                    Contexto.TPV.mod_ProcesoSuplementos(FuncionesTpv.Enter, "", Nothing)
                Else
                    SupplementActions.Confirmar()
                    Contexto.ActualizarComanda()
                    Contexto.TPV.mod_Proceso(FuncionesTpv.TpvMesa, "", CType(Nothing, DsComandas.Comandas_LineasRow), False, False, UtilidadesEspecialesTpv.Ninguna)
                End If
                Contexto.TPV.mod_ProcesoSuplementos(FuncionesTpv.Salir, "", Nothing)
                Contexto.CambiarEstado(New InitialStateChange(Contexto))
                FinCambioEstado()
                Exit Sub

            Case CommandHandlerBase.enumComandos.CmdSuplementosAceptarCambioEstado
                If bSuplementosDesdeTPV Then
                    Contexto.TPV.mod_ProcesoSuplementos(FuncionesTpv.Enter, "", Nothing)
                    ' Accepting returns to a terminal handler when editing started at the
                    ' terminal, otherwise to ManejadorOrigen.
                    Contexto.CambiarEstado(New TpvCommandHandler(Contexto))
                Else
                    SupplementActions.Confirmar()
                    Contexto.CambiarEstado(ManejadorOrigen)
                End If
                FinCambioEstado()
                Exit Sub

            Case CommandHandlerBase.enumComandos.CmdSuplementosCancelarCambioEstado
                If bSuplementosDesdeTPV Then
                    Contexto.TPV.mod_ProcesoSuplementos(FuncionesTpv.Salir, "", Nothing)
                    Contexto.CambiarEstado(New TpvCommandHandler(Contexto))
                Else
                    SupplementActions.Cancelar()
                    Contexto.CambiarEstado(ManejadorOrigen)
                End If
                FinCambioEstado()
                Exit Sub

            Case CommandHandlerBase.enumComandos.CmdSuplementosPulsarPLU
                ' info is "units*PLU" or just "PLU"; "3*1234" gives 3 units and the prefix "3*",
                ' "x*1234" gives 1 unit and no prefix, and "1234" gives 1 unit.
                Dim partes As String() = info.Split("*"c)
                Dim prefijoUnidades As String
                Dim plu As String
                Dim lineasPrevias As Integer
                Dim unidades As Decimal = 1D
                If partes.Length > 1 Then
                    If Decimal.TryParse(partes(0), unidades) Then
                        prefijoUnidades = partes(0) & "*"
                    Else
                        unidades = 1D
                        prefijoUnidades = ""
                    End If
                Else
                    prefijoUnidades = ""
                End If
                ' The PLU is always the last field, so "2*3*99" gives the PLU "99" with 2 units.
                plu = partes(partes.Length - 1)
                ' The row count is taken before adding so the reply can tell whether a line was
                ' really added.
                lineasPrevias = tablaSuplementos.Select().Length
                If bSuplementosDesdeTPV Then
                    Contexto.TPV.AnyadirSuplementoPLU(plu, prefijoUnidades)
                Else
                    SupplementActions.AnyadirPLU(plu, unidades)
                End If
                ' Sorting by Linea descending puts the highest line number first, which is taken
                ' as the new line.
                Dim filas As DsComandas.Comandas_SuplementosRow() = CType(tablaSuplementos.Select("", "Linea DESC"), DsComandas.Comandas_SuplementosRow())
                Dim resultados(1) As Boolean
                resultados(0) = filas.Length > lineasPrevias
                resultados(1) = Contexto.ComandaModificada()
                Dim datos(3) As String
                ' Reply fields are line number, units as "0.00", description and total; when
                ' nothing was added they become "0" and blanks.
                If resultados(0) Then
                    Dim filaNueva As DsComandas.Comandas_SuplementosRow = filas(0)
                    datos(0) = CInt(filaNueva.Linea).ToString()
                    datos(1) = filaNueva.Unidades.ToString("0.00")
                    datos(2) = filaNueva.Descripcion
                    datos(3) = TotalSuplementos()
                Else
                    datos(0) = "0"
                    datos(1) = " "
                    datos(2) = " "
                    datos(3) = " "
                End If
                EnviarResultado(resultados, datos)
                Exit Sub

            Case CommandHandlerBase.enumComandos.CmdSuplementosLineaIncrementarUnidades
                Dim linea As DsComandas.Comandas_SuplementosRow = TraerLineaSuplemento(info)
                ' The previous units are kept so the change flag is true only when the units
                ' actually moved.
                Dim unidadesPrevias As Decimal = linea.Unidades
                If bSuplementosDesdeTPV Then
                    Contexto.TPV.mod_ProcesoSuplementos(FuncionesTpv.TpvUnidadesIncrementar, "", linea)
                Else
                    SupplementActions.ModificarUnidades(linea, 1D)
                End If
                Dim datos(2) As String
                datos(0) = CInt(linea.Linea).ToString()
                datos(1) = linea.Unidades.ToString("0.00")
                datos(2) = TotalSuplementos()
                EnviarResultado(New Boolean() {unidadesPrevias <> linea.Unidades}, datos)
                Exit Sub

            Case CommandHandlerBase.enumComandos.CmdSuplementosLineaDecrementarUnidades
                Dim linea As DsComandas.Comandas_SuplementosRow = TraerLineaSuplemento(info)
                Dim unidadesPrevias As Decimal = linea.Unidades
                If bSuplementosDesdeTPV Then
                    Contexto.TPV.mod_ProcesoSuplementos(FuncionesTpv.TpvUnidadesDecrementar, "", linea)
                ElseIf linea.Unidades = 1D Then
                    EnviarMensaje(MessageBoxButtons.OK, Traducs.Traducs.Traduc(9625))
                Else
                    SupplementActions.ModificarUnidades(linea, -1D)
                End If
                Dim datos(2) As String
                datos(0) = CInt(linea.Linea).ToString()
                datos(1) = linea.Unidades.ToString("0.00")
                datos(2) = TotalSuplementos()
                EnviarResultado(New Boolean() {unidadesPrevias <> linea.Unidades}, datos)
                Exit Sub

            Case CommandHandlerBase.enumComandos.CmdSuplementosLineaCambiarUnidades
                Dim partes As String() = info.Split("|"c)
                Dim linea As DsComandas.Comandas_SuplementosRow = TraerLineaSuplemento(partes(1))
                Dim unidadesPrevias As Decimal = linea.Unidades
                Dim datos As String()
                If bSuplementosDesdeTPV Then
                    Contexto.TPV.mod_ProcesoSuplementos(FuncionesTpv.TpvUnidades, partes(0), linea)
                Else
                    Dim unidadesNuevas As Decimal = Nothing
                    If Decimal.TryParse(partes(0), unidadesNuevas) Then
                        ' Applies the difference; going from 2 to 5 adds 3, and an unparsable
                        ' value changes nothing.
                        SupplementActions.ModificarUnidades(linea, unidadesNuevas - unidadesPrevias)
                    End If
                End If
                datos = New String(2) {}
                datos(0) = CInt(linea.Linea).ToString()
                datos(1) = linea.Unidades.ToString("0.00")
                datos(2) = TotalSuplementos()
                EnviarResultado(New Boolean() {unidadesPrevias <> linea.Unidades}, datos)
                Exit Sub

            Case CommandHandlerBase.enumComandos.CmdSuplementosLineaBorrar
                Dim linea As DsComandas.Comandas_SuplementosRow = TraerLineaSuplemento(info)
                If bSuplementosDesdeTPV Then
                    Contexto.TPV.mod_ProcesoSuplementos(FuncionesTpv.TpvAnularLinea, "", linea)
                Else
                    SupplementActions.BorrarLinea(linea)
                End If
                Dim datos(1) As String
                datos(0) = CInt(info).ToString()
                datos(1) = TotalSuplementos()
                ' Success means the row ended Deleted or Detached.
                EnviarResultado(New Boolean() {linea.RowState = DataRowState.Deleted Or linea.RowState = DataRowState.Detached}, datos)
                Exit Sub

            Case CommandHandlerBase.enumComandos.CmdSuplementosLineaComentarioCambioEstado
                Dim linea As DsComandas.Comandas_SuplementosRow = TraerLineaSuplemento(info)
                ' Comments always go through the terminal's process, whatever bSuplementosDesdeTPV
                ' says.
                Contexto.TPV.mod_ProcesoSuplementos(FuncionesTpv.TpvComentarios, "", linea)
                Dim resultados(0) As Boolean
                resultados(0) = Contexto.ComandaModificada()
                EnviarResultado(resultados, New String() {})
                Exit Sub

        End Select

        ' Fallback for any command not listed above: confirm the supplements, return to the
        ' initial state and close the transparent message.
        If bSuplementosDesdeTPV Then
            Contexto.TPV.mod_ProcesoSuplementos(FuncionesTpv.Enter, "", Nothing)
        Else
            SupplementActions.Confirmar()
            Contexto.ActualizarComanda()
            Contexto.TPV.mod_Proceso(FuncionesTpv.TpvMesa, "", CType(Nothing, DsComandas.Comandas_LineasRow), False, False, UtilidadesEspecialesTpv.Ninguna)
        End If
        Contexto.CambiarEstado(New InitialStateChange(Contexto))
        FinMensajeTransparente()
    End Sub
#End Region

End Class
