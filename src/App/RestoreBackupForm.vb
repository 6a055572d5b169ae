Imports CapaUtil

Partial Public Class RestoreBackupForm
    ''' <summary>
    ''' Starts as False, since Visual Basic initializes every Boolean field that way.
    ''' </summary>
    Private processFlag As Boolean
End Class
