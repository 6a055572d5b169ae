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
