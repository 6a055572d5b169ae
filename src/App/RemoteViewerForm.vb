' Adds to the form two callback delegate types taking a string or an image, an integer status
' field and an event-bound banner form.
Imports CapaDatos_Comunicaciones
Imports Infragistics.Win.UltraWinGrid


Partial Public Class RemoteViewerForm

    Private Delegate Sub TextCallback(value As String)
    Private Delegate Sub ImageCallback(value As Image)

    Private status As Integer

    ''' <summary>
    ''' With WithEvents, Handles clauses follow whichever BannerForm this field currently holds.
    ''' </summary>
    Private WithEvents Banner As BannerForm

End Class
