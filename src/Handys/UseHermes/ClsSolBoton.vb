' Wraps a ClsSolCtrlBase control around an active Hermes button and its text, and raises ClickBDP
' with that button.
Namespace UseHermes
Public Class ClsSolBoton
    Inherits ClsSolCtrlBase
    Public Event ClickBDP(sender As GALVONIA.WelraNor.Hermes.Forms.Button)

    Protected mBotonActivo As GALVONIA.WelraNor.Hermes.Forms.Button
    Protected mText As String
End Class
End Namespace
