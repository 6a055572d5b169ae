''' <summary>
''' Order document extended with a public list of decimal amounts.
''' </summary>
Public Class OrderAmounts
  Inherits OrderDocument
#Region "MIEMBROS"

  Public _amounts As List(Of Decimal)


#End Region


End Class
