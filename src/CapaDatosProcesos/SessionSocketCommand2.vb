''' <summary>
''' Adds nothing to CreateDepartmentAndUpdateProfilesCommand; every member it has comes from that
''' base class.
''' </summary>
Public Class SessionSocketCommand2
    Inherits CreateDepartmentAndUpdateProfilesCommand

End Class
