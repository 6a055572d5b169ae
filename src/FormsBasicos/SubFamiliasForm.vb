''' <summary>
''' Declares a public class that defines no members, fields or behaviour here.
''' </summary>
Public Class SubFamiliasForm

End Class
