' Serializable record of a card transaction's outcome, made of string fields plus one Boolean
' flag. It carries no logic: each property stores and returns its backing field unchanged, so the
' record is only as complete as whoever fills it. Any field that is never assigned reads as
' Nothing, or False for isDCC.
Namespace PasarelasPago.PayTef.Resultados
    <Serializable()> Public Class Paytef_InformacionTransaccion_CardResult

        ''' <summary>
        ''' resultCode, resultReason and errorCode are separate strings with no rule tying them
        ''' together here, so setting errorCode does not change resultCode or the other way round.
        ''' </summary>
        Private _resultCode As String
        Public Property resultCode() As String
            Get
                Return _resultCode
            End Get
            Set(ByVal value As String)
                _resultCode = value
            End Set
        End Property

        Private _resultReason As String
        Public Property resultReason() As String
            Get
                Return _resultReason
            End Get
            Set(ByVal value As String)
                _resultReason = value
            End Set
        End Property

        Private _errorCode As String
        Public Property errorCode() As String
            Get
                Return _errorCode
            End Get
            Set(ByVal value As String)
                _errorCode = value
            End Set
        End Property

        Private _dsMerchantOrder As String
        Public Property dsMerchantOrder() As String
            Get
                Return _dsMerchantOrder
            End Get
            Set(ByVal value As String)
                _dsMerchantOrder = value
            End Set
        End Property

        ''' <summary>
        ''' Card digits are held as strings, so leading zeros are preserved and no numeric
        ''' conversion can overflow.
        ''' </summary>
        Private _cardBIN As String
        Public Property cardBIN() As String
            Get
                Return _cardBIN
            End Get
            Set(ByVal value As String)
                _cardBIN = value
            End Set
        End Property

        Private _cardLastDigits As String
        Public Property cardLastDigits() As String
            Get
                Return _cardLastDigits
            End Get
            Set(ByVal value As String)
                _cardLastDigits = value
            End Set
        End Property

        Private _pucAuthCode As String
        Public Property pucAuthCode() As String
            Get
                Return _pucAuthCode
            End Get
            Set(ByVal value As String)
                _pucAuthCode = value
            End Set
        End Property

        Private _paytefID As String
        Public Property paytefID() As String
            Get
                Return _paytefID
            End Get
            Set(ByVal value As String)
                _paytefID = value
            End Set
        End Property

        ''' <summary>
        ''' This is the only non-string field. As a Boolean it cannot be Nothing and reads False
        ''' when never set, so an unset value cannot be told apart from an explicit False.
        ''' </summary>
        Private _isDCC As Boolean
        Public Property isDCC() As Boolean
            Get
                Return _isDCC
            End Get
            Set(ByVal value As Boolean)
                _isDCC = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as text rather than a number, so any arithmetic on the commission requires the
        ''' caller to parse it and to handle an empty or Nothing value.
        ''' </summary>
        Private _operationCommission As String
        Public Property operationCommission() As String
            Get
                Return _operationCommission
            End Get
            Set(ByVal value As String)
                _operationCommission = value
            End Set
        End Property

        Private _processorTextValue As String
        Public Property processorTextValue() As String
            Get
                Return _processorTextValue
            End Get
            Set(ByVal value As String)
                _processorTextValue = value
            End Set
        End Property

        Private _cardTypeCode As String
        Public Property cardTypeCode() As String
            Get
                Return _cardTypeCode
            End Get
            Set(ByVal value As String)
                _cardTypeCode = value
            End Set
        End Property

        ''' <summary>
        ''' Also a raw string, with no date format enforced or parsed here. Comparisons or sorting
        ''' on it are therefore textual unless the caller converts it first.
        ''' </summary>
        Private _sessionDate As String
        Public Property sessionDate() As String
            Get
                Return _sessionDate
            End Get
            Set(ByVal value As String)
                _sessionDate = value
            End Set
        End Property

    End Class
End Namespace
