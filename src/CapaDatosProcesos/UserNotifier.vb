''' <summary>
''' Provides a notifier with process-wide verbosity and log-path settings, and per-instance
''' StatusChanged and ErrorOccurred events that carry a single string. Its enabled flag, validator,
''' test flag and report text are ReadOnly, so they are fixed once construction ends. The validator
''' is typed as the private abstract ValidatorBase, which implements the private
''' IWorkstationValidator interface by declaring every member MustOverride. A concrete subclass must
''' therefore supply connecting, registering and sending, the active, enabled and connected checks,
''' product and module lists as read-only collections, key validation and the license check.
''' ValidatorBase keeps the server address, account, product key, edition, version and signature for
''' those subclasses.
''' </summary>
Public Class UserNotifier
    Public Shared IsVerbose As Boolean
    Public Shared LogPath As String


#Region "Eventos de la Clase"
    Public Event StatusChanged As StatusChangedHandler
    Public Event ErrorOccurred As ErrorHandler

    Public Delegate Sub StatusChangedHandler(ByVal Informe As String)
    Public Delegate Sub ErrorHandler(ByVal Pantalla As String)
#End Region

#Region "Variables locales"

    Private ReadOnly enabled As Boolean

    Private ReadOnly validator As ValidatorBase
    Private ReadOnly isTest As Boolean
    Private ReadOnly reportText As String
#End Region


    Private MustInherit Class ValidatorBase
        Implements IWorkstationValidator

        Protected ServerAddress As String
        Protected Account As String
        Protected ProductKey As String
        Protected Edition As String
        Protected Version As String
        Protected Signature As String

        Public MustOverride Sub Connect() Implements IWorkstationValidator.Connect
        Public MustOverride Function IsConnected() As Boolean Implements IWorkstationValidator.IsConnected
        Public MustOverride Function TryRegister(ByVal Asunto As String) As Boolean Implements IWorkstationValidator.TryRegister
        Public MustOverride Function TrySend(ByVal Asunto As String) As Boolean Implements IWorkstationValidator.TrySend
        Public MustOverride Function IsActive() As Boolean Implements IWorkstationValidator.IsActive
        Public MustOverride Function IsEnabled() As Boolean Implements IWorkstationValidator.IsEnabled
        Public MustOverride Function GetProductList() As Collections.ObjectModel.ReadOnlyCollection(Of String) Implements IWorkstationValidator.GetProductList
        Public MustOverride Function GetModuleList() As Collections.ObjectModel.ReadOnlyCollection(Of String) Implements IWorkstationValidator.GetModuleList
        Public MustOverride Function ValidateKey(ByVal LineaDetalle As String) As Boolean Implements IWorkstationValidator.ValidateKey
        Public MustOverride Function CheckLicense() As Boolean Implements IWorkstationValidator.CheckLicense
    End Class


    Private Interface IWorkstationValidator

        Function IsActive() As Boolean
        Function IsEnabled() As Boolean
        Function IsConnected() As Boolean

        Sub Connect()
        Function TryRegister(ByVal Asunto As String) As Boolean

        Function GetProductList() As Collections.ObjectModel.ReadOnlyCollection(Of String)
        Function GetModuleList() As Collections.ObjectModel.ReadOnlyCollection(Of String)
        Function TrySend(ByVal Asunto As String) As Boolean

        Function CheckLicense() As Boolean
        Function ValidateKey(ByVal LineaDetalle As String) As Boolean
    End Interface


End Class
