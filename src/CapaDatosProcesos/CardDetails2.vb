' Card details exchanged as JSON. Each public property wraps a private field and is bound to a
' fixed camelCase key. DisplayLabel builds a short brand-plus-last-digits text from two of those
' properties and is never serialized.
Imports Newtonsoft.Json

Public Class CardDetails2
    Private _transactionId As String
    Private _amount As Decimal
    Private _entryMode As String
    Private _last4 As String
    Private _cardBrand As String
    Private _cardCategory As String
    Private _cardCountryCode As String
    Private _cardType As String

    ''' <summary>
    ''' The key names come from JsonProperty, so renaming a property leaves the JSON unchanged.
    ''' </summary>
    <JsonProperty("entryMode")>
    Public Property EntryMode As String
        Get
            Return _entryMode
        End Get
        Set(value As String)
            _entryMode = value
        End Set
    End Property

    <JsonProperty("last4")>
    Public Property Last4 As String
        Get
            Return _last4
        End Get
        Set(value As String)
            _last4 = value
        End Set
    End Property

    <JsonProperty("cardBrand")>
    Public Property CardBrand As String
        Get
            Return _cardBrand
        End Get
        Set(value As String)
            _cardBrand = value
        End Set
    End Property

    <JsonProperty("cardCategory")>
    Public Property CardCategory As String
        Get
            Return _cardCategory
        End Get
        Set(value As String)
            _cardCategory = value
        End Set
    End Property

    <JsonProperty("cardCountryCode")>
    Public Property CardCountryCode As String
        Get
            Return _cardCountryCode
        End Get
        Set(value As String)
            _cardCountryCode = value
        End Set
    End Property

    <JsonProperty("cardType")>
    Public Property CardType As String
        Get
            Return _cardType
        End Get
        Set(value As String)
            _cardType = value
        End Set
    End Property

    ''' <summary>
    ''' Rebuilt on every read and skipped by Json.NET in both directions. String.Format turns a null
    ''' part into empty text: brand "X" with Last4 "1234" gives "X ****1234", and a null Last4 gives
    ''' "X ****".
    ''' </summary>
    <JsonIgnore>
    Public ReadOnly Property DisplayLabel As String
        Get
            Return String.Format("{0} ****{1}", CardBrand, Last4)
        End Get
    End Property
End Class
