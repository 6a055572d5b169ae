Imports CapaDatos.DsParametrosHandyTPV
Imports CapaUtil.ModTiposTpv
Imports CapaDatos.DsDepartamentosTerminales
Imports CapaDatos.DsSeriesTpv
Imports CapaDatos.DsTerminales

Partial Public Class HandySeriesHandler : Inherits TerminalSeriesBase

    ''' <summary>
    ''' Adds a work group row to the shared base series state.
    ''' </summary>
    Private _workGroup As GruposTrabajoRow
    ''' <summary>
    ''' The requested movement type; ValidateSetup may search a different one without changing this
    ''' field.
    ''' </summary>
    Private _seriesType As TipoSerieEnTerminal

    Public Sub New(ByVal Tipo As TipoSerieEnTerminal, ByVal GrupoTrabajo As GruposTrabajoRow)
        _seriesType = Tipo
        _workGroup = GrupoTrabajo
    End Sub

    ''' <summary>
    ''' As the terminal's series of this type, except that a work group that uses the bar series
    ''' takes it for its table orders too.
    ''' </summary>
    Protected Overrides Function ValidateSetup(TerminalesSeries As TerminalesSeriesDataTable, Series As SeriesTpvDataTable, LineasDepartamentos As DepartamentosTerminales_LineasDataTable) As Boolean
        Dim Tipo As TipoSerieEnTerminal = _seriesType
        ' The IsNull test must come first, because reading UsarSerieDeBarra from a DBNull column
        ' of a typed row throws. Example: Mesa with a group whose flag is True searches
        ' TipoMovimiento = CInt(BarraMostrador); any other type, or no group, keeps _seriesType.
        If Tipo = TipoSerieEnTerminal.Mesa AndAlso _workGroup IsNot Nothing AndAlso Not _workGroup.IsNull("UsarSerieDeBarra") AndAlso _workGroup.UsarSerieDeBarra Then
            Tipo = TipoSerieEnTerminal.BarraMostrador
        End If
        _terminalSeriesRow = Nothing
        _seriesRow = Nothing
        ' When several rows match, the last one wins; a later row with a null Serie updates
        ' _terminalSeriesRow but leaves the previous _seriesRow in place.
        For Each Fila As TerminalesSeriesRow In TerminalesSeries.Select(String.Format("TipoMovimiento = {0}", CInt(Tipo)))
            _terminalSeriesRow = Fila
            If Not Fila.IsNull("Serie") Then _seriesRow = Series.FindBySerie(Fila.Serie)
        Next
        Return _seriesRow IsNot Nothing
    End Function

    Public Overrides Function BuildSeriesCode(Valor As String) As String
        If Not String.IsNullOrEmpty(Valor) Then Return Valor.Trim
        If _seriesRow Is Nothing Then Return ""
        Return _seriesRow.Serie
    End Function

    Public Overrides Function FormatSeriesLabel(Valor As String) As String
        Dim Codigo As String = BuildSeriesCode(Valor)
        ' A Valor naming another series gets no description: " B " trims to "B", which differs
        ' from a series coded "A", so just "B" is returned.
        If _seriesRow Is Nothing OrElse _seriesRow.Serie <> Codigo OrElse _seriesRow.IsNull("Descripcion") Then Return Codigo
        Return Codigo & " - " & _seriesRow.Descripcion
    End Function

End Class
