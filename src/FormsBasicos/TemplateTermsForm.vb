''' <summary>
''' Declares a class that defines no members, fields or behavior of its own.
''' </summary>
Public Class TemplateTermsForm

End Class
