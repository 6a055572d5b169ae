Imports CapaUtil.ModTiposTpv
Imports CapaDatos.DsDepartamentosTerminales
Imports CapaDatos.DsSeriesTpv
Imports CapaDatos.DsTerminales

Partial Public Class FiscalSeriesHandler : Inherits TerminalSeriesBase

    ''' <summary>
    ''' Adds only a series type to the shared base state.
    ''' </summary>
    Private _seriesType As TipoSerieEnTerminal

    Public Sub New(ByVal Tipo As TipoSerieEnTerminal)
        _seriesType = Tipo
    End Sub

    ''' <summary>
    ''' The terminal's row of this series type and its series; valid when the series exists.
    ''' </summary>
    Protected Overrides Function ValidateSetup(TerminalesSeries As TerminalesSeriesDataTable, Series As SeriesTpvDataTable, LineasDepartamentos As DepartamentosTerminales_LineasDataTable) As Boolean
        _terminalSeriesRow = Nothing
        _seriesRow = Nothing
        For Each Fila As TerminalesSeriesRow In TerminalesSeries.Select(String.Format("TipoMovimiento = {0}", CInt(_seriesType)))
            _terminalSeriesRow = Fila
            If Not Fila.IsNull("Serie") Then _seriesRow = Series.FindBySerie(Fila.Serie)
        Next
        Return _seriesRow IsNot Nothing
    End Function

    ''' <summary>
    ''' The code of this type's series; Valor, when given, names another one.
    ''' </summary>
    Public Overrides Function BuildSeriesCode(Valor As String) As String
        If Not String.IsNullOrEmpty(Valor) Then Return Valor.Trim
        If _seriesRow Is Nothing Then Return ""
        Return _seriesRow.Serie
    End Function

    ''' <summary>
    ''' "Code - description" of this type's series, or of Valor when given.
    ''' </summary>
    Public Overrides Function FormatSeriesLabel(Valor As String) As String
        Dim Codigo As String = BuildSeriesCode(Valor)
        If _seriesRow Is Nothing OrElse _seriesRow.Serie <> Codigo OrElse _seriesRow.IsNull("Descripcion") Then Return Codigo
        Return Codigo & " - " & _seriesRow.Descripcion
    End Function

End Class
