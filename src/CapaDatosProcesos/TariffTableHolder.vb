''' <summary>
''' Holds an article's tariff-to-invoice tables, the first one handled through WithEvents, plus
''' predefined tariff names by integer key, the article id, PLU code and kit flag.
''' </summary>
Public Class TariffTableHolder

	Private WithEvents tArtTarifas_xFacturar As CapaDatos.DsArticulos.Articulos_TarifasFacturDataTable

	Private xDTnvoArtTarifas As CapaDatos.DsArticulos.Articulos_TarifasFacturDataTable
	Private xDicTarifasPredefinidas As Dictionary(Of Integer, String)
	Private xIdArticulo As Integer
	Private xCodigoPlu As String
	Private xConKit As Boolean

End Class
