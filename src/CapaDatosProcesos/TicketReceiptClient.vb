' Holds one shared client object for a ticket-receipt web service, together with the nested
' classes that shape its JSON traffic. The message types are a sign-in request and response with
' user and tax records, an outgoing receipt carrying ticket lines, totals and extra text, a
' receipt answer with a QR code and client tax data, and an error envelope. Callers reach the
' client through Instancia, read Host, Realm and Region from private fields, and call Enviar with
' a sale document. Enviar clears its two output strings and reports False. The token,
' authentication flag, device id and dictionary of ticket entries are instance state on the shared
' client, so every caller going through Instancia sees the same values.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text.Json
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports AbcnetDualLib
Imports CapaUtil.AbcnetAPI
Imports CapaDatos
Imports Newtonsoft.Json
Imports System.Runtime.Serialization
Imports System.Management
Imports Microsoft.IdentityModel.Tokens
Imports System.IdentityModel.Tokens.Jwt

Public Class TicketReceiptClient

#Region "Singleton"

    ''' <summary>
    ''' Backing field for Instancia; it stays Nothing until the first read of that property, then
    ''' holds the one object handed to every later caller.
    ''' </summary>
    Private Shared _instance As TicketReceiptClient

    ''' <summary>
    ''' Creates the client on first access and returns that same object afterwards, so the Members
    ''' state is shared by all code using Instancia. The class declares no constructor, so its
    ''' implicit public one still lets code write New TicketReceiptClient() and get a separate
    ''' object that shares none of this state.
    ''' </summary>
    Public Shared ReadOnly Property Instancia As TicketReceiptClient
        Get
            If _instance Is Nothing Then _instance = New TicketReceiptClient()
            Return _instance
        End Get
    End Property

#Region "public properties"

    ''' <summary>
    ''' Host, Realm and Region are getter-only views of _host, _realm and _region; with no setters,
    ''' their values can change only through code inside this class writing those fields.
    ''' </summary>
    Public ReadOnly Property Host As String
        Get
            Return _host
        End Get
    End Property

    Public ReadOnly Property Realm As String
        Get
            Return _realm
        End Get
    End Property

    Public ReadOnly Property Region As String
        Get
            Return _region
        End Get
    End Property

#End Region

