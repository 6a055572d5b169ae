''' <summary>
''' The subscription that the subscription screen's dialogs (SubscriptionReleaseForm,
''' SubscriptionUpdateForm, SuscripcionUsarForm) are opened for, the states they are opened in and
''' one subscribed item. Subscriptions come with the installation's licence, which no file of this
''' program holds or reads: nothing here releases, renews or makes one.
''' </summary>
Public Class SubscriptionData

    ''' <summary>
    ''' The state a release dialog is opened in.
    ''' </summary>
    Public Enum ReleaseState
        SinLiberar = 0
    End Enum

    ''' <summary>
    ''' The state an update dialog is opened in.
    ''' </summary>
    Public Enum UpdateState
        SinActualizar = 0
    End Enum

    ''' <summary>
    ''' One subscribed service of the subscription.
    ''' </summary>
    Public Class SubscriptionItem
    End Class

End Class
