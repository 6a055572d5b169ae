''' <summary>
''' Declares a public class named ReservationDetailForm with an empty body.
''' </summary>
Public Class ReservationDetailForm
End Class
