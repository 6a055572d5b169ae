Public Class SplashScreen

    Private statusChangedCallback As StatusChangedHandler
    Private actionCallback As ActionHandler
    Private completedCallback As CallbackHandler

    ''' <summary>
    ''' Each status update reaches the handler as one plain string.
    ''' </summary>
    Public Delegate Sub StatusChangedHandler(ByVal Status As String)

    Public Delegate Sub ActionHandler()
    Public Delegate Sub CallbackHandler()

End Class
