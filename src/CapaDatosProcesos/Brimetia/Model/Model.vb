' Serializable data holders for a service exchange: a paged list of services, a posting that names
' a product, an amount, a currency and a ticket, and a result carrying an HTTP status with user
' and technical messages. Every property is a plain get/set over a private field with no
' validation, defaulting or cross-field checks, so callers fill and read them directly. Nested
' objects (the service list, currency and ticket) stay Nothing until assigned.
Namespace Brimetia.Model
    ''' <summary>
    ''' Paging envelope: count, offset and limit are stored independently of list, so nothing here
    ''' ties count to list.Count or checks offset plus limit against a total; list is Nothing until
    ''' assigned, not an empty list.
    ''' </summary>
    <Serializable()>
    Public Class GetServicesList
        Private _count As Integer
        Private _offset As Integer
        Private _limit As Integer
        Private _list As List(Of Servicio)

        Public Property count() As Integer
            Get
                Return _count
            End Get
            Set(ByVal value As Integer)
                _count = value
            End Set
        End Property

        Public Property offset() As Integer
            Get
                Return _offset
            End Get
            Set(ByVal value As Integer)
                _offset = value
            End Set
        End Property

        Public Property limit() As Integer
            Get
                Return _limit
            End Get
            Set(ByVal value As Integer)
                _limit = value
            End Set
        End Property

        Public Property list() As List(Of Servicio)
            Get
                Return _list
            End Get
            Set(ByVal value As List(Of Servicio))
                _list = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Servicio, Currency and Ticket must stay &lt;Serializable()&gt;, since runtime serialization
    ''' of GetServicesList or AddPosting also serializes these nested members and fails on any type
    ''' lacking the attribute.
    ''' </summary>
    <Serializable()>
    Public Class Servicio
        Private _id As Integer
        Private _name As String

        Public Property id() As Integer
            Get
                Return _id
            End Get
            Set(ByVal value As Integer)
                _id = value
            End Set
        End Property

        Public Property name() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property


    End Class
    ''' <summary>
    ''' amountAfterTax is a String, so any decimal separator, rounding or number formatting is
    ''' whatever the caller put in; no numeric conversion happens here.
    ''' </summary>
    <Serializable()>
    Public Class AddPosting
        Private _productId As Integer
        Private _amountAfterTax As String
        Private _currency As Currency
        Private _ticket As Ticket

        Public Property productId() As Integer
            Get
                Return _productId
            End Get
            Set(ByVal value As Integer)
                _productId = value
            End Set
        End Property

        Public Property amountAfterTax() As String
            Get
                Return _amountAfterTax
            End Get
            Set(ByVal value As String)
                _amountAfterTax = value
            End Set
        End Property

        Public Property currency() As Currency
            Get
                Return _currency
            End Get
            Set(ByVal value As Currency)
                _currency = value
            End Set
        End Property

        Public Property ticket() As Ticket
            Get
                Return _ticket
            End Get
            Set(ByVal value As Ticket)
                _ticket = value
            End Set
        End Property

    End Class
    ''' <summary>
    ''' id, code and name are independent values; nothing checks that the code matches the name or
    ''' the id.
    ''' </summary>
    <Serializable()>
    Public Class Currency
        Private _id As Integer
        Private _code As String
        Private _name As String

        Public Property id() As Integer
            Get
                Return _id
            End Get
            Set(ByVal value As Integer)
                _id = value
            End Set
        End Property

        Public Property code() As String
            Get
                Return _code
            End Get
            Set(ByVal value As String)
                _code = value
            End Set
        End Property

        Public Property name() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

    End Class
    ''' <summary>
    ''' ticketNumber is kept as text, so leading zeros survive; pax accepts any Integer, including
    ''' zero or negative values.
    ''' </summary>
    <Serializable()>
    Public Class Ticket
        Private _ticketNumber As String
        Private _pax As Integer

        Public Property ticketNumber() As String
            Get
                Return _ticketNumber
            End Get
            Set(ByVal value As String)
                _ticketNumber = value
            End Set
        End Property

        Public Property pax() As Integer
            Get
                Return _pax
            End Get
            Set(ByVal value As Integer)
                _pax = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' httpStatus is a String rather than a number, so comparing it against status codes needs
    ''' parsing or string matching by the caller.
    ''' </summary>
    <Serializable()>
    Public Class ApiResultPostDocument
        Private _httpStatus As String
        Private _userMessage As String
        Private _technicalMessage As String

        Public Property httpStatus() As String
            Get
                Return _httpStatus
            End Get
            Set(ByVal value As String)
                _httpStatus = value
            End Set
        End Property

        Public Property userMessage() As String
            Get
                Return _userMessage
            End Get
            Set(ByVal value As String)
                _userMessage = value
            End Set
        End Property

        Public Property technicalMessage() As String
            Get
                Return _technicalMessage
            End Get
            Set(ByVal value As String)
                _technicalMessage = value
            End Set
        End Property
    End Class
End Namespace
