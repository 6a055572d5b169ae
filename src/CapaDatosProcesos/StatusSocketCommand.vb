''' <summary>
''' Keeps GetVersionCommand's behaviour and overrides only the identifier it reports.
''' </summary>
Public Class StatusSocketCommand
    Inherits GetVersionCommand

#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_GetProfilesList"
        End Get
    End Property
#End Region

End Class
