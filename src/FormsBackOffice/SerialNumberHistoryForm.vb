' Declares per-instance fields that the other parts of this partial form class share.
Imports CapaUtil

Partial Public Class SerialNumberHistoryForm
    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class handle this object's events with Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents curFoco As zClsFoco

    Dim TipoBusquedaSeleccionada As String
    Dim mintOpcion As Integer

    Dim RowNSerieCab As DataRow

    Dim mdecLote As Decimal
    Dim mintAlmacen As Integer
End Class
