''' <summary>
''' The sections a data export writes (header, lines and payments of each kind of document the
''' ticket export reads) and whether an export template (Config_Export) exists.
''' </summary>
Public Class ExportCatalog

    Public Enum ExportCode
        TicketsBarra_Cabecera = 1
        TicketsBarra_Lineas = 2
        TicketsBarra_Pagos = 3
        TicketsMesa_Cabecera = 4
        TicketsMesa_Lineas = 5
        TicketsMesa_Pagos = 6
        Facturas_Cabecera = 7
        Facturas_Lineas = 8
        Facturas_Pagos = 9
        FacturasRectificativas_Cabecera = 10
        FacturasRectificativas_Lineas = 11
        FacturasRectificativas_Pagos = 12
        Albaranes_Cabecera = 13
        Albaranes_Lineas = 14
        Albaranes_Pagos = 15
    End Enum

    ''' <summary>
    ''' True when the data export template exists.
    ''' </summary>
    Public Shared Function ExistePlantExportDatos(ByVal Codigo As Decimal) As Boolean
        Using ta As New CapaUtil.zTableAdapter
            Dim Cuantos As Object = ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM Config_Export WHERE Codigo = @Codigo",
                                                                    New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)})
            Return Cuantos IsNot Nothing AndAlso Not IsDBNull(Cuantos) AndAlso CInt(Cuantos) > 0
        End Using
    End Function

End Class
