Partial Public Class ArticleAlternativeCodesForm

End Class
