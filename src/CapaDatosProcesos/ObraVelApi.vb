''' <summary>
''' Settings for an outside identity service and its external-orders API. They hold a token address
''' and an orders address for each of two environments, the shopping centre code, a default status
''' id, and the Cobrado and Descartado status texts. They also set batch, retry and page sizes, an
''' error cap and a 30-minute expiry.
''' </summary>
Public Class ObraVelApi

    Friend Const NftTokenUrl As String = "https://identity-services.nft.obravel.es/oauth2/token"
    Friend Const TokenUrl As String = "https://identity-services.obravel.es/oauth2/token"

    'Entornos de pre-producción / producción de los pedidos de mkp.
    Friend Const NftOrdersUrl As String = "https://api-manager-nft.pre.obravel.es/orders/shopping-center-external-order/v1/external-orders"
    Friend Const OrdersUrl As String = "https://api-manager.obravel.es/orders/shopping-center-external-order/v1/external-orders"

    Friend Const BatchSize As Integer = 20
    Friend Const RetryCount As Integer = 5

    Friend Const ShopCenterCode As String = "46282400012"
    Friend Const DefaultStatusId As Integer = 1

    Friend Const CollectedStatus As String = "Cobrado"
    Friend Const DiscardedStatus As String = "Descartado"

    Friend Const ListPageSize As Integer = 20
    Friend Const MaxErrorCount As Integer = 666

    ''' <summary>
    ''' This one is Public while the others are Friend, so code outside the assembly can read it.
    ''' </summary>
    Public Const ExpiryMinutes As Integer = 30

End Class
