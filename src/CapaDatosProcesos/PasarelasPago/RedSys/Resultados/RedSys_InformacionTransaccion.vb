' Serializable snapshot of a payment transaction that plugs into the shared payment-gateway
' interface through requestID, the one member mapped to IPasarelaPago_InformacionTransaccion. The
' remaining properties hold session, amount, merchant, response, timing and redirect data as plain
' fields with no validation or derived values, so whoever builds the object decides what each one
' contains.
Imports CapaDatos.Pasarelas.Resultados
Imports CapaUtilidades
Imports System.ServiceModel.Web
Imports System.Web.UI.WebControls

Namespace PasarelasPago.RedSys.Resultados
    <Serializable()> Public Class RedSys_InformacionTransaccion
        Implements IPasarelaPago_InformacionTransaccion

        Private _requestID As String
        ''' <summary>
        ''' Only this property satisfies the interface, so code that sees the object through
        ''' IPasarelaPago_InformacionTransaccion reaches requestID and nothing else.
        ''' </summary>
        Public Property requestID() As String Implements IPasarelaPago_InformacionTransaccion.requestID
            Get
                Return _requestID
            End Get
            Set(ByVal value As String)
                _requestID = value
            End Set
        End Property

        Private _sessionUUID As String
        Public Property sessionUUID() As String
            Get
                Return _sessionUUID
            End Get
            Set(ByVal value As String)
                _sessionUUID = value
            End Set
        End Property

        Private _isTesting As Boolean
        Public Property isTesting() As Boolean
            Get
                Return _isTesting
            End Get
            Set(value As Boolean)
                _isTesting = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer with no unit conversion here, so it defaults to 0 when unset and cannot carry
        ''' a fractional part.
        ''' </summary>
        Private _transactionAmount As Integer
        Public Property transactionAmount() As Integer
            Get
                Return _transactionAmount
            End Get
            Set(value As Integer)
                _transactionAmount = value
            End Set
        End Property

        Private _merchantCode As String
        Public Property merchantCode() As String
            Get
                Return _merchantCode
            End Get
            Set(value As String)
                _merchantCode = value
            End Set
        End Property


        Private _response As String
        Public Property response() As String
            Get
                Return _response
            End Get
            Set(value As String)
                _response = value
            End Set
        End Property


        ''' <summary>
        ''' Held as text, so no date parsing or time-zone handling happens here.
        ''' </summary>
        Private _transactionDateTime As String
        Public Property transactionDateTime() As String
            Get
                Return _transactionDateTime
            End Get
            Set(value As String)
                _transactionDateTime = value
            End Set
        End Property

        ''' <summary>
        ''' Like isTesting, a Boolean that reads False when never assigned.
        ''' </summary>
        Private _waitingForUser As Boolean
        Public Property waitingForUser() As Boolean
            Get
                Return _waitingForUser
            End Get
            Set(value As Boolean)
                _waitingForUser = value
            End Set
        End Property


        Private _TransactionUri As String
        Public Property TransactionUri() As String
            Get
                Return _TransactionUri
            End Get
            Set(ByVal value As String)
                _TransactionUri = value
            End Set
        End Property


        ''' <summary>
        ''' Returned by reference, so adding or changing entries in the dictionary obtained from the
        ''' getter alters this object's parameters. It stays Nothing until a dictionary is assigned.
        ''' </summary>
        Private _TransactionParameters As Dictionary(Of String, String)
        Public Property TransactionParameters() As Dictionary(Of String, String)
            Get
                Return _TransactionParameters
            End Get
            Set(ByVal value As Dictionary(Of String, String))
                _TransactionParameters = value
            End Set
        End Property

    End Class
End Namespace
