''' <summary>
''' Holds the figures for one min/max stock check (limits, current, reserved, in-transit, pending
''' and suggested quantities) beside the control table whose events it handles and a change table.
''' </summary>
Public Class MinMaxStockControl

    Public MinStock As Decimal
    Public MaxStock As Decimal
    Public CurrentStock As Decimal
    Public ReservedQty As Decimal
    Public InTransitQty As Decimal
    Public PendingQty As Decimal
    Public SuggestedQty As Decimal
    Public GridMapper As CapaUtil.TellaNoGrid
    Public WithEvents MinMaxControl As CapaDatos_Stocks.DsStock.DTMinMaxTycControlDataTable

    ''' <summary>
    ''' Mantener la lista de cambios
    ''' </summary>
    Public ChangeList As CapaDatos_Stocks.DsStock.DTMinMaxDesgloseTyCDataTable
    Private updatingUi As Boolean, editingUi As Boolean

    Public Event ControlChanged As ControlChangedHandler

    ''' <summary>
    ''' cancelar is ByRef so a subscriber can ask for the change to be cancelled.
    ''' </summary>
    Public Delegate Sub ControlChangedHandler(ByVal fila As CapaDatos_Stocks.DsStock.DTMinMaxTycControlRow, ByVal edicion As CapaDatos_Stocks.DsTyC.DTEdicionDataTable, ByRef cancelar As Boolean, ByVal tipo As Integer, ByVal mensaje As String)
End Class
