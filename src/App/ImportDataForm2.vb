Partial Public Class ImportDataForm2

End Class
