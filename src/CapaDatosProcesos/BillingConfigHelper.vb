Imports CapaDatos

''' <summary>
''' The self-invoicing (AutoFactura) configuration a terminal works under: the one whose listening
''' terminal (Terminal_Escucha) it is. It holds the e-mail configuration invoices are sent with.
''' </summary>
Public Class BillingConfigHelper

    ''' <summary>
    ''' The self-invoicing configuration listened to by the terminal, or Nothing when there is none.
    ''' </summary>
    Public Shared Function ObtenerConfiguracion(ByVal Terminal As Decimal) As DsConfig_Autofactura.Config_AutoFacturaRow
        Dim Tabla As New DsConfig_Autofactura.Config_AutoFacturaDataTable
        Dim Ta As New CapaUtil.zTableAdapter
        Ta.MostrarMensajesError = False
        Ta.FillConParametros(Tabla, "TOP 1 *", "Config_AutoFactura", "Terminal_Escucha = @Terminal",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", Terminal)}, "Codigo")
        If Tabla.Rows.Count = 0 Then Return Nothing
        Return Tabla(0)
    End Function

End Class
