''' <summary>
''' Holds a status of -1, 0 or 1 with an integer code and an EstadosCobros value.
''' </summary>
Public Class PaymentStatus2
    Private _kind As PaymentStatusKind
    Private _code As Integer
    Private _status As CapaDatosProcesos.Tpv.Cobros.EstadosCobros

    Public Enum PaymentStatusKind As Integer
        PaymentStatusKindNegativeOne = -1
        PaymentStatusKindZero = 0
        PaymentStatusKindOne = 1
    End Enum
End Class
