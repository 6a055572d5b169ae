''' <summary>
''' Holds two private fields, a Date starting at tick zero (Date.MinValue) and a Boolean starting
''' False.
''' </summary>
Public Class ModifyDateTimeForm

    Private FechaOriginal As Date = New Date(0)
    Private ModificarFechaHora As Boolean = False

End Class
