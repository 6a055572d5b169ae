''' <summary>
''' Looks up OrderGroup objects by a decimal key, one group per key.
''' </summary>
Public Class OrderGroupIndex

#Region "MIEMBROS"

  Private Grupos As Dictionary(Of Decimal, OrderGroup)

#End Region


End Class
