''' <summary>
''' Form class that declares no members, handlers or state of its own.
''' </summary>
Public Class OptionSelectionForm

End Class
