Imports CapaDatos_Ventas
Imports CapaUtil
Imports BrabeRo
Imports System.IO
Imports System.Windows.Forms

Partial Public Class FiscalBaseProvider
    Inherits FiscalProviderBase

#Region "Inicio variables y constructores"
    Private _initialized As Boolean

    'Estas 3 variables de string de conexión se cargan todas iguales en el constructor
    ' al valor del string de conexión que se le pasó en el constructor
    Private _connectionString As String                     'SIN USAR
    Private _managementConnectionString As String           'para acceso a bbdd DE GESTION, catalogo, etc. 
    Private _serverConnectionString As String               'para acceso a bbdd del SERVIDOR apache y que gestiona comunic clientes/servidor

    Private _taxProcess As BdpNetTaxProcess
    Private _cmdTaxes As VellaLio.Taxes.SharedRenverelNet.ICmdTaxes
    Private _lockFactory As ControlFiscal.IControlFiscalBloqueoFactory

    Private _configValue1 As String
    Private _configValue2 As String

    Private _resource As IDisposable

    Private _serviceFile As String 'que service file
    Private _notRequiredForServer As Boolean 'not necessary to srv operations
    Private _isContinuousOperation As Boolean 'is in continuous operation needs (app main menu)
    Private Shared _sharedValue As String
    Private Shared _defaultProviderKey As String
    Private _optionFlag As Boolean

    Public Shared ReadOnly Property DefaultProviderKey As String
        Get
            ' In Visual Basic an unset string equals "", so the first read loads the key; an empty
            ' result repeats the lookup on every later read.
            If _defaultProviderKey = "" Then
                Dim gplGestDirShared = GetDirOfRSRCtoRunG()
                _defaultProviderKey = gplGestDirShared
            End If
            Return _defaultProviderKey
        End Get
    End Property



    ''' <summary>
    ''' Constructor por defecto usado almenos en Multibase
    ''' </summary>
    Public Sub New(ByVal _Str As String)
        MyBase.New()
        ' The constructor gives all three connection fields the same passed-in string.
        _initialized = True
        _connectionString = _Str
        _managementConnectionString = _Str
        _serverConnectionString = _Str

        _serviceFile = "NoLoad"

    End Sub

#End Region


#Region "Proveedor fiscal"

    ''' <summary>
    ''' The folder of the management resources this provider runs with: the application's data folder.
    ''' </summary>
    Private Shared Function GetDirOfRSRCtoRunG() As String
        Return CapaUtil.zClsAplicacion.Rutas.DatosAplicacion
    End Function

    Protected Overrides ReadOnly Property ProviderName As String
        Get
            Return "VellaLio.Taxes.Bdp-Net"
        End Get
    End Property

    Protected Overrides Function ResolveConfigValue(ByVal value As String) As String
        Return If(value, "").Trim()
    End Function

    ''' <summary>
    ''' The provider and, when it answers, its fiscal core; "" while nothing is to be reported.
    ''' </summary>
    Public Overrides Function GetProviderInfo(Optional ByVal controlaNF As Boolean = False) As String
        If Not IsConnected() Then Return String.Format("{0}: sin conexión con el núcleo fiscal", ProviderName)
        Return ""
    End Function

    Public Overrides ReadOnly Property ProviderVersion As String
        Get
            Return GetSoftwareVersion()
        End Get
    End Property

    Public Overrides Sub Initialize()
        _initialized = True
    End Sub

    ''' <summary>
    ''' No user is refused by this provider: no message and no user list.
    ''' </summary>
    Public Overrides Function ValidateUsers(ByVal users As List(Of ControlFiscal.IConfigUsuarioEntity)) As (String, String)
        Return ("", "")
    End Function

    Public Overrides Sub ShowConfigDialog(Optional ByVal owner As Form = Nothing)
    End Sub

    Public Overrides Function CanUserOperate(ByVal user As ControlFiscal.IConfigUsuarioEntity, Optional ByVal force As Boolean = False) As Boolean
        Return _initialized OrElse force
    End Function

    ''' <summary>
    ''' The fiscal core accepts documents as they are: no message.
    ''' </summary>
    Public Overrides Function FormatDocument(ByVal document As ControlFiscal.IDocumentoFiscalNativo, ByVal options As Object) As String
        Return ""
    End Function

    Public Overrides Sub ShowLog(ByVal owner As Form)
    End Sub

    Public Overrides Sub ShowSettings(ByVal owner As Form)
    End Sub

    Public Overrides Sub ShowAbout(ByVal owner As Form)
    End Sub

    Public Overrides Sub SetCutoffDate(ByVal cutoffDate As Date)
        _endDate = cutoffDate
    End Sub

    Public Overrides Function GetDatabase() As ControlFiscal.IControlFiscalBaseDatos
        Return Nothing
    End Function

    Public Overrides Function GetSoftwareName() As String
        Return GetType(FiscalBaseProvider).Assembly.GetName().Name
    End Function

    Public Overrides Function GetSoftwareVersion() As String
        Return GetType(FiscalBaseProvider).Assembly.GetName().Version.ToString()
    End Function

    ''' <summary>
    ''' True when the fiscal core answers an echo.
    ''' </summary>
    Public Overrides Function IsConnected() As Boolean
        If _cmdTaxes Is Nothing Then Return False
        Dim Eco As VellaLio.Taxes.SharedRenverelNet.DTOs.CmdEcho_OUT = _cmdTaxes.ComandoEcho(New VellaLio.Taxes.SharedRenverelNet.DTOs.CmdEcho_IN With {.EchoIn = ProviderName})
        Return Eco IsNot Nothing AndAlso String.IsNullOrEmpty(Eco.ErrorDescripcion)
    End Function

    Public Overrides Function IsEnabled() As Boolean
        Return _initialized
    End Function

