' Declares two classes of settings and nested data shapes for subscriptions. DataStore keeps
' product identity, check intervals and license flags in Shared fields. Per instance, it keeps
' file names, records, module subscriptions, an attempt count and cancellation state, and it nests
' server, license and theme shapes. SubscriptionSync keeps sender data, key/value parameters and
' extended subscriptions. Both serializable subscription classes are private, so only code inside
' their outer class can create or read them.
Imports System.IO
Imports System.Web.Services.Protocols
Imports System.Web.Services
Imports System.Xml.Serialization
Imports System.Timers
Imports System.Security.Cryptography
Imports System.Threading
Imports CapaUtil.clsUtiles
Imports System.Net.Http


Public Class DataStore
    ''' <summary>
    ''' Shared: one value per process for every DataStore instance; the strings are Nothing until
    ''' assigned.
    ''' </summary>
    Public Shared ServerUrl As String
    Public Shared ProductName As String
    Public Shared ProductVersion As String
    Public Shared ProductEdition As String

    Private Shared initialized As Boolean

#Region "SuscripcionXML"

    ''' <summary>
    ''' Serializable lets runtime formatters write this class; its properties are stored, while the
    ''' two NonSerialized fields are left out.
    ''' </summary>
    <Serializable()>
    Private Class SubscripcionDeModulo
        Public Property CodigoServicio As String

        Public Property Descripcion As String

        Public Property Compatible As Boolean

        Public Property EnUso As String

        Public Property FechaCheck As Date

        Public Property FechaLimite As Date

        Public Property FirmaSeguridad As String

        Public Property EnOtraMaquina As Boolean

        Public Property Version As String

        ''' <summary>
        ''' After deserialization Tag is Nothing and IsCached is False, because the formatter skips
        ''' both.
        ''' </summary>
        <NonSerialized()>
        Public Tag As String
        <NonSerialized()>
        Public IsCached As Boolean

    End Class

#End Region


#Region "PropiedadesObjeto"

    Private localFile As String
    Private remoteFile As String
    Private records As List(Of Object)

    ''' <summary>
    ''' Nothing until created, so code must allocate the list before adding module entries.
    ''' </summary>
    Private modules As List(Of DataStore.SubscripcionDeModulo)
    Private currentCode As String
    Private attempts As Integer

    ''' <summary>
    ''' CheckMinutes is text, so any arithmetic use needs parsing first.
    ''' </summary>
    Private Const CheckMinutes As String = "5"
    Private Const DefaultCode As String = "00000"
    Private Const DefaultSerial As String = "00000"

#End Region

    ''' <summary>
    ''' A CancellationTokenSource cannot be reset: once cancelled it stays cancelled, and a new one
    ''' is needed to start again.
    ''' </summary>
    Private cancellation As System.Threading.CancellationTokenSource
    Private isChecking As Boolean
    Private isStopped As Boolean
    Private dateCallback As Action(Of DateTime)

    ''' <summary>
    ''' These Shared TimeSpans start at TimeSpan.Zero until something assigns them.
    ''' </summary>
    Public Shared CheckInterval As TimeSpan
    Public Shared WarningInterval As TimeSpan

    Public Shared ExpiryInterval As TimeSpan

    Public Shared ActiveModule As String

    Public Shared IsDevelopment As Boolean

    Public Shared IsTrial As Boolean

    Public Shared IsLicensed As Boolean


#Region "clases anidadas"

    Public Class ServerEntry
        Public Host As String
        Public Port As String

        Public LastSeen As Date

    End Class

    Private Class LicenseRecord
        Public Key As String
        Public Owner As String
        Public Product As String
        Public Signature As String

        Public Issued As Date
    End Class

    Public Class ThemeSettings
        Public Enum BorderStyle2
            None = 0
            Solid = 1
            Dashed = 2
            Dotted = 3
            ''' <summary>
            ''' Brackets let the keyword Double serve as a member name.
            ''' </summary>
            [Double] = 4
            Groove = 5
            Ridge = 6
        End Enum

        Public Enum Alignment
            Left = 0
            Center = 1
            Right = 2
            Justify = 3
        End Enum

        Public FontName As String
        Public Caption As String
        Public Tooltip As String
        ''' <summary>
        ''' Color fields start as Color.Empty, BorderStyle at None and TextAlignment at Left, the
        ''' zero members.
        ''' </summary>
        Public BorderStyle As DataStore.ThemeSettings.BorderStyle2
        Public BackColor As System.Drawing.Color
        Public ForeColor As System.Drawing.Color
        Public IconPath As String
        Public TextAlignment As DataStore.ThemeSettings.Alignment
        Public BorderColor As System.Drawing.Color
        Public HighlightColor As System.Drawing.Color
        Public IsVisible As Boolean

    End Class

#End Region


End Class

Public Class SubscriptionSync

#Region "Propiedades"


#Region "Compo envio"
    Private senderCode As String
    Private senderName As String
    ''' <summary>
    ''' The tuples are unnamed, so each pair's parts are read as Item1 and Item2.
    ''' </summary>
    Private parameters As List(Of (String, String))
#End Region

#Region "Compo Regreso"
    ''' <summary>
    ''' Typed to the private SubscripcionExtendida, so this list cannot be returned through a public
    ''' member.
    ''' </summary>
    Private subscriptions As List(Of SubscriptionSync.SubscripcionExtendida)
#End Region

#End Region

    Private lastResponse As String

    Private retryCount As Integer

    ''' <summary>
    ''' These constants repeat DataStore's own; changing one set leaves the other as it was.
    ''' </summary>
    Private Const CheckMinutes As String = "5"
    Private Const DefaultCode As String = "00000"
    Private Const DefaultSerial As String = "00000"

    Private cancellation As System.Threading.CancellationTokenSource

    Private isRunning As Boolean


#Region "clases anidadas"
    <System.Serializable()>
    Private Class SubscripcionExtendida
        Public Property SubscripcionID As String

        Public Property CodigoServicio As String

        Public Property Descripcion As String

        Public Property FechaCheck As Date

        Public Property FirmaSeguridad As String

        Public Property Compatible As Boolean

    End Class

    Public Class PrintOptions

        Public Enum PaperFeed
            Off = 0
            [On] = 1
            Auto = 2
        End Enum

        Public Enum Urgency

            Low = 0
            Medium = 1
            High = 2
            Critical = 3

        End Enum


        Public Header As String
        Public Feed As SubscriptionSync.PrintOptions.PaperFeed
        Public Footer As String
        Public Title As String
        Public Note As String
        Public Reference As String
        Public Priority As SubscriptionSync.PrintOptions.Urgency
    End Class


    Public Class SubscriptionRecord
        'Devolución
        Public Code As String
        Public Name As String
        Public [Type] As String
        Public Version As String
        Public Owner As String
        Public Key As String
        ''' <summary>
        ''' Created and Expires start at DateTime.MinValue; Cost is kept as text.
        ''' </summary>
        Public Created As DateTime
        Public Expires As DateTime
        Public Cost As String
    End Class

    Public Class ReferenceInfo
        Public Number As String
    End Class

    ''' <summary>
    ''' IsConfirmed starts False and Message Nothing, so an unfilled Confirmation reads as not
    ''' confirmed.
    ''' </summary>
    Public Class Confirmation
        Public IsConfirmed As Boolean
        Public Message As String
    End Class

    Private Class ServiceEndpoint
        Public Host As String
        Public Port As String
        Public Path As String
        Public Protocol As String
    End Class

#End Region

End Class
