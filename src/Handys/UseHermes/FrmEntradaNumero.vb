' Declares a form class whose behaviour all comes from ClsSolFormBase.
Namespace UseHermes
    Public Class FrmEntradaNumero
        Inherits ClsSolFormBase

    End Class
End Namespace
