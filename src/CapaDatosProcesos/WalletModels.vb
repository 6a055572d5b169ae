''' <summary>
''' Holds the data shapes exchanged with the wallet API as classes nested in one container: a client
''' configuration, request bodies, success and error answers, and a generic holder for the result of
''' a call. Nearly every class has only public auto-properties and the Serializable attribute, so
''' its instances are plain data with no behaviour of their own. A caller fills a request such as
''' SendInvoiceRequest or UpdateWalletRequest, and the answer lands in a PairHolder whose two type
''' parameters name the success and error shapes. Many dates and some amounts are kept as strings,
''' so anything that computes with them must parse them first.
''' </summary>
Public Class WalletModels

    ''' <summary>
    ''' How the wallet API client connects: the API's base address, the time a request may take and
    ''' the log its calls are traced to.
    ''' </summary>
    Public Class ApiClientConfig
        ''' <summary>
        ''' Has no default, so it stays Nothing until the caller sets it.
        ''' </summary>
        Public Property BaseUrl As String
        ''' <summary>
        ''' Every new instance starts at 30 seconds; assigning another TimeSpan replaces the default
        ''' for that instance only.
        ''' </summary>
        Public Property TimeoutRequest As TimeSpan = TimeSpan.FromSeconds(30)
        ''' <summary>
        ''' No logger is created here, so the property is Nothing unless one is assigned.
        ''' </summary>
        Public Property Log As CapaUtil.ILog
    End Class

#Region "Generics"
    ''' <summary>
    ''' T is unconstrained, so Data may hold a value type or a reference type; until it is set it
    ''' reads as Nothing or as the type's zero value.
    ''' </summary>
    Public Class ValueWrapper(Of T)
        Inherits RecordBase

        Public Property Data As T

    End Class

    ''' <summary>
    ''' The property name is bracketed because Error is a Visual Basic keyword; this class is also
    ''' the base of PutDiscountFirstUseErrorResponse, so code typed to ErrorResponse accepts that
    ''' subclass too.
    ''' </summary>
    <Serializable()>
    Public Class ErrorResponse

        Public Property [error] As String
        Public Property message As String

    End Class


    ''' <summary>
    ''' Check test response from api.
    ''' </summary>
    <Serializable()>
    Public Class CheckTest
        Public Property success As Boolean
        Public Property message As String
        Public Property user_id As Integer
        ''' <summary>
        ''' The database time stays text and is not parsed into a Date.
        ''' </summary>
        Public Property db_time As String

    End Class

#End Region

