' Adds a single form-level zClsFoco field to the partial SalesSummaryForm class.
Imports CapaDatos_Stocks
Imports CapaDatosProcesos
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesSummaryForm

    ''' <summary>
    ''' Declared without New, so it holds Nothing until assigned.
    ''' </summary>
    Dim xFoco As zClsFoco

End Class
