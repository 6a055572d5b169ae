''' <summary>
''' Shared company, store and terminal names and Settings belong to the type, so every print job
''' sees the same values. Each job keeps its own page width, date, copies, subtotal, discount,
''' reprint flag, Step and a PrintState running from Idle to Failed.
''' </summary>
Public Class PrintJob

    Protected _pageWidth As Integer
    Protected _printDate As Date
    Protected _copies As Integer
    Protected _subtotal As Decimal
    Protected _discount As Decimal
    Public Shared Settings As AppSettings2
    Protected _isReprint As Boolean
    Public Shared _companyName As String
    Public Shared _companyCode As String
    Public Shared _storeName As String
    Public Shared _storeCode As String
    Public Shared _terminalName As String
    Public _state As PrintState

    Public Property [Step] As Integer

    Public Enum PrintState As Integer
        Idle = 0
        Printing = 1
        Paused = 2
        Done = 3
        Failed = 4
    End Enum

End Class
