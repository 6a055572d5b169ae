Imports System.Windows.Forms
Imports CapaDatos

''' <summary>
''' This class is MustInherit. A subclass must override every member below before it can be
''' instantiated.
''' </summary>
Public MustInherit Class PosDeviceBase

    Public MustOverride Function GetDisplayText(ByVal session As CashierSession, ByVal item As ced, ByVal amount As Decimal) As String
    Public MustOverride Function IsAvailable(ByVal session As CashierSession) As Boolean
    Public MustOverride Sub ResetDevice()
    Public MustOverride Function ShowConfiguration(ByVal owner As IWin32Window, ByVal mode As Integer) As Boolean
    Public MustOverride Function CheckConnection() As Boolean
    Public MustOverride Function GetDeviceName() As String
    ''' <summary>
    ''' The False default for forceRefresh is compiled into each caller, so changing it requires
    ''' rebuilding those callers.
    ''' </summary>
    Public MustOverride Sub ShowWaiterInfo(ByVal owner As IWin32Window, ByVal waiter As DsCamareros.CamarerosRow, ByVal showDetails As Boolean, Optional ByVal forceRefresh As Boolean = False)
    Public MustOverride Sub ClearScreen()
    Public MustOverride Property DisplayColumns As Integer
    Public MustOverride Property DisplayRows As Integer
    Public MustOverride Property LastUpdate As DateTime
    Public MustOverride Function GetLineText(ByVal line As Integer) As String

    ''' <summary>
    ''' The warning the device gives before a waiter sells (OrderEntry blocks the sale on any
    ''' text); "" lets the sale go on. A device that does not restrict waiters keeps this one.
    ''' </summary>
    Public Overridable Function ComprobarCamarero(ByVal camarero As Integer) As String
        Return ""
    End Function

End Class

''' <summary>
''' The item a device is asked to show with an amount (GetDisplayText). Nothing calls it with one
''' and no file gives it members or another name.
''' </summary>
Public Class ced
End Class