#Region "internal datacontract"

    ''' <summary>
    ''' Sign-in request body of three strings. Both JSON libraries use the property names as written
    ''' (email, password, license) as keys unless a naming policy is configured.
    ''' </summary>
    <Serializable>
    Public Class AuthenticationDataContract

        Public Property email As String

        Public Property password As String

        Public Property license As String

    End Class

    ''' <summary>
    ''' Sign-in response holding the nested user record and a token. Dim fields inside a class are
    ''' Private, so these expanded properties behave like auto-properties, and serializers see only
    ''' the public property names.
    ''' </summary>
    <Serializable>
    Public Class AuthenticationResponseDataContract

        Dim _currentUser As CurrentUserDataContract

        Public Property currentUser As CurrentUserDataContract
            Get
                Return _currentUser
            End Get
            Set(value As CurrentUserDataContract)
                _currentUser = value
            End Set
        End Property

        Dim _token As String

        Public Property token As String
            Get
                Return _token
            End Get
            Set(value As String)
                _token = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' User record in which every date (createdDate, birthDate, disenrollDate and the rest) is
    ''' typed String, so no date parsing happens on read and whatever format the JSON carries is
    ''' kept as text. Only deleted and active are Boolean, and they stay False when their keys are
    ''' absent.
    ''' </summary>
    <Serializable>
    Public Class CurrentUserDataContract

        Dim _id As String

        Public Property id As String
            Get
                Return _id
            End Get
            Set(value As String)
                _id = value
            End Set
        End Property

        Dim _createBy As String

        Public Property createBy As String
            Get
                Return _createBy
            End Get
            Set(value As String)
                _createBy = value
            End Set
        End Property

        Dim _createdDate As String

        Public Property createdDate As String
            Get
                Return _createdDate
            End Get
            Set(value As String)
                _createdDate = value
            End Set
        End Property

        Dim _lastModifiedBy As String

        Public Property lastModifiedBy As String
            Get
                Return _lastModifiedBy
            End Get
            Set(value As String)
                _lastModifiedBy = value
            End Set
        End Property

        Dim _lastModifiedDate As String

        Public Property lastModifiedDate As String
            Get
                Return _lastModifiedDate
            End Get
            Set(value As String)
                _lastModifiedDate = value
            End Set
        End Property

        Dim _deleted As Boolean

        Public Property deleted As Boolean
            Get
                Return _deleted
            End Get
            Set(value As Boolean)
                _deleted = value
            End Set
        End Property

        Dim _role As String

        Public Property role As String
            Get
                Return _role
            End Get
            Set(value As String)
                _role = value
            End Set
        End Property

        Dim _firstSurname As String

        Public Property firstSurname As String
            Get
                Return _firstSurname
            End Get
            Set(value As String)
                _firstSurname = value
            End Set
        End Property

        Dim _secondSurname As String

        Public Property secondSurname As String
            Get
                Return _secondSurname
            End Get
            Set(value As String)
                _secondSurname = value
            End Set
        End Property

        Dim _postalCode As String

        Public Property postalCode As String
            Get
                Return _postalCode
            End Get
            Set(value As String)
                _postalCode = value
            End Set
        End Property

        Dim _deviceId As String

        Public Property deviceId As String
            Get
                Return _deviceId
            End Get
            Set(value As String)
                _deviceId = value
            End Set
        End Property

        Dim _email As String

        Public Property email As String
            Get
                Return _email
            End Get
            Set(value As String)
                _email = value
            End Set
        End Property

        Dim _birthDate As String

        Public Property birthDate As String
            Get
                Return _birthDate
            End Get
            Set(value As String)
                _birthDate = value
            End Set
        End Property

        Dim _disenrollDate As String

        Public Property disenrollDate As String
            Get
                Return _disenrollDate
            End Get
            Set(value As String)
                _disenrollDate = value
            End Set
        End Property

        Dim _profileImage As String

        Public Property profileImage As String
            Get
                Return _profileImage
            End Get
            Set(value As String)
                _profileImage = value
            End Set
        End Property

        Dim _mobilePhone As String

        Public Property mobilePhone As String
            Get
                Return _mobilePhone
            End Get
            Set(value As String)
                _mobilePhone = value
            End Set
        End Property

        Dim _name As String

        Public Property name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
            End Set
        End Property

        Dim _password As String

        Public Property password As String
            Get
                Return _password
            End Get
            Set(value As String)
                _password = value
            End Set
        End Property

        Dim _sex As String

        Public Property sex As String
            Get
                Return _sex
            End Get
            Set(value As String)
                _sex = value
            End Set
        End Property

        Dim _taxDataId As String

        Public Property taxDataId As String
            Get
                Return _taxDataId
            End Get
            Set(value As String)
                _taxDataId = value
            End Set
        End Property

        Dim _townID As String

        Public Property townID As String
            Get
                Return _townID
            End Get
            Set(value As String)
                _townID = value
            End Set
        End Property

        Dim _qrId As String

        Public Property qrId As String
            Get
                Return _qrId
            End Get
            Set(value As String)
                _qrId = value
            End Set
        End Property

        Dim _active As Boolean

        Public Property active As Boolean
            Get
                Return _active
            End Get
            Set(value As Boolean)
                _active = value
            End Set
        End Property

        Dim _facebook As String

        Public Property facebook As String
            Get
                Return _facebook
            End Get
            Set(value As String)
                _facebook = value
            End Set
        End Property

        ''' <summary>
        ''' Nested tax record; it stays Nothing when the JSON has no taxData object, so readers must
        ''' check it before touching its fields.
        ''' </summary>
        Dim _taxData As TaxDataDataContract

        Public Property taxData As TaxDataDataContract
            Get
                Return _taxData
            End Get
            Set(value As TaxDataDataContract)
                _taxData = value
            End Set
        End Property

        ''' <summary>
        ''' Town appears twice, as townID and as this town text; they are independent strings and
        ''' nothing here keeps them in step.
        ''' </summary>
        Dim _town As String

        Public Property town As String
            Get
                Return _town
            End Get
            Set(value As String)
                _town = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Repeats the same audit fields as CurrentUserDataContract (id, createBy, createdDate,
    ''' lastModifiedBy, lastModifiedDate, deleted) but declares them separately, so a change to one
    ''' class does not reach the other.
    ''' </summary>
    <Serializable>
    Public Class TaxDataDataContract

        Dim _id As String

        Public Property id As String
            Get
                Return _id
            End Get
            Set(value As String)
                _id = value
            End Set
        End Property

        Dim _createBy As String

        Public Property createBy As String
            Get
                Return _createBy
            End Get
            Set(value As String)
                _createBy = value
            End Set
        End Property

        Dim _createdDate As String

        Public Property createdDate As String
            Get
                Return _createdDate
            End Get
            Set(value As String)
                _createdDate = value
            End Set
        End Property

        Dim _lastModifiedBy As String

        Public Property lastModifiedBy As String
            Get
                Return _lastModifiedBy
            End Get
            Set(value As String)
                _lastModifiedBy = value
            End Set
        End Property

        Dim _lastModifiedDate As String

        Public Property lastModifiedDate As String
            Get
                Return _lastModifiedDate
            End Get
            Set(value As String)
                _lastModifiedDate = value
            End Set
        End Property

        Dim _deleted As Boolean

        Public Property deleted As Boolean
            Get
                Return _deleted
            End Get
            Set(value As Boolean)
                _deleted = value
            End Set
        End Property

        Dim _residence As String

        Public Property residence As String
            Get
                Return _residence
            End Get
            Set(value As String)
                _residence = value
            End Set
        End Property

        Dim _nif As String

        Public Property nif As String
            Get
                Return _nif
            End Get
            Set(value As String)
                _nif = value
            End Set
        End Property

        Dim _locality As String

        Public Property locality As String
            Get
                Return _locality
            End Get
            Set(value As String)
                _locality = value
            End Set
        End Property

        Dim _companyName As String

        Public Property companyName As String
            Get
                Return _companyName
            End Get
            Set(value As String)
                _companyName = value
            End Set
        End Property

        Dim _postalCode As String

        Public Property postalCode As String
            Get
                Return _postalCode
            End Get
            Set(value As String)
                _postalCode = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Outgoing receipt in which every scalar, including purchaseDate and price, is a string, plus
    ''' the structured ticket. Price goes out as whatever text was stored, e.g. "12.50" or "12,50";
    ''' no numeric formatting is applied here.
    ''' </summary>
    <Serializable>
    Public Class ReceversDataContract

        Dim _purchaseDate As String

        Public Property purchaseDate As String
            Get
                Return _purchaseDate
            End Get
            Set(value As String)
                _purchaseDate = value
            End Set
        End Property


        Dim _name As String

        Public Property name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
            End Set
        End Property

        Dim _ticketType As String

        Public Property ticketType As String
            Get
                Return _ticketType
            End Get
            Set(value As String)
                _ticketType = value
            End Set
        End Property

        Dim _ticket As ReceverJsonTicketDataContract

        Public Property ticket As ReceverJsonTicketDataContract
            Get
                Return _ticket
            End Get
            Set(value As ReceverJsonTicketDataContract)
                _ticket = value
            End Set
        End Property

        Dim _qrCode As String

        Public Property qrCode As String
            Get
                Return _qrCode
            End Get
            Set(value As String)
                _qrCode = value
            End Set
        End Property

        Dim _license As String

        Public Property license As String
            Get
                Return _license
            End Get
            Set(value As String)
                _license = value
            End Set
        End Property

        Dim _price As String

        Public Property price As String
            Get
                Return _price
            End Get
            Set(value As String)
                _price = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' The field is written [error] because Error is a VB keyword; the brackets only escape the
    ''' name, so the serialized key is still error. These are public fields, not properties:
    ''' Newtonsoft.Json reads and writes them by default, while System.Text.Json skips fields unless
    ''' IncludeFields is enabled.
    ''' </summary>
    <Serializable>
    Public Class ErrorResponseDataContract
        Public [error] As ErrorResponseErrorDataContract
    End Class

    <Serializable>
    Public Class ErrorResponseErrorDataContract
        ''' <summary>
        ''' Integer, so a JSON statusCode such as 401 binds directly; a missing key leaves 0.
        ''' </summary>
        Public statusCode As Integer
        Public name As String
        Public message As String
    End Class

