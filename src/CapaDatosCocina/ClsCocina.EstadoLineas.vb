Imports CapaUtil.CompartidoTPV_Y_MonitorCocina

' Members of ClsCocina that its callers and its ICocina contract name but no file of the first
' commit holds, written from those callers.
Partial Public Class ClsCocina

    ''' <summary>
    ''' A new monitor line, not yet added to the table: open (EstadoLinea 0), not passed, stamped
    ''' with the current minute; the substitute is the one given. Change sends number their lines
    ''' negative; the monitor keeps the absolute numbers, as its searches do.
    ''' </summary>
    Private Function CrearLineaMonitorCocina(Terminal As Decimal, Num_Comanda As Decimal, Linea As Decimal, LineaMenu As Decimal, NumCambio As Integer, Nivel As Decimal, Unidades As Decimal, Descripcion As String, idLineaSubstituta As Integer) As DsMonitorCocina.ComandasLineasRow
        Dim dr As DsMonitorCocina.ComandasLineasRow = mDsMonitor.ComandasLineas.NewComandasLineasRow()
        dr.Terminal = Terminal
        dr.Num_Comanda = Num_Comanda
        dr.Linea = Math.Abs(Linea)
        dr.LineaMenu = Math.Abs(LineaMenu)
        dr.NumCambio = NumCambio
        dr.Nivel = Convert.ToByte(Nivel)
        dr.Unidades = Unidades
        dr.Descripcion = Descripcion
        dr.Pasado = False
        dr.Anulado = False
        dr.HoraAlta = DameFecha()
        dr.MinutosDesdeAltaHastaPasado = 0
        dr.IdLineaSubstituta = idLineaSubstituta
        dr.NumImpresion = 0
        dr.EstadoLinea = EstadosLineaComandaMonitorCocina.LineaNueva
        dr.Nivel_LineaSustituta = dr.Nivel
        Return dr
    End Function

    ''' <summary>
    ''' Like DameEstadoComanda, with only the order's main rows in the given state.
    ''' </summary>
    Public Function DameLineasDelEstado(numComanda As Integer, numTerminal As Integer, estado As EstadosLineaComandaMonitorCocina) As DsEmisionCocina Implements ICocina.DameLineasDelEstado
        Try
            Dim Ds As DsMonitorCocina = mDsMonitor.Copy
            Ds.AcceptChanges()
            Dim drCabecera As DsMonitorCocina.CabeceraComandaRow = Ds.CabeceraComanda.FindByTerminalNum_Comanda(numTerminal, numComanda)
            If drCabecera Is Nothing Then Return New DsEmisionCocina
            Dim drLineas As DsMonitorCocina.ComandasLineasRow() = CType(Ds.ComandasLineas.Select($"idLinea >0 and Num_Comanda = {drCabecera.Num_Comanda} AND Terminal = {drCabecera.Terminal} And EstadoLinea = {CInt(estado)}", "Nivel,idLinea"), DsMonitorCocina.ComandasLineasRow())
            Return ClsMonitorCocina.GenerarDatasetEnvio(Ds, drCabecera, drLineas, mIdMonitorParaTPV)
        Catch ex As Exception
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Another monitor changed a line's state: the newest version of that line takes the new
    ''' state and minutes and ComandaLineaEstadoModificadoExterno is raised. An unknown line
    ''' changes nothing.
    ''' </summary>
    Public Sub SetEstadoLinea(numComanda As Integer, numTerminal As Integer, numlinea As Integer, numLineaMenu As Integer, NuevoEstado As EstadosLineaComandaMonitorCocina, MinutosDesdeNuevaAPasada As Short) Implements ICocina.SetEstadoLinea
        Dim drs As DataRow() = mDsMonitor.ComandasLineas.Select($"Terminal = {numTerminal} AND Num_Comanda = {numComanda} AND Linea = {numlinea} AND LineaMenu = {numLineaMenu} AND IdLinea > 0", "NumCambio DESC")
        If drs.Length < 1 Then Return
        Dim dr As DsMonitorCocina.ComandasLineasRow = CType(drs(0), DsMonitorCocina.ComandasLineasRow)
        dr.EstadoLinea = CShort(NuevoEstado)
        dr.MinutosDesdeAltaHastaPasado = MinutosDesdeNuevaAPasada
        RaiseEvent ComandaLineaEstadoModificadoExterno(dr)
    End Sub

End Class
