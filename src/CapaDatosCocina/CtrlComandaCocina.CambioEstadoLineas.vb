Imports CapaUtil.CompartidoTPV_Y_MonitorCocina
Imports Infragistics.Win

' Members of CtrlComandaCocina that its own handlers name:
' touching a line, or a level's action button, moves the lines on to the next state of the
' kitchen's cycle (ClsGestorEstados) and tells the monitor (LineaCambioEstado).
Partial Public Class CtrlComandaCocina

    Private Sub GridComanda_AfterRowActivate(sender As Object, e As EventArgs)
        If mModoLectura OrElse mComandaMostrada Is Nothing Then Return
        Dim row As UltraWinGrid.UltraGridRow = GridComanda.ActiveRow
        If row Is Nothing OrElse row.Band.Index <> BandaLineas Then Return
        Dim drLinea As DsMonitorCocina.ComandasLineasRow = LineaDeFila(row)
        If drLinea Is Nothing Then Return
        CambiarEstadoLinea(drLinea, ClsGestorEstados.Instancia.SiguienteEstado(CType(drLinea.EstadoLinea, EstadosLineaComandaMonitorCocina)))
        PintarLineaComanda(row)
        ActualizarEstadoComunNivel(row.ParentRow)
        ' Cleared so that touching the same line again activates it again.
        GridComanda.ActiveRow = Nothing
    End Sub

    ''' <summary>
    ''' Every valid line of the level takes the state that follows the level's common state (or,
    ''' with mixed states, the first state of the cycle).
    ''' </summary>
    Private Sub CambiarEstadoLineasDelNivel(rowNivel As UltraWinGrid.UltraGridRow)
        Dim comun As EstadosLineaComandaMonitorCocina? = ObtenerEstadoComunNivel(rowNivel)
        Dim nuevo As EstadosLineaComandaMonitorCocina = If(comun.HasValue, ClsGestorEstados.Instancia.SiguienteEstado(comun.Value), ClsGestorEstados.Instancia.PrimerEstado)
        For Each child As UltraWinGrid.UltraGridChildBand In rowNivel.ChildBands
            If child.Band.Index <> BandaLineas Then Continue For
            For Each lineaRow As UltraWinGrid.UltraGridRow In child.Rows
                Dim drLinea As DsMonitorCocina.ComandasLineasRow = LineaDeFila(lineaRow)
                If drLinea Is Nothing OrElse drLinea.EstadoLinea = EstadosLineaComandaMonitorCocina.Anulada Then Continue For
                CambiarEstadoLinea(drLinea, nuevo)
                PintarLineaComanda(lineaRow)
            Next
        Next
    End Sub

    Private Shared Function LineaDeFila(row As UltraWinGrid.UltraGridRow) As DsMonitorCocina.ComandasLineasRow
        Dim dataView As DataRowView = TryCast(row.ListObject, DataRowView)
        If dataView Is Nothing Then Return Nothing
        Dim drLinea As DsMonitorCocina.ComandasLineasRow = TryCast(dataView.Row, DsMonitorCocina.ComandasLineasRow)
        If drLinea Is Nothing OrElse drLinea.RowState = DataRowState.Deleted OrElse drLinea.RowState = DataRowState.Detached OrElse drLinea.IdLinea <= 0 Then Return Nothing
        Return drLinea
    End Function

    ''' <summary>
    ''' A line that reaches Pasado records the whole minutes since it arrived, as the kitchen does
    ''' when the point of sale passes it.
    ''' </summary>
    Private Sub CambiarEstadoLinea(drLinea As DsMonitorCocina.ComandasLineasRow, nuevo As EstadosLineaComandaMonitorCocina)
        If drLinea.EstadoLinea = nuevo Then Return
        drLinea.EstadoLinea = CShort(nuevo)
        If nuevo = EstadosLineaComandaMonitorCocina.Pasado Then
            drLinea.MinutosDesdeAltaHastaPasado = CShort(Math.Floor(Date.Now.Subtract(drLinea.HoraAlta).TotalMinutes))
        End If
        RaiseEvent LineaCambioEstado(drLinea)
    End Sub

End Class
