''' <summary>
''' Declares what an implementer exposes: display text, a hosted Control, enabled, visible and
''' status state, and initialize, refresh and reset actions.
''' </summary>
Public Interface IControlHost


    ReadOnly Property DisplayName As String
    ReadOnly Property Caption As String
    ReadOnly Property HostControl As Control
    Sub Initialize()
    Sub Refresh()
    Sub Reset()
    ReadOnly Property IsEnabled As Boolean
    ReadOnly Property IsVisible As Boolean
    ReadOnly Property StatusText As String
End Interface
