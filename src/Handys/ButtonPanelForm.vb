''' <summary>
''' Declares the class without any fields, members or behaviour of its own.
''' </summary>
Public Class ButtonPanelForm

End Class
