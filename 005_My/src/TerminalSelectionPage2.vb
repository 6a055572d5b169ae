Public Class TerminalSelectionPage2
    Implements IControlHost

    ''' <summary>
    ''' Each table has the CodDesc type that the three grids' binding sources are designed for.
    ''' </summary>
    Private CodDescTerminalesDataTable As CapaUtil.DsDisenyoCondiciones.CodDescDataTable
    Private CodDescImpresorasDataTable As CapaUtil.DsDisenyoCondiciones.CodDescDataTable
    Private CodDescDisenyosDataTable As CapaUtil.DsDisenyoCondiciones.CodDescDataTable
    Private NecesitaCambiarAReglon As Boolean
    Private TerminalAnterior As String
    Private LineaSelecionadaAnterior As String

End Class
