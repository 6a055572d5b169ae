Public Class StoreRegistry

    ''' <summary>
    ''' Decimal keys compare by value, so 1 and 1.0 are the same key.
    ''' </summary>
    Private _catalogs As Dictionary(Of Decimal, TerminalSeriesCatalog)
    Private _index As CatalogIndex

    ''' <summary>
    ''' The series of the terminal, read on its first use and kept.
    ''' </summary>
    Public Function GetSeriesCatalog(ByVal Terminal As Decimal) As TerminalSeriesCatalog
        If _catalogs Is Nothing Then _catalogs = New Dictionary(Of Decimal, TerminalSeriesCatalog)
        Dim Catalogo As TerminalSeriesCatalog = Nothing
        If Not _catalogs.TryGetValue(Terminal, Catalogo) Then
            Catalogo = New TerminalSeriesCatalog(Terminal)
            _catalogs.Add(Terminal, Catalogo)
        End If
        Return Catalogo
    End Function
End Class
