''' <summary>
''' Only Quantity is reachable outside; the other values are private.
''' </summary>
Public Class ExportParameters

	Private _Reference As String
	Private _Amount As Decimal
	Private _Date As DateTime
	Private _Base As Decimal
	Private _Tax As Decimal
	Private _Discount As Decimal
	Private _Total As Decimal
	Private _Account As String
	Private _Concept As String
	Private _Document As String
	Public Property Quantity As Decimal

End Class
