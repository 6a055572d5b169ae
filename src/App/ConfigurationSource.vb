''' <summary>
''' The purchases accounting settings of a purchase series (Config_PGC_Compras) that the purchase
''' transfers read, with the IVA and payment lines of a series.
''' </summary>
Public Class ConfigurationSource

    Public ReadOnly Configuracion As CapaDatos.DsConfigPGCCompras.Config_PGC_ComprasRow

    Public Sub New(ByVal NumSerie As String)
        Dim Tabla As New CapaDatos.DsConfigPGCCompras.Config_PGC_ComprasDataTable
        Leer(Tabla, "Config_PGC_Compras", "Num_Serie_Compras = @Serie", NumSerie, Nothing)
        If Tabla.Rows.Count > 0 Then Configuracion = Tabla(0)
    End Sub

    ''' <summary>
    ''' The IVA line of the series for that rate; Nothing when the series has none.
    ''' </summary>
    Public Shared Function LeerIvaCompra(ByVal Serie As String, ByVal Iva As Decimal) As CapaDatos.DsConfigPGCCompras.Config_PGC_Ivas_CompraRow
        Dim Tabla As New CapaDatos.DsConfigPGCCompras.Config_PGC_Ivas_CompraDataTable
        Leer(Tabla, "Config_PGC_Ivas_Compra", "Num_Serie_Compras = @Serie AND Iva = @Valor", Serie, Iva)
        Return If(Tabla.Rows.Count > 0, Tabla(0), Nothing)
    End Function

    ''' <summary>
    ''' The payment line of the series for that payment form; Nothing when the series has none.
    ''' </summary>
    Public Shared Function LeerFormaPagoCompras(ByVal Serie As String, ByVal FormaPago As String) As CapaDatos.DsConfigPGCCompras.Config_PGC_FormaPagos_ComprasRow
        Dim Tabla As New CapaDatos.DsConfigPGCCompras.Config_PGC_FormaPagos_ComprasDataTable
        Leer(Tabla, "Config_PGC_FormaPagos_Compras", "Num_Serie_Compras = @Serie AND Forma_Pago = @Valor", Serie, Val(FormaPago))
        Return If(Tabla.Rows.Count > 0, Tabla(0), Nothing)
    End Function

    Private Shared Sub Leer(ByVal Tabla As DataTable, ByVal NombreTabla As String, ByVal Filtro As String, ByVal Serie As String, ByVal Valor As Object)
        Dim Parametros As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie)}
        If Valor IsNot Nothing Then Parametros.Add(New SqlClient.SqlParameter("@Valor", Valor))
        Using ta As New CapaUtil.zTableAdapter
            ta.FillConParametros(Tabla, "*", NombreTabla, Filtro, Parametros, "", True)
        End Using
    End Sub

End Class