#End Region

    ''' <summary>
    ''' Structured ticket used by ReceversDataContract.ticket. Although it sits after that region's
    ''' end, it is still nested in TicketReceiptClient, because regions have no effect on scope.
    ''' </summary>
    <Serializable>
    Public Class ReceverJsonTicketDataContract

        ''' <summary>
        ''' Left Nothing unless assigned, and then serialized as null rather than as an empty array.
        ''' </summary>
        Public items As List(Of ReceverTicketItemDataContract)
        Public total As ReceverTicketTotalDataContract

        Public extra As receverTicketExtraDataContract
    End Class

    <Serializable>
    Public Class ReceverTicketItemDataContract

        ''' <summary>
        ''' Line values stay text. A line of 2 at 3.50 is carried as cantidad "2", precio "3.50" and
        ''' total "7.00", and no code here checks that total equals cantidad times precio.
        ''' </summary>
        Public cantidad As String
        Public descripcion As String
        Public precio As String
        Public total As String

    End Class

    <Serializable>
    Public Class ReceverTicketTotalDataContract

        ''' <summary>
        ''' All four totals are strings, so their format is whatever the caller stores, and they are
        ''' not cross-checked against the item totals.
        ''' </summary>
        Public subTotal As String
        Public total As String
        Public recibido As String

        Public cambio As String

    End Class


    ''' <summary>
    ''' Client part of the receipt answer: an id string and a nested tax block that is Nothing when
    ''' the JSON omits it.
    ''' </summary>
    <Serializable>
    Public Class ReceversResponseClientDataContract
        Public id As String
        Public taxdata As ReceversResponseClientTaxDataContract
    End Class

    <Serializable>
    Public Class ReceversResponseClientTaxDataContract
        ''' <summary>
        ''' Address is capitalised unlike its siblings. Newtonsoft.Json matches names
        ''' case-insensitively when reading, so a lowercase address key still binds;
        ''' System.Text.Json is case-sensitive by default.
        ''' </summary>
        Public Address As String
        Public nif As String
        Public town As String
        Public enterpriseName As String
        Public postalCode As String
        Public state As String
    End Class

    ''' <summary>
    ''' Receipt answer; qr and client are each Nothing when the JSON lacks that object, so check
    ''' both before reading qr.qrCode or client.taxdata.
    ''' </summary>
    <Serializable>
    Public Class ReceversResponseDataContract
        Public qr As ReceversResponseQrDataContract

        Public client As ReceversResponseClientDataContract
    End Class

    <Serializable>
    Public Class ReceversResponseQrDataContract
        Public qrCode As String
    End Class


