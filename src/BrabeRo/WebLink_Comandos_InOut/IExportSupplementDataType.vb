' Supplement article data for export: besides the inherited ArtCode it holds descriptions, three
' graphic descriptions, and five prices and five Dct values numbered 1 to 5, like
' ArticlePriceType's Price1 to Price5.
Namespace WebLink_Comandos_InOut
Public Interface IExportSupplementDataType
  Inherits IArticleCodeBase

  Property ArtDescription As String
  Property Dct1 As Decimal
  Property Dct2 As Decimal
  Property Dct3 As Decimal
  Property Dct4 As Decimal
  Property Dct5 As Decimal
  Property ExtendedArtDescription As String
  Property GraphDescrip1 As String
  Property GraphDescrip2 As String
  Property GraphDescrip3 As String
  Property Price1 As Decimal
  Property Price2 As Decimal
  Property Price3 As Decimal
  Property Price4 As Decimal
  Property Price5 As Decimal

End Interface
End Namespace
