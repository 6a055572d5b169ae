''' <summary>
''' Windows Forms window type that holds a single private Boolean flag.
''' </summary>
Public Class CommandPanelForm
    Inherits System.Windows.Forms.Form

#Region "   (VARIABLES)"
    Private stateFlag As Boolean
#End Region

End Class
