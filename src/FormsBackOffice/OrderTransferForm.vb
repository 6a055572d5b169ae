' Declares the form's private state: a Boolean flag, a zClsFoco field and a stock line data table.
Imports CapaUtil
Imports FormsBasicos
Imports CapaRecursos

Public Class OrderTransferForm

#Region "Propiedades"
    Private bCierreForzado As Boolean
    Dim fFoco As zClsFoco
    ''' <summary>
    ''' Starts as Nothing, so it must be assigned before any rows are read.
    ''' </summary>
    Private oDT As CapaDatos_Stocks.DsStock.DTLinAlbaDataTable
#End Region


End Class
