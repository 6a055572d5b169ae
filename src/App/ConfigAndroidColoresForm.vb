''' <summary>
''' Declares the class with an empty body, adding no members or behavior here.
''' </summary>
Public Class ConfigAndroidColoresForm

End Class
