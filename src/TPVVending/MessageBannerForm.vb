''' <summary>
''' The banner shown over the order screen (Pantalla) while a payment runs; it stays until it is
''' closed.
''' </summary>
Public Class MessageBannerForm
    Inherits TimedMessageForm

    Public Sub New(ByVal Idioma As Integer, ByVal Pantalla As Form)
        MyBase.New(Idioma, 0)
        If Pantalla IsNot Nothing Then Size = New Size(Pantalla.Width, Size.Height)
    End Sub

End Class
