''' <summary>
''' Sends SMS through an HTTPS XML gateway using a user, a password and a sender identity. It tracks
''' the reply text, the last error, the send time, the recipient list, the balance and a send state.
''' Progress reaches callers only through events: alerts with a message-box icon, step and
''' completion notices, each sent message and changes in balance. SendContext bundles what one HTTP
''' request needs. The enums give the outcome of an attempt, the connection stage and whether the
''' payload is text or binary.
''' </summary>
Public Class SmsSender

    Private Const TamanoBuffer As Integer = 1024
    Private Const UrlPasarelaSms As String = "https://sms.lleida.net/xmlapi/smsgw.cgi"
    Private Const LongitudMaximaSms As Integer = 160
    Private Const LongitudMaximaConcatenado As Integer = 750
    ''' <summary>
    ''' Public codes for an alphanumeric or a numeric sender identity.
    ''' </summary>
    Public Const SenderTypeAlpha As Integer = 11
    Public Const SenderTypeNumeric As Integer = 12
    ''' <summary>
    ''' Upper bound on recipients, public so it is visible outside the class.
    ''' </summary>
    Public Const MaxRecipients As Integer = 1000
    Private textosSms As CapaDatos.DsConfigSMS.Textos_SMSDataTable
    Private Const FicheroTextosSms As String = "txtsms.xml"
    Private usuario As String
    Private clave As String
    Private remitente As String
    Private respuesta As String
    Private ultimoError As String
    Private fechaEnvio As System.DateTime
    Private destinatarios As List(Of String)
    Private saldo As Decimal
    Private enviando As Boolean
    Private cancelado As Boolean
    Private mensaje As String
    Private estado As SendState

    Public Event MessageAlerted As MessageAlertHandler
    Public Event SendCompleted As CompletedHandler
    Public Event StepCompleted As StepHandler
    Public Event MessageSent As MessageSentHandler
    Public Event BalanceChanged As BalanceHandler

#Region "PROPIEDADES PUBLICAS"


    'Propiedades publicas para acceder a los datos de SMS
    Public Property GatewayUser As String
    Public Property GatewayPassword As String
    Public Property SenderId As String

    Public ReadOnly Property ReplyText As String

    Public ReadOnly Property ErrorMessage As String

#End Region

#Region "ENUMS"
    Public Enum SendResult As Short
        Success = 0
        Retry = 1
        Failure = 2
    End Enum

    Public Enum SendState As Short
        Idle = 1
        Connecting = 2
        Authenticating = 3
        Sending = 4
        WaitingReply = 5
        Closed = 6
    End Enum

    Private Enum PayloadKind As Short
        Text = 1
        Binary = 2
    End Enum
#End Region

    ''' <summary>
    ''' The Decoder is kept with the buffer because it carries partial multi-byte characters over
    ''' between reads, so a character split across two buffer fills still decodes correctly.
    ''' </summary>
    Private Class SendContext
        Public ResponseText As System.Text.StringBuilder
        Public Buffer As Byte()
        Public Request As System.Net.HttpWebRequest
        Public RequestStream As System.IO.Stream
        Public PayloadKind As SmsSender.PayloadKind
        Public TextDecoder As System.Text.Decoder
    End Class

    Public Delegate Sub MessageAlertHandler(ByVal texto As String, ByVal icono As System.Windows.Forms.MessageBoxIcon)
    Public Delegate Sub CompletedHandler()
    Public Delegate Sub StepHandler()
    Public Delegate Sub MessageSentHandler(ByVal texto As String)
    Public Delegate Sub BalanceHandler(ByVal saldo As Decimal)

End Class
