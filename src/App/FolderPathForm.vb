''' <summary>
''' Declares a class whose body holds no members or logic of its own.
''' </summary>
Public Class FolderPathForm

End Class
