''' <summary>
''' Formulario destinado a gestionar la importación de datos
''' </summary>
Partial Public Class ImportDataForm

End Class
