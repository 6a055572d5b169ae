Namespace UseHermes
    ''' <summary>
    ''' Base of the controls drawn on the handheld through Hermes (ClsSolBoton, ClsSolLista).
    ''' It is in no file and nothing of it is called, so it holds nothing.
    ''' </summary>
    Public MustInherit Class ClsSolCtrlBase
    End Class

    ''' <summary>
    ''' Base of the screens drawn on the handheld through Hermes (FrmEntradaNumero, FrmUtilidades).
    ''' It is in no file and nothing of it is called, so it holds nothing.
    ''' </summary>
    Public Class ClsSolFormBase
    End Class
End Namespace
