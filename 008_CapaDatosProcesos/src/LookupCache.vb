Partial Public Class LookupCache
	Implements LabelProviderBase

	''' <summary>
	''' Decimal keys compare by value, so 1.0 and 1.00 find the same entry.
	''' </summary>
	Private cache As Dictionary(Of Decimal, String)

	Private publisher As SyleNexPublisher

	Public ReadOnly Property Version As Integer

	Public ReadOnly Property Label As String
End Class
