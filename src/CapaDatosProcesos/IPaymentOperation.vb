''' <summary>
''' Identifiers of one card payment operation: terminal, station, sequence, authorization code,
''' reference number and the gateway operation type.
''' </summary>
Public Interface IPaymentOperation

    Property TerminalNumber As Integer
    Property StationNumber As Integer
    Property SequenceNumber As Integer
    Property AuthorizationCode As String
    Property ReferenceNumber As String
    ReadOnly Property Operation As PaymentGatewayManager.Operacion

End Interface
