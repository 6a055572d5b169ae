''' <summary>
''' Report rows: name, sales, returns, discounts, net total, tax and notes, each with two date
''' ranges (StartDate to EndDate and PeriodStart to PeriodEnd).
''' </summary>
Public Class ReportContainer

    Public Structure ReportRow
        Public Name As String
        Public StartDate As Date
        Public EndDate As Date
        Public Sales As Decimal
        Public Returns As Decimal
        Public Discounts As Decimal
        Public NetTotal As Decimal
        Public PeriodStart As Date
        Public PeriodEnd As Date
        Public Tax As Decimal
        Public Notes As List(Of String)
    End Structure

End Class
