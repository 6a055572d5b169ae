Public Class OrderStatusInfo


    ''' <summary>
    ''' Stages start at 1. The value 0 matches no stage.
    ''' </summary>
    Public Enum OrderStage As Short
        Pending = 1
        Sent = 2
        Preparing = 3
        Ready = 4
        Served = 5
        Paid = 6
        Closed = 7
    End Enum

    Public ReadOnly Property ItemCount() As Integer
        Get

        End Get
    End Property


End Class
