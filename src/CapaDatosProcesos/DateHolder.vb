''' <summary>
''' Keeps one private DateTime; left unset, it holds DateTime.MinValue.
''' </summary>
Public Class DateHolder
    Private _date As DateTime
End Class