#End Region
End Class

''' <summary>
''' Contract that every fiscal-compliance provider must implement.
''' </summary>
Public MustInherit Class FiscalProviderBase

    Protected _retryCount As Integer
    ''' <summary>
    ''' Shared fields hold one value across all providers of every subclass and stay at
    ''' Date.MinValue until assigned.
    ''' </summary>
    Public Shared _startDate As Date
    Public Shared _endDate As Date

    Protected MustOverride ReadOnly Property ProviderName As String

    Protected MustOverride Function ResolveConfigValue(ByVal value As String) As String

    ''' <summary>
    ''' Overrides must repeat this Optional parameter with the same default of False.
    ''' </summary>
    Public MustOverride Function GetProviderInfo(Optional ByVal controlaNF As Boolean = False) As String

    Public MustOverride ReadOnly Property ProviderVersion As String

    Public MustOverride Sub Initialize()

    Public MustOverride Function ValidateUsers(ByVal users As List(Of ControlFiscal.IConfigUsuarioEntity)) As (String, String)

    Public MustOverride Sub ShowConfigDialog(Optional ByVal owner As Form = Nothing)

    ''' <summary>
    ''' Force defaults to False, so callers that omit it get the normal check.
    ''' </summary>
    Public MustOverride Function CanUserOperate(ByVal user As ControlFiscal.IConfigUsuarioEntity, Optional ByVal force As Boolean = False) As Boolean

    Public MustOverride Function FormatDocument(ByVal document As ControlFiscal.IDocumentoFiscalNativo, ByVal options As Object) As String

    Public MustOverride Sub ShowLog(ByVal owner As Form)

    Public MustOverride Sub ShowSettings(ByVal owner As Form)

    Public MustOverride Sub ShowAbout(ByVal owner As Form)

    Public MustOverride Sub SetCutoffDate(ByVal cutoffDate As Date)

    Public MustOverride Function GetDatabase() As ControlFiscal.IControlFiscalBaseDatos

    Public MustOverride Function GetSoftwareName() As String

    Public MustOverride Function GetSoftwareVersion() As String

    Public MustOverride Function IsConnected() As Boolean

    Public MustOverride Function IsEnabled() As Boolean

End Class
