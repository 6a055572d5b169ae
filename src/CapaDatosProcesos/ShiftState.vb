''' <summary>
''' A Shared connection flag and last-connection date, plus a Shared ShiftChanged event that carries
''' both values.
''' </summary>
Public Class ShiftState

    Public Shared bEstadoConexion As Boolean
    Public Shared dFechaUltimaConexion As Date

    Public Shared Event ShiftChanged As ShiftChangedHandler

    Public Delegate Sub ShiftChangedHandler(ByVal bEstado As Boolean, ByVal dFechaUltimaCon As Date)

End Class
