''' <summary>
''' Holds one private SessionContext reference; the class declares no other members.
''' </summary>
Public Class ConnectionHolder
    Private moSesion As SessionContext
End Class
