Imports System.Windows.Forms
Imports CapaUtil

Public Partial Class ThumbnailPanelForm
    Inherits FormBaseVisualConPie

End Class