#Region "Wallets"

    ''' <summary>
    ''' Wallet Details Returned object.
    ''' </summary>
    <Serializable()>
    Public Class WalletDetails

        ''' <summary>
        ''' The Nullable(Of Integer) properties keep a missing value apart from zero: for example,
        ''' points_to_euro is Nothing when unset but 0 when explicitly zero.
        ''' </summary>
        Public Property wallet_id As Integer
        Public Property wallet_name As String
        Public Property type As String
        Public Property maxpoints As Nullable(Of Integer)
        Public Property maxtamps As Nullable(Of Integer)
        Public Property wallet_status As Integer
        Public Property wallet_status_text As String
        Public Property expiration_date As String
        Public Property points_to_euro As Nullable(Of Integer)
        Public Property euro_to_points As Nullable(Of Integer)
        Public Property points_to_euro_silver As Nullable(Of Integer)
        Public Property euro_to_points_silver As Nullable(Of Integer)
        Public Property points_to_euro_gold As Nullable(Of Integer)
        Public Property euro_to_points_gold As Nullable(Of Integer)
        ''' <summary>
        ''' initial_balance, total_rewards and total_points are strings, unlike the integer counts
        ''' beside them, so summing them needs a parse step first.
        ''' </summary>
        Public Property initial_balance As String
        Public Property initial_points As Integer
        Public Property qrapi As Integer
        Public Property qr_provider As Integer
        Public Property qrtext As String
        Public Property user_count As Integer
        Public Property total_rewards As String
        Public Property total_points As String
        ''' <summary>
        ''' tier_enabled is an Integer rather than a Boolean, and both tier thresholds are nullable,
        ''' so a threshold may be absent even when tiers are on.
        ''' </summary>
        Public Property tier_enabled As Integer
        Public Property tier_silver_threshold As Nullable(Of Integer)
        Public Property tier_gold_threshold As Nullable(Of Integer)

    End Class

#End Region

#Region "WalletsClients"

    <Serializable()>
    Public Class WalletClientInfo

        Public Property wallet_client_id As Integer
        Public Property id_wallet As Integer
        Public Property serialnumber As String
        Public Property card_points As Integer
        Public Property card_stamps As Integer
        Public Property card_vipstamps As Integer
        ''' <summary>
        ''' balance is a Decimal here, while WalletDetails keeps its money-like totals as strings.
        ''' </summary>
        Public Property balance As Decimal
        Public Property redeemed_prizes As Integer
        Public Property gift_card_is_used As Integer
        Public Property last_reward_time As String
        Public Property last_stamp_time As String
        Public Property last_point_time As String
        Public Property name As String
        Public Property email As String
        Public Property phone_prefix As String
        Public Property phone As String
        Public Property gender As String
        Public Property birthdate As String
        Public Property personal_id As String
        Public Property place As String
        Public Property lopd As Integer
        Public Property comship As Integer
        Public Property id_user As Integer
        Public Property ios_auth_token As String
        Public Property ios_active As String
        Public Property ios_pushtoken As String
        ''' <summary>
        ''' Typed Object, so it can hold whatever shape it is given; readers must check the runtime
        ''' type before casting.
        ''' </summary>
        Public Property ios_deviceserial As Object
        Public Property ios_path_card As String
        Public Property ios_devicelibraryidentifier As String
        Public Property qr_apiprovider As String
        Public Property google_wallet_link As String
        Public Property status As Integer
        Public Property intransferible As Integer
        Public Property active_link As Integer
        Public Property download_date As String
        Public Property download_attempts As Integer
        Public Property created_at As String
        Public Property updated_at As String
        Public Property google_short_url As String
        Public Property apple_short_url As String
        Public Property tier As String
    End Class

    <Serializable()>
    Public Class DiscountFirstUse
        Public Property walletClientId As Integer
        Public Property can_apply_first_use As Boolean
        Public Property first_use_discount_enabled As Boolean
        ''' <summary>
        ''' Nullable, so an absent discount reads as Nothing rather than 0, independently of
        ''' first_use_discount_enabled.
        ''' </summary>
        Public Property first_use_discount As Nullable(Of Integer)
        Public Property first_use_discount_text As String
        Public Property first_use_discount_button_name As String
        Public Property ixverentions_first_use_discount_used_at As String

    End Class

    <Serializable()>
    Public Class PutDiscountFirstUseOkResponse

        Public Property success As Boolean
        Public Property walletClientId As Integer
        Public Property ixverentions_first_use_discount_used_at As String

    End Class
    ''' <summary>
    ''' Keeps the inherited error and message and adds the use timestamp, so an error answer can
    ''' still report when the discount was applied.
    ''' </summary>
    <Serializable()>
    Public Class PutDiscountFirstUseErrorResponse
        Inherits ErrorResponse
        Public Property ixverentions_first_use_discount_used_at As String
    End Class

    <Serializable()>
    Public Class UpdateWalletRequest
        ''' <summary>
        ''' The whole update body is this one integer.
        ''' </summary>
        Public Property pointstamp As Integer

    End Class

    <Serializable()>
    Public Class UpdateWalletOkResponse
        ''' <summary>
        ''' The result code is text, not a number, so compare it as a string.
        ''' </summary>
        Public Property result_code As String
        Public Property result_message As String

    End Class
#End Region

