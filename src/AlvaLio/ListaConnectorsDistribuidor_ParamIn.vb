''' <summary>
''' Input for listing a distributor's connectors, identified only by distributor code.
''' </summary>
Public Class ListaConnectorsDistribuidor_ParamIn

    Public Property CodigoDistribuidor As Long

End Class
