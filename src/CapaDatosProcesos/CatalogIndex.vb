Public Class CatalogIndex

    ''' <summary>
    ''' Decimal keys compare by value, so trailing zeros make no difference to lookups.
    ''' </summary>
    Private _terminals As Dictionary(Of Decimal, PosTerminalConfig)
    Private _group As CatalogGroup

    ''' <summary>
    ''' Forgets the kept terminal configurations, so the next use of each terminal reads its
    ''' articles, profiles and prices again (SyleNexPublisher does it before publishing a card).
    ''' </summary>
    Public Sub Limpiar()
        If _terminals IsNot Nothing Then _terminals.Clear()
    End Sub

    ''' <summary>
    ''' The configuration of the terminal, read on its first use and kept until Limpiar;
    ''' ProductOptionsKindNegativeOne when the terminal is not configured.
    ''' </summary>
    Public Function GetTerminalOptions(ByVal Terminal As Decimal) As ProductOptions
        If _terminals Is Nothing Then _terminals = New Dictionary(Of Decimal, PosTerminalConfig)
        Dim Config As PosTerminalConfig = Nothing
        If Not _terminals.TryGetValue(Terminal, Config) Then
            Config = New PosTerminalConfig(CInt(Terminal), Date.Today, CInt(Terminal), True)
            If Config.HasPendingSync Then Return New ProductOptions(ProductOptions.ProductOptionsKind.ProductOptionsKindNegativeOne)
            _terminals.Add(Terminal, Config)
        End If
        Return New ProductOptions(Config)
    End Function

End Class
