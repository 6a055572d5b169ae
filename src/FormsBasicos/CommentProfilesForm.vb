' Declares a class whose only member is one private Integer field.
Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil

Public Class CommentProfilesForm
    Private currentPosition As Integer
End Class
