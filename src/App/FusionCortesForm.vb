''' <summary>
''' Declares a class whose body here defines no members or behavior.
''' </summary>
Public Class FusionCortesForm

End Class
