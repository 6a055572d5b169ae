' Holds the form's state flags, a highlight color, a terminal reference and a tick counter, and
' exposes the ready flag through the read-only IsReady property.
Partial Public Class SubtitleMenuForm
    Dim highlightActive As Boolean
    Dim highlightColor As Color

    Dim terminal As VendingTerminal
    Dim initialized As Boolean
    Const ButtonMargin As Integer = 28
    Dim isBusy As Boolean


    Public ReadOnly Property IsReady As Boolean
        Get
            Return readyValue
        End Get
    End Property

    Dim readyValue As Boolean
    Dim tickCount As Integer

End Class
