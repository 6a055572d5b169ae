''' <summary>
''' Screen display that asks to be bound to the order lines, reporting RequiereVinculoLineasComanda
''' as True. After the base handling it re-raises each bound DataTable through VincularComanda. Its
''' constructor resets the unit literals to empty strings.
''' </summary>
Public Class HAL_DisplaySegundaPantallaGrid
    Inherits HAL_DisplaySegundaPantalla

    Private mBinding As BindingSource

    Public Sub New(ByVal Ctrl As DisplayPantalla)
        MyBase.New(Ctrl)

        EstablecerLiteralesUnidades("", "", "")
        EstablecerLiterales(sSubtotal, sCambio)

        Me.mEsDisplaySegundaPantalla = True
    End Sub

    Public Overrides ReadOnly Property RequiereVinculoLineasComanda As Boolean
        Get
            Return True
        End Get
    End Property

    Public Event VincularComanda(ByVal dt As DataTable)

    Public Event refrescar()


    Public Overrides Sub VincularLineasComanda(ByVal dt As DataTable)
        MyBase.VincularLineasComanda(dt)
        RaiseEvent VincularComanda(dt)
    End Sub
End Class
