''' <summary>
''' Drops the time of day from a DateTime, keeping year, month and day.
''' </summary>
Public Class UtilsFecha

    Public Shared Function FechaSinHora(ByVal FechaConHora As DateTime) As DateTime

        Dim FechaHora As DateTime = New Date(FechaConHora.Year, FechaConHora.Month, FechaConHora.Day)
        Return FechaHora

    End Function


End Class