#End Region

#Region "Members"

    Private _token As String = ""

    Private _isAuthenticated As Boolean = False

    Private _deviceId As String

    Private _host As String

    Private _realm As String

    Private _region As String

#Region "api rcvr to storage deviceId"

    ''' <summary>
    ''' A bare file name with no directory part, so any file API given it alone resolves it against
    ''' the process's current working directory, not the executable's folder.
    ''' </summary>
    Private Const TokenFileName As String = "rcvr.tkn"

#End Region


#End Region


#Region "Dominio "

    ''' <summary>
    ''' Value-type record of four strings. Reading an entry from _ticketEntries yields a copy, so
    ''' changing a field on it leaves the stored entry untouched; assign the modified copy back
    ''' through the indexer.
    ''' </summary>
    Private Structure TicketEntry

        Friend Code As String

        Friend Amount As String
        Friend Label As String

        Friend Detail As String

    End Structure

#End Region


#Region "coleccciones de control del TicketReceiptClient"

    ''' <summary>
    ''' Has no initializer, so it is Nothing until code assigns a new dictionary. Decimal keys
    ''' compare by numeric value, so 1.0D and 1.00D hit the same entry, and an Add with the second
    ''' throws ArgumentException for a duplicate key.
    ''' </summary>
    Private _ticketEntries As Dictionary(Of Decimal, TicketEntry)

#End Region

    ''' <summary>
    ''' Sends a saved document's ticket to the customer's receipt account (Codigo). The receipt
    ''' service's address, sign-in and endpoints are in no file (Host, Realm and Region are never
    ''' set), so this is a plain stand-in: nothing is sent and the answer is False.
    ''' </summary>
    Public Function Enviar(ByVal Documento As DocumentoVenta, ByVal Codigo As String, ByVal Exportado As Boolean, ByRef Respuesta As String, ByRef ErrorEnvio As String) As Boolean
        ' Both ByRef outputs are reset before returning, so a caller reusing variables from an
        ' earlier call never sees leftover text alongside the False result.
        Respuesta = ""
        ErrorEnvio = ""
        Return False
    End Function

    ''' <summary>
    ''' Extra block of the ticket, referenced with its lowercase name by
    ''' ReceverJsonTicketDataContract.extra. datos_fiscales_establecimiento serializes as a JSON
    ''' array in insertion order, or as null when left Nothing.
    ''' </summary>
    <Serializable>
    Public Class receverTicketExtraDataContract

        Public numero_documento As String

        Public datos_fiscales_establecimiento As List(Of String)
        Public mensaje_final As String

        Public TicketBai As String

        ' Enviamos el qros por que en el extra tenemos sobre 250 caracteres.
        ' Si los enviamos en el qr context, se envia en el nombre restaurante (Elemento de validacion)
        ' y estos datos del qr no los devuelve cuando la validacion es positiva.
        Public QrTicketBai As String
    End Class

End Class
