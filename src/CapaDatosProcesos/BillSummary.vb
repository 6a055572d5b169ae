''' <summary>
''' Holds a bill total publicly, with base amount, date and tax amount in private fields.
''' </summary>
Public Class BillSummary
#Region "CONSTANTS"
#End Region
#Region "PROPERTIES"
    Public Property Total As Decimal

#End Region
#Region "FIELDS"
    Dim _importeBase As Decimal
    Private _fecha As DateTime
    Private _importeImpuestos As Decimal
#End Region

End Class
