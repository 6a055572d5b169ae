''' <summary>
''' Declares the public PasswordEntryForm class, whose body adds no fields, methods or events.
''' </summary>
Public Class PasswordEntryForm

End Class
