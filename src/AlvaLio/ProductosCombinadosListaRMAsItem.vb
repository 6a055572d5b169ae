''' <summary>
''' Serializable row describing one RMA, with its NumeroRMA and NumeroRMAMayorista, distributor,
''' contract, product and serial number, completion flag and dates.
''' </summary>
<Serializable()> Public Class ProductosCombinadosListaRMAsItem
    Public Property NumeroRMA As Long
    Public Property NumeroRMAMayorista As String
    Public Property NombreDistribuidor As String
    Public Property NumeroContrato As Long
    Public Property IdProducto As Long
    Public Property DescripcionProducto As String
    Public Property NumeroSerieProducto As String
    Public Property RMA_Completado As Boolean
    Public Property FechaSolicitud As Date
    ''' <summary>
    ''' FechaCompletado is a non-nullable Date, so an RMA that is not completed still holds a value,
    ''' Date.MinValue unless set.
    ''' </summary>
    Public Property FechaCompletado As Date
    Public Property ReferenciaMayorista As String

End Class
