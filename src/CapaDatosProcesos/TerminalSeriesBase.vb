Imports CapaDatos.DsDepartamentosTerminales
Imports CapaDatos.DsIva
Imports CapaDatos.DsSeriesTpv
Imports CapaDatos.DsTerminales

Public MustInherit Class TerminalSeriesBase

    ' Variables comunes a todas las series.
    Private _terminalSeriesTable As TerminalesSeriesDataTable
    ''' <summary>
    ''' The rows are Protected for subclasses, while their tables stay Private to this base.
    ''' </summary>
    Protected _terminalSeriesRow As TerminalesSeriesRow

    Private _seriesTable As SeriesTpvDataTable
    Protected _seriesRow As SeriesTpvRow

    Private _vatTable As IvaDataTable
    Private _departmentLinesTable As DepartamentosTerminales_LineasDataTable

    Private _taxBase As Decimal

    ''' <summary>
    ''' Every derived series type must implement setup validation and both formatting methods.
    ''' </summary>
    Protected MustOverride Function ValidateSetup(TerminalesSeries As TerminalesSeriesDataTable, Series As SeriesTpvDataTable, LineasDepartamentos As DepartamentosTerminales_LineasDataTable) As Boolean
    Public MustOverride Function BuildSeriesCode(Valor As String) As String
    Public MustOverride Function FormatSeriesLabel(Valor As String) As String

    ''' <summary>
    ''' Takes the terminal's series, the series table and the department lines, and lets the
    ''' series type find its own rows; False when it has no valid series.
    ''' </summary>
    Public Function Preparar(ByVal TerminalesSeries As TerminalesSeriesDataTable, ByVal Series As SeriesTpvDataTable, ByVal LineasDepartamentos As DepartamentosTerminales_LineasDataTable) As Boolean
        _terminalSeriesTable = TerminalesSeries
        _seriesTable = Series
        _departmentLinesTable = LineasDepartamentos
        Return ValidateSetup(TerminalesSeries, Series, LineasDepartamentos)
    End Function

    ''' <summary>
    ''' The series the terminal uses for a movement type, "" when it has none.
    ''' </summary>
    Public Function SerieDeTipo(ByVal Tipo As CapaUtil.ModTiposTpv.TipoSerieEnTerminal) As String
        If _terminalSeriesTable Is Nothing Then Return ""
        For Each Fila As TerminalesSeriesRow In _terminalSeriesTable.Select(String.Format("TipoMovimiento = {0}", CInt(Tipo)))
            If Not Fila.IsNull("Serie") Then Return Fila.Serie
        Next
        Return ""
    End Function

End Class
