' Holds the state of a cash console (open flag, initial and counted amounts, print and drawer
' options, pending changes) over a DsCajaConsola data set. All user interaction goes out through
' events: messages, confirmations, cursor changes and completion are raised for subscribers to
' handle. Dispose releases the data set.
Option Explicit On
Imports CapaUtil

Partial Public Class CashConsole
    Implements IDisposable


    Public Event MessageShown As MessageBoxDelegate
    Public Event ConfirmRequested As ConfirmDelegate
    Public Event CursorChanged As CursorDelegate
    Public Event Finished As CompletedDelegate

    Public Delegate Sub MessageBoxDelegate(ByVal Mensaje As String, ByVal Icono As MessageBoxIcon)
    ''' <summary>
    ''' Resultado is ByRef so the subscriber's handler can write the chosen answer back for the
    ''' raising code to read; with no subscriber it keeps the value the caller passed in.
    ''' </summary>
    Public Delegate Sub ConfirmDelegate(ByVal Mensaje As String, ByVal Botones As MessageBoxButtons, ByVal Icono As MessageBoxIcon, ByVal BotonDefecto As MessageBoxDefaultButton, ByRef Resultado As DialogResult)
    Public Delegate Sub CursorDelegate(ByVal Cursor As Cursor)
    Public Delegate Sub CompletedDelegate()

    Public Enum ConsoleState
        Closed = 0
        Open = 1
    End Enum

    Private _dataSet As DsCajaConsola
    Private _isOpen As Boolean
    Private _initialAmount As Decimal
    Private _countedAmount As Decimal

    Private _printReport As Boolean

    Private _openDrawer As Boolean
    Private _hasChanges As Boolean


    Public Sub Dispose() Implements IDisposable.Dispose
        ' The null-conditional call lets Dispose run even when no data set was ever created.
        _dataSet?.Dispose()
    End Sub
End Class