#Region "reviews"
    <Serializable()>
    Public Class GetStaffOkResponse
        ''' <summary>
        ''' Both platforms share the ReviewPlatform type, so their places arrive as GPlace lists.
        ''' </summary>
        Public Property google As ReviewPlatform
        Public Property tripadvisor As ReviewPlatform
    End Class

    <Serializable()>
    Public Class ReviewPlatform
        Public Property enabled As Boolean
        Public Property places As List(Of GPlace)
        ''' <summary>
        ''' Holds staff at platform level, separate from the staff lists nested inside each place.
        ''' </summary>
        Public Property unassigned_staff As List(Of GStaff)
    End Class

    <Serializable()>
    Public Class GPlace
        Public Property id As Integer
        Public Property name As String
        Public Property review_url As String
        Public Property business_id As String
        Public Property rating As String
        Public Property reviews As Integer
        Public Property updated_at As String

        Public Property staff As List(Of GStaff)
    End Class

    <Serializable()>
    Public Class GStaff
        Public Property id As Integer
        Public Property name As String

        Public Property unclaimed_staff As Integer
        Public Property id_greview As Integer
        Public Property reviews As Integer
        Public Property rating As String
        ''' <summary>
        ''' Keeps one integer property per star value rather than a list, so code that totals them
        ''' must read all five.
        ''' </summary>
        Public Property stars_1 As Integer
        Public Property stars_2 As Integer
        Public Property stars_3 As Integer
        Public Property stars_4 As Integer
        Public Property stars_5 As Integer
        Public Property updated_at As String
    End Class

    <Serializable()>
    Public Class TPlace
        ''' <summary>
        ''' tripadvisor_location_id and parent_place_id are plain Integers, so an unset value reads
        ''' as 0 rather than Nothing.
        ''' </summary>
        Public Property id As Integer
        Public Property name As String
        Public Property tripadvisor_location_id As Integer
        Public Property write_review_url As String
        Public Property rating As String
        Public Property reviews_count As Integer
        Public Property competitor As Integer
        Public Property parent_place_id As Integer
        Public Property updated_at As String

        Public Property staff As List(Of TStaff)
    End Class

    <Serializable()>
    Public Class TStaff
        Public Property id As Integer
        Public Property name As String

        Public Property unclaimed_staff As Integer
        Public Property id_treview As Integer
        Public Property reviews As Integer
        Public Property rating As String
        ''' <summary>
        ''' Mirrors GStaff, with bubbles in place of stars and id_treview in place of id_greview.
        ''' </summary>
        Public Property bubbles_1 As Integer
        Public Property bubbles_2 As Integer
        Public Property bubbles_3 As Integer
        Public Property bubbles_4 As Integer
        Public Property bubbles_5 As Integer
        Public Property updated_at As String
    End Class
#End Region

#Region "Invoices"
    <Serializable()>
    Public Class SendInvoiceRequest
        ''' <summary>
        ''' Nullable, so an invoice can be built with no wallet client; the four lists start as
        ''' Nothing until assigned.
        ''' </summary>
        Public Property walletclient_id As Nullable(Of Integer)
        Public Property invoice As InvoiceHeader
        Public Property items As List(Of InvoiceItem)
        Public Property taxes As List(Of InvoiceTax)
        Public Property payments As List(Of InvoicePayment)
    End Class

    <Serializable()>
    Public Class InvoiceHeader
        Public Property invoice_id As String
        Public Property serie As String
        ''' <summary>
        ''' number is an Integer while invoice_id and serie are strings, so the series and number
        ''' are kept as separate fields.
        ''' </summary>
        Public Property number As Integer
        Public Property business_day As String
        ''' <summary>
        ''' Bracketed because Date is a Visual Basic keyword.
        ''' </summary>
        Public Property [date] As String
        Public Property pos_id As String
        Public Property pos_name As String
        Public Property workplace_id As String
        Public Property workplace_name As String
        Public Property user_id As String
        Public Property user_name As String
        Public Property gross_amount As Decimal
        Public Property net_amount As Decimal
        Public Property vat_amount As Decimal
        Public Property surcharge_amount As Decimal
        Public Property payment_method_id As String
        Public Property payment_method_name As String
        Public Property payment_amount As Decimal
        Public Property change_amount As Decimal
        ''' <summary>
        ''' These two are Single while the other amounts are Decimal; combining them with Decimal
        ''' values needs an explicit conversion under Option Strict.
        ''' </summary>
        Public Property discount_rate As Single
        Public Property discount_amount As Single

    End Class

    <Serializable()>
    Public Class InvoiceItem
        Public Property product_id As String
        Public Property product_name As String
        Public Property barcode As String

        Public Property family_id As String
        Public Property family_name As String

        Public Property sale_center_id As String
        Public Property sale_center_name As String
        Public Property sale_center_type As String

        Public Property sale_format_id As String
        Public Property sale_format_name As String
        Public Property sale_format_ratio As Decimal

        Public Property vat_id As String
        Public Property vat_rate As Decimal
        Public Property surcharge_rate As Decimal

        Public Property unit_price As Decimal
        Public Property quantity As Decimal
        Public Property discount_rate As Decimal
        Public Property total_amount As Decimal

    End Class

    <Serializable()>
    Public Class InvoiceTax
        ''' <summary>
        ''' Each tax row carries its rates together with the same four amount fields as the header,
        ''' gross, net, VAT and surcharge.
        ''' </summary>
        Public Property vat_rate As Decimal
        Public Property surcharge_rate As Decimal

        Public Property gross_amount As Decimal
        Public Property net_amount As Decimal
        Public Property vat_amount As Decimal
        Public Property surcharge_amount As Decimal

    End Class

    <Serializable()>
    Public Class InvoicePayment
        ''' <summary>
        ''' These are the same payment fields as the header, but SendInvoiceRequest carries them as
        ''' a list, so one invoice can record several payments.
        ''' </summary>
        Public Property payment_method_id As String
        Public Property payment_method_name As String
        Public Property payment_amount As Decimal
        Public Property change_amount As Decimal

    End Class

    <Serializable()>
    Public Class SendInvoiceOkResponse
        ''' <summary>
        ''' Returns both an integer key and the string invoice_id.
        ''' </summary>
        Public Property invoice_pk As Integer
        Public Property invoice_id As String

    End Class

#End Region

#Region "Helpers"
    Public Class RecordBase
        Private _success As Boolean
        Private _message As String
    End Class

    ''' <summary>
    ''' The outcome of one API call: the expected data or the error answer, with its HTTP code.
    ''' </summary>
    Public Class PairHolder(Of TFirst, TSecond)
        ''' <summary>
        ''' Each backing field starts at its language default: a new PairHolder(Of WalletDetails,
        ''' ErrorResponse) reads Correcto False, Codigo 0, and Datos, DatosError and Traza Nothing
        ''' until the caller sets them.
        ''' </summary>
        Private _success As Boolean
        Private _code As Integer
        Private _first As TFirst
        Private _second As TSecond
        Private _message As String

        ''' <summary>
        ''' True when the call answered with the data expected (Datos); False with DatosError or
        ''' Traza.
        ''' </summary>
        Public Property Correcto As Boolean
            Get
                Return _success
            End Get
            Set(value As Boolean)
                _success = value
            End Set
        End Property

        ''' <summary>
        ''' The HTTP status code of the answer.
        ''' </summary>
        Public Property Codigo As Integer
            Get
                Return _code
            End Get
            Set(value As Integer)
                _code = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the success body. When TFirst is a value type, an unset Datos reads as that type's
        ''' default rather than Nothing.
        ''' </summary>
        Public Property Datos As TFirst
            Get
                Return _first
            End Get
            Set(value As TFirst)
                _first = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the error body, typed by TSecond. Setting it does not change Correcto, so callers
        ''' should check that flag rather than test DatosError for Nothing.
        ''' </summary>
        Public Property DatosError As TSecond
            Get
                Return _second
            End Get
            Set(value As TSecond)
                _second = value
            End Set
        End Property

        ''' <summary>
        ''' What went wrong when the answer could not be read (network, timeout, unreadable body).
        ''' </summary>
        Public Property Traza As String
            Get
                Return _message
            End Get
            Set(value As String)
                _message = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The explicit values 0 to 2 fix the order Low &lt; Medium &lt; High, so comparisons and any
    ''' stored numbers stay stable even if members are reordered.
    ''' </summary>
    Public Enum Level As Integer
        Low = 0
        Medium = 1
        High = 2
    End Enum
#End Region
End Class
