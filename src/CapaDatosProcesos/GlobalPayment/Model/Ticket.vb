' Carries the card transaction details that come back nested in a TransactionResult.
' Newtonsoft.Json fills it from the payment app's answer by matching JSON keys to these property
' names. There is no logic here: every property reads and writes its own private field, so values
' are exactly what the answer held. Anything the answer leaves out keeps its default of Nothing, 0
' or False.
Namespace GlobalPayment.Model

    <Serializable>
    Public Class Ticket

        ''' <summary>
        ''' Aid, Arc, Atc and Psn are kept as the raw strings the answer sent; nothing here checks
        ''' or parses them.
        ''' </summary>
        Private _Aid As String
        Private _Arc As String
        Private _Atc As String
        Private _Psn As String
        ''' <summary>
        ''' Amount is a whole Long here, while PayParams and RefundParams send a Double, and no
        ''' conversion between the two happens in this class.
        ''' </summary>
        Private _Amount As Long
        Private _Authorization As String
        Private _CardBank As String
        Private _CardHolder As String
        Private _CardIssuer As String
        ''' <summary>
        ''' Kept as the text the answer gives; nothing in this class changes its format or length.
        ''' </summary>
        Private _CardNumber As String
        Private _CardTechnology As Long
        Private _CardType As String
        Private _Currency As String
        ''' <summary>
        ''' Date and Time are plain Long numbers, not DateTime, so turning them into a moment is
        ''' left to whoever reads the ticket.
        ''' </summary>
        Private _Date As Long
        Private _Id As Long
        Private _Language As String
        Private _Location As String
        Private _MerchantId As Long
        Private _MerchantName As String
        ''' <summary>
        ''' Modifiers and Templates are typed List(Of Object), so Newtonsoft.Json fills their items
        ''' with JSON token objects rather than typed models, and each list stays Nothing when the
        ''' answer omits it.
        ''' </summary>
        Private _Modifiers As List(Of Object)
        ''' <summary>
        ''' Both original-transaction fields are strings, unlike Date and Id, which are Long.
        ''' </summary>
        Private _OriginalTransactionDate As String
        Private _OriginalTransactionId As String
        ''' <summary>
        ''' PinIndicator, SignatureIndicator and Status are raw Long codes with no enum or range
        ''' check applied.
        ''' </summary>
        Private _PinIndicator As Long
        Private _SignatureImage As String
        Private _SignatureIndicator As Long
        Private _Status As Long
        Private _Templates As List(Of Object)
        Private _TerminalId As String
        Private _Time As Long
        Private _Type As String
        ''' <summary>
        ''' Newtonsoft.Json matches JSON keys to properties without regard to case, so isContactless
        ''' binds whatever the casing in the answer.
        ''' </summary>
        Private _isContactless As Boolean

        Public Property Aid As String
            Get
                Return _Aid
            End Get
            Set(value As String)
                _Aid = value
            End Set
        End Property

        Public Property Arc As String
            Get
                Return _Arc
            End Get
            Set(value As String)
                _Arc = value
            End Set
        End Property

        Public Property Atc As String
            Get
                Return _Atc
            End Get
            Set(value As String)
                _Atc = value
            End Set
        End Property

        Public Property Psn As String
            Get
                Return _Psn
            End Get
            Set(value As String)
                _Psn = value
            End Set
        End Property

        Public Property Amount As Long
            Get
                Return _Amount
            End Get
            Set(value As Long)
                _Amount = value
            End Set
        End Property

        Public Property Authorization As String
            Get
                Return _Authorization
            End Get
            Set(value As String)
                _Authorization = value
            End Set
        End Property

        ''' <summary>
        ''' Card and merchant text fields hold whatever the answer held, or Nothing when the key is
        ''' absent.
        ''' </summary>
        Public Property CardBank As String
            Get
                Return _CardBank
            End Get
            Set(value As String)
                _CardBank = value
            End Set
        End Property

        Public Property CardHolder As String
            Get
                Return _CardHolder
            End Get
            Set(value As String)
                _CardHolder = value
            End Set
        End Property

        Public Property CardIssuer As String
            Get
                Return _CardIssuer
            End Get
            Set(value As String)
                _CardIssuer = value
            End Set
        End Property

        Public Property CardNumber As String
            Get
                Return _CardNumber
            End Get
            Set(value As String)
                _CardNumber = value
            End Set
        End Property

        ''' <summary>
        ''' CardTechnology is a Long code and CardType a string; the two are stored independently
        ''' and never compared.
        ''' </summary>
        Public Property CardTechnology As Long
            Get
                Return _CardTechnology
            End Get
            Set(value As Long)
                _CardTechnology = value
            End Set
        End Property

        Public Property CardType As String
            Get
                Return _CardType
            End Get
            Set(value As String)
                _CardType = value
            End Set
        End Property

        Public Property Currency As String
            Get
                Return _Currency
            End Get
            Set(value As String)
                _Currency = value
            End Set
        End Property

        ''' <summary>
        ''' Brackets let the property use Date, a Visual Basic keyword, while the JSON key it maps
        ''' to is still Date.
        ''' </summary>
        Public Property [Date] As Long
            Get
                Return _Date
            End Get
            Set(value As Long)
                _Date = value
            End Set
        End Property

        Public Property Id As Long
            Get
                Return _Id
            End Get
            Set(value As Long)
                _Id = value
            End Set
        End Property

        Public Property Language As String
            Get
                Return _Language
            End Get
            Set(value As String)
                _Language = value
            End Set
        End Property

        Public Property Location As String
            Get
                Return _Location
            End Get
            Set(value As String)
                _Location = value
            End Set
        End Property

        ''' <summary>
        ''' A JSON null for a Long property such as this makes Newtonsoft.Json throw, since a Long
        ''' cannot hold Nothing.
        ''' </summary>
        Public Property MerchantId As Long
            Get
                Return _MerchantId
            End Get
            Set(value As Long)
                _MerchantId = value
            End Set
        End Property

        Public Property MerchantName As String
            Get
                Return _MerchantName
            End Get
            Set(value As String)
                _MerchantName = value
            End Set
        End Property

        ''' <summary>
        ''' Hands out the stored list itself, so changes made through the returned list show up in
        ''' this ticket.
        ''' </summary>
        Public Property Modifiers As List(Of Object)
            Get
                Return _Modifiers
            End Get
            Set(value As List(Of Object))
                _Modifiers = value
            End Set
        End Property

        Public Property OriginalTransactionDate As String
            Get
                Return _OriginalTransactionDate
            End Get
            Set(value As String)
                _OriginalTransactionDate = value
            End Set
        End Property

        Public Property OriginalTransactionId As String
            Get
                Return _OriginalTransactionId
            End Get
            Set(value As String)
                _OriginalTransactionId = value
            End Set
        End Property

        Public Property PinIndicator As Long
            Get
                Return _PinIndicator
            End Get
            Set(value As Long)
                _PinIndicator = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the string exactly as the answer gave it; no decoding happens in this class.
        ''' </summary>
        Public Property SignatureImage As String
            Get
                Return _SignatureImage
            End Get
            Set(value As String)
                _SignatureImage = value
            End Set
        End Property

        Public Property SignatureIndicator As Long
            Get
                Return _SignatureIndicator
            End Get
            Set(value As Long)
                _SignatureIndicator = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Long status from the answer; TransactionResult.ResultCode is a separate value, and
        ''' neither is derived from the other.
        ''' </summary>
        Public Property Status As Long
            Get
                Return _Status
            End Get
            Set(value As Long)
                _Status = value
            End Set
        End Property

        ''' <summary>
        ''' Same as Modifiers: items are untyped JSON objects, and the list may be Nothing.
        ''' </summary>
        Public Property Templates As List(Of Object)
            Get
                Return _Templates
            End Get
            Set(value As List(Of Object))
                _Templates = value
            End Set
        End Property

        Public Property TerminalId As String
            Get
                Return _TerminalId
            End Get
            Set(value As String)
                _TerminalId = value
            End Set
        End Property

        Public Property Time As Long
            Get
                Return _Time
            End Get
            Set(value As Long)
                _Time = value
            End Set
        End Property

        ''' <summary>
        ''' Free text as sent by the app, not checked against any list of kinds.
        ''' </summary>
        Public Property Type As String
            Get
                Return _Type
            End Get
            Set(value As String)
                _Type = value
            End Set
        End Property

        ''' <summary>
        ''' Plain Boolean, so it stays False unless the answer sets it to true.
        ''' </summary>
        Public Property isContactless As Boolean
            Get
                Return _isContactless
            End Get
            Set(value As Boolean)
                _isContactless = value
            End Set
        End Property

    End Class


End Namespace
