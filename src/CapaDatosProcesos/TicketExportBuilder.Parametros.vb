''' <summary>
''' The invoice that a rectifying invoice corrects: its series, number, date, concept lines and
''' amount (Quantity); the other values are private.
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
	Public Property Serie As String
	Public Property NumFactura As Decimal
	Public Property Fecha As DateTime
	Public Property Concepto1 As String
	Public Property Concepto2 As String
	Public Property Concepto3 As String

End Class
