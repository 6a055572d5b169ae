' Label provider exposing a numeric code and label, with texts keyed by decimal.
Partial Public Class DecimalLabelMapB
    Implements LabelProviderBase

    Private ReadOnly textos As Dictionary(Of Decimal, String)

    Public ReadOnly Property Code As Integer
    Public ReadOnly Property Label As String
End Class
