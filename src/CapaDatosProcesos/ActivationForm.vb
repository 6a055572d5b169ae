' Declares a partial form's state: a message, close and expiry flags, a database session whose
' events it handles, and a four-value status.
Imports CapaUtil.clsUtiles


Partial Public Class ActivationForm
    'Mensaje mostrado
    Private message As String

    Private closeRequested As Boolean

    Private WithEvents dbSession As DatabaseSession

    Private state As FormState

    Private Enum FormState
        Waiting = 1
        Checking = 2
        Succeeded = 3
        Failed = 4
    End Enum

    Private isExpired As Boolean

End Class
