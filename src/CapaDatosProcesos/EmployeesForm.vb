' Holds the state that the other parts of this partial form class share: a device session that
' raises events, code parsing and employee data, current and last entered values, status flags,
' and paging over employee panels.
Partial Public Class EmployeesForm
    Inherits CapaUtil.FormBaseVisual

#Region "  DEFINICIONES "

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class handle this session's events with
    ''' a Handles clause, and assigning a new session moves those handlers to it.
    ''' </summary>
    Private WithEvents _deviceSession As DeviceSession2

    Private _ticketCodeParser As TicketCodeParser
    Private _code As String
    Private _employees As DataTable

    Private _value As Decimal

    Private _isClosing As Boolean
    Private _isProcessing As Boolean
    Private _isLoaded As Boolean

    Private _employeeFocused As Boolean
    Private _lastValue As Decimal
    Private _lastText As String
    Private _showDeviceOnlyPanel As Boolean
    Private _deviceOnly As Boolean

    Private _currentPage As Integer
    Private _pageCount As Integer
    Private _panelesEmpleados As List(Of Panel)

#End Region

End Class
