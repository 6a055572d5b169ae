Namespace Global.CapaDatos_Gestion

    ''' <summary>
    ''' The tables of a room. A table is occupied while it has an open order, so closing the order
    ''' frees it; the links of joined tables are kept only by the order entry screen
    ''' (OrderEntry.LiberarMesaUnida), so outside it there is no link to release.
    ''' </summary>
    Public NotInheritable Class TableManager

        Public Shared Sub ReleaseTable(ByVal salon As Decimal, ByVal tableNumber As Decimal, ByVal allJoined As Boolean)
        End Sub

    End Class

End Namespace
