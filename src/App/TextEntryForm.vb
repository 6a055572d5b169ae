''' <summary>
''' Holds one text editor and two TellaNoBotonSinFoco action buttons.
''' </summary>
Public Class TextEntryForm

End Class
