''' <summary>
''' Lookups on the maxi-screens (table MaxiPantalla_Cabecera).
''' </summary>
Public Class MaxiPantallas

    ''' <summary>
    ''' Description of a maxi-screen, empty when the code does not exist. With pSilencioso the
    ''' query shows no error message.
    ''' </summary>
    Public Shared Function ObtenerDescripcion(ByVal pCodigo As Decimal, ByVal pSilencioso As Boolean) As String
        Dim fCabeceras As New CapaDatos.DsMaxiPantallas.MaxiPantalla_CabeceraDataTable
        Dim ftba_maxipantallas As New CapaUtil.zTableAdapter
        ftba_maxipantallas.MostrarMensajesError = Not pSilencioso
        ftba_maxipantallas.FillConParametros(fCabeceras, "Codigo,Descripcion", "MaxiPantalla_Cabecera", "Codigo = @Codigo",
                                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", pCodigo)}, "", True, True)
        If fCabeceras.Rows.Count = 0 OrElse fCabeceras(0).IsDescripcionNull() Then Return ""
        Return fCabeceras(0).Descripcion
    End Function

End Class
