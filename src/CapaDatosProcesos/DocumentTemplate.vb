Public Class DocumentTemplate

    ''' <summary>
    ''' Holds the session only, which is Nothing until assigned.
    ''' </summary>
    Private _session As SessionContext

    ''' <summary>
    ''' Fills tabla with the VAT rates (Iva); False when they cannot be read. A template with no
    ''' session yet opens one.
    ''' </summary>
    Public Function ObtenerTiposIva(ByVal tabla As CapaDatos.DsIva.IvaDataTable) As Boolean
        If _session Is Nothing Then _session = New SessionContext
        Return _session.FillTable(tabla, "*", "Iva", "", New List(Of SqlClient.SqlParameter), "Codigo")
    End Function

End Class
