''' <summary>
''' Base dialog whose designer part declares three action buttons, a label and a panel.
''' </summary>
Public Class ActionButtonsForm
    Inherits CapaUtil.FormBaseVisual

    Private _result As Integer
    Private _flag1 As Boolean
    Private _flag2 As Boolean
    Private _flag3 As Boolean
    Private _flag4 As Boolean
    Private _flag5 As Boolean
End Class
