''' <summary>
''' Declares a public class whose body here holds no members or behaviour.
''' </summary>
Public Class ModelSelectionForm

End Class
