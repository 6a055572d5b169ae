''' <summary>
''' Form class holding a CapaUtil.zClsFoco whose events it can handle, plus a loaded flag.
''' </summary>
Public Class AdvancedNetworkOptionsForm
    Private WithEvents focusHandler As CapaUtil.zClsFoco
    Private isLoaded As Boolean
End Class
