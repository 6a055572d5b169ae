''' <summary>
''' Holds five private Boolean flags for the customer change form, each starting as False.
''' </summary>
Public Class CustomerChangeForm

#Region "Declaraciones variables"
    Private representativeFlag As Boolean
    Private agencyFlag As Boolean
    Private paymentMethodFlag As Boolean
    Private pricesFlag As Boolean
    Private creditFlag As Boolean
#End Region

End Class
