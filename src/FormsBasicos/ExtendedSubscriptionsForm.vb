' Holds state for a partial form built on ExtendedServicesForm: an integer, a string, and a list
' of row objects, each bundling five labels and one button.
Imports Utilidades
Imports CapaDatos
Imports CapaDatos.CD_Comunes
Imports CapaUtil

Partial Public Class ExtendedSubscriptionsForm
    Inherits ExtendedServicesForm

#Region "Variables miembro y privadas"

    Private miNumOfertSubscrExt As Integer
    Private miWeb As String

    ''' <summary>
    ''' Groups one row's controls so they are kept together in miListaSubsExt; its fields are
    ''' public, so the outer form sets and reads them directly.
    ''' </summary>
    Private Class SubscriptionRow

        Public _statusLabel As Label
        Public _limitLabel As Label
        Public _descriptionLabel As Label
        Public _idDescriptionLabel As Label
        Public _idLabel As Label
        Public _cancelButton As CapaRecursos.BotonNaranja

    End Class

    Private miListaSubsExt As List(Of SubscriptionRow)

#End Region

End Class
