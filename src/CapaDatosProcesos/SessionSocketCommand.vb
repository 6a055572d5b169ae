''' <summary>
''' Adds no members, so all its behaviour comes from GetDepartmentListCommand.
''' </summary>
Public Class SessionSocketCommand
    Inherits GetDepartmentListCommand

End Class
