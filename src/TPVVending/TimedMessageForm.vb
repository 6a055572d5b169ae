''' <summary>
''' A message to the customer on the vending screen (its Text, in large letters) that closes by
''' itself after the given seconds, or on a touch. With 0 seconds it stays until it is closed.
''' </summary>
Public Class TimedMessageForm
    Inherits Form

    Private ReadOnly MessageLabel As New Label
    Private WithEvents CloseTimer As New Timer
    Protected ReadOnly Idioma As Integer

    Public Sub New(ByVal Idioma As Integer, ByVal Segundos As Integer)
        Me.Idioma = Idioma
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        ShowInTaskbar = False
        TopMost = True
        Size = New Size(640, 320)
        MessageLabel.Dock = DockStyle.Fill
        MessageLabel.TextAlign = ContentAlignment.MiddleCenter
        MessageLabel.Font = New Font(FontFamily.GenericSansSerif, 18.0F, FontStyle.Bold)
        AddHandler MessageLabel.Click, Sub() Close()
        Controls.Add(MessageLabel)
        If Segundos > 0 Then
            CloseTimer.Interval = Segundos * 1000
            CloseTimer.Start()
        End If
    End Sub

    ''' <summary>
    ''' The message shown (Nothing while Mono's Form constructor reads it, before the label exists).
    ''' </summary>
    Public Overrides Property Text As String
        Get
            Return MessageLabel?.Text
        End Get
        Set(value As String)
            MessageLabel.Text = value
        End Set
    End Property

    Private Sub CloseTimer_Tick(sender As Object, e As EventArgs) Handles CloseTimer.Tick
        CloseTimer.Stop()
        Close()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then CloseTimer.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
