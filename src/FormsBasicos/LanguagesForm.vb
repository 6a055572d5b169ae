Partial Public Class LanguagesForm

End Class
