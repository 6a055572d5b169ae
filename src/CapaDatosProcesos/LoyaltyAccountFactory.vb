Imports CapaDatos
Imports CapaUtil

''' <summary>
''' Builds the customer side of a sale (SalesDocumentBase) for an order, a customer code, a
''' home-delivery customer or a passer-by. A code that is not found gives the sale with no
''' customer.
''' </summary>
Public Class LoyaltyAccountFactory

    ''' <summary>
    ''' The customer of an order: its home-delivery customer when the order is a delivery,
    ''' otherwise its customer code.
    ''' </summary>
    Public Shared Function LoadDocument(ByVal Cabecera As DsComandas.Comandas_CabeceraRow) As SalesDocumentBase
        If Cabecera Is Nothing Then Return New AnonymousLoyaltyAccount()
        If Cabecera.Codigo_Cliente_SD > 0 Then Return ClienteDomicilio(Cabecera.Codigo_Cliente_SD)
        Return LoadDocument(Cabecera.Codigo_Cliente)
    End Function

    ''' <summary>
    ''' The customer of the customers table with that code.
    ''' </summary>
    Public Shared Function LoadDocument(ByVal Codigo As Decimal) As SalesDocumentBase
        If Codigo <= 0 Then Return New AnonymousLoyaltyAccount()

        Dim Tabla As New DsClientes.Tpv_ClientesDataTable
        Dim Ta As New zTableAdapter
        Ta.FillConParametros(Tabla, "*", "Tpv_Clientes", "Codigo = @Codigo",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)}, "", True)
        If Tabla.Rows.Count = 0 Then Return New AnonymousLoyaltyAccount()
        Return New ClientDbDocument(Tabla(0))
    End Function

    ''' <summary>
    ''' The home-delivery customer with that code.
    ''' </summary>
    Public Shared Function ClienteDomicilio(ByVal Codigo As Decimal) As SalesDocumentBase
        If Codigo <= 0 Then Return New AnonymousLoyaltyAccount()

        Dim Tabla As New DsClientesSDO.Tpv_ClientesSDDataTable
        Dim Ta As New zTableAdapter
        Ta.FillConParametros(Tabla, "*", "Tpv_ClientesSD", "Codigo = @Codigo",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)}, "", True)
        If Tabla.Rows.Count = 0 Then Return New AnonymousLoyaltyAccount()
        Return New SdoClientDocument(Tabla(0))
    End Function

    Public Shared Function CreateCustomerDocument(ByVal Datos As PassThroughClientDocument.DatosClienteDePaso) As SalesDocumentBase
        Return New PassThroughClientDocument(Datos)
    End Function
End Class
