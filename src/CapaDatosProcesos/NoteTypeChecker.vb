''' <summary>
''' Lookups on the purchase delivery-note types (table TipoAlbaranCompra).
''' </summary>
Public Class NoteTypeChecker

    ''' <summary>
    ''' True when the purchase note type exists.
    ''' </summary>
    Public Shared Function NoteTypeExists(ByVal pCodigo As Decimal) As Boolean
        Dim fTipos As New CapaDatos_Stocks.DsTipoAlbaranCompra.TipoAlbaranCompraDataTable
        Using fAdaptador As New CapaUtil.zTableAdapter
            fAdaptador.FillConParametros(fTipos, "Codigo", "TipoAlbaranCompra", "Codigo = @Codigo",
                                         New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", pCodigo)})
        End Using
        Return fTipos.Rows.Count > 0
    End Function

End Class
