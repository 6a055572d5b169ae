Imports CapaUtil
Imports Perifericos.Cajon

Partial Public Class CashDrawerBreakdownForm

#Region " Declarar Variables "

    ''' <summary>
    ''' Decimal holds base-ten values exactly, unlike Double.
    ''' </summary>
    Private amount As Decimal
    ''' <summary>
    ''' Both fields are String and start as Nothing.
    ''' </summary>
    Private errorText, warningText As String

#End Region

End Class
