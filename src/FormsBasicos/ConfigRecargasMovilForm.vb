' Form class whose binding setup passes the UltraTabPageControl2 tab page to
' TellaNoEditorTexto.InicializarDataBinding.
Imports CapaDatosProcesos
Imports CapaUtil

Public Class ConfigRecargasMovilForm

#Region " --------------------  Variables  --------------------------- "

#End Region


#Region " --------------------  Declaraciones Nuevas  --------------------------- "

    Private Sub ActivarTicketBai()

    End Sub
    Dim estado As Boolean

    Private Sub InicializarDataBinding()
        ' The binding work is done by TellaNoEditorTexto, which receives only this tab page.
        TellaNoEditorTexto.InicializarDataBinding((UltraTabPageControl2))
    End Sub

    Private Sub EstablecerTipoParaBotones()

    End Sub
#End Region


End Class
