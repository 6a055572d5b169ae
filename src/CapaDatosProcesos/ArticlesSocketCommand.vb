''' <summary>
''' Adds no members, so all its behaviour comes from GetArticleCommand.
''' </summary>
Public Class ArticlesSocketCommand
    Inherits GetArticleCommand

End Class
