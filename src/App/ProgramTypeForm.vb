''' <summary>
''' Declares the ProgramTypeForm class, with no members or behavior defined here.
''' </summary>
Public Class ProgramTypeForm

End Class
