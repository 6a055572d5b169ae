Public Class CashierSession

    ''' <summary>
    ''' This field is Shared, so every CashierSession in the AppDomain has the same mode. The fields
    ''' below belong to each session.
    ''' </summary>
    Public Shared _currentMode As SessionMode
    Public _cashierId As Integer
    Public _isOpen As Boolean
    Public _terminalId As Integer
    Public _terminalName As String
    Public _userName As String
    Public _sessionKind As SessionKind
    Public _sessionNote As String
    Public _openingAmount As Decimal
    Public _closingAmount As Decimal
    Public _sequence As Integer
    Public _lastSequence As Integer
    ''' <summary>
    ''' This field is separate from _isOpen. Both start False, so a new session is neither open nor
    ''' closed.
    ''' </summary>
    Public _isClosed As Boolean

    ''' <summary>
    ''' The document whose payments open the drawer, and the terminal session it belongs to.
    ''' </summary>
    Public _document As DocumentoVenta
    Public _owner As OrderEntry

    ''' <summary>
    ''' A drawer session for the payments of Documento (Nothing: the drawer opens with no sale),
    ''' taken on the terminal of Entrada; it is open while the drawer is.
    ''' </summary>
    Public Sub New(ByVal Documento As DocumentoVenta, ByVal Entrada As OrderEntry)
        _document = Documento
        _owner = Entrada
        _isOpen = True
        If Documento IsNot Nothing AndAlso Documento.HayDatos() Then
            _terminalId = CInt(Documento.Cabecera.Terminal)
            _cashierId = CInt(Documento.Cabecera.Empleado_Cierre)
            _openingAmount = Documento.Cabecera.Total_Con_Propina
        End If
    End Sub

    Public Enum SessionMode As Integer
        SessionModeZero = 0
        SessionModeOne = 1
        SessionModeTwo = 2
    End Enum

    Public Enum SessionKind As Integer
        SessionKindZero = 0
        SessionKindOne = 1
        SessionKindTwo = 2
        SessionKindThree = 3
        SessionKindFour = 4
        SessionKindFive = 5
        SessionKindSix = 6
        SessionKindSeven = 7
        SessionKindEight = 8
    End Enum

End Class
