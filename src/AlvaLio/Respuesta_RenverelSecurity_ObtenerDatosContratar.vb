''' <summary>
''' Response carrying the data needed to contract: distributor details, a product catalog and an
''' establishment name. The parameterless constructor fills all three with empty values. The other
''' constructor takes the distributor and catalog from the caller.
''' </summary>
Public Class Respuesta_RenverelSecurity_ObtenerDatosContratar

    Public Sub New()
        Distribuidor = New IxverencionesExternas_DatosDistribuidor
        Catalogo = New CatalogoIxverencionesExternas
        NombreEstablecimiento = String.Empty
    End Sub

    Public Sub New(distribuidor As IxverencionesExternas_DatosDistribuidor, catalogo As CatalogoIxverencionesExternas)
        ' These empty instances are replaced a few lines below by the arguments, so a Nothing
        ' argument leaves the property Nothing.
        Me.Distribuidor = New IxverencionesExternas_DatosDistribuidor
        Me.Catalogo = New CatalogoIxverencionesExternas
        NombreEstablecimiento = String.Empty
        Me.Distribuidor = distribuidor
        Me.Catalogo = catalogo
    End Sub

    Public Property Distribuidor As IxverencionesExternas_DatosDistribuidor
    Public Property Catalogo As CatalogoIxverencionesExternas

    Public Property NombreEstablecimiento As String

End Class
