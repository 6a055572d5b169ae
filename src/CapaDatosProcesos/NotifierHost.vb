''' <summary>
''' Exposes a Notified event whose single argument is the string sNombrePuesto.
''' </summary>
Public Class NotifierHost

    Public Event Notified As NotifiedHandler

    Public Delegate Sub NotifiedHandler(ByVal sNombrePuesto As String)

End Class
