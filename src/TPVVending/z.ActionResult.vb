Namespace z

    ''' <summary>
    ''' How a step the customer goes through ended.
    ''' </summary>
    Public Enum ActionStatus
        Ok = 0
        Cancel = 1
    End Enum

    ''' <summary>
    ''' The end of a payment step: its status and what it gave back (the card payment's receipt
    ''' data).
    ''' </summary>
    Public Class ActionResult
        Public ReadOnly Status As ActionStatus
        Public Result As String = ""

        Public Sub New(ByVal Status As ActionStatus)
            Me.Status = Status
        End Sub
    End Class

End Namespace
