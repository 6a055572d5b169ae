''' <summary>
''' Keeps private state: a date, a list of integers and a Boolean flag.
''' </summary>
Public Class TransferOrderForm

    Private selectedDate As DateTime
    Private selectedTypes As List(Of Integer)
    Private resendTransferred As Boolean

End Class
