''' <summary>
''' The level whose price a line of an order is repriced at when its document changes
''' (Order2.RecalcularPrecioLinea): the general tariff, the customer's price, or the profile's.
''' </summary>
Public Enum PriceTier As Integer
    General = 0
    Cliente = 1
    Perfil = 2
End Enum
