''' <summary>
''' Every control and its DTGalnetor binding is declared in the designer partial.
''' </summary>
Public Class ConfigImportGalnetorForm

End Class
