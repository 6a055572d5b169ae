' Holds a read-only list of department profiles of type DepartamentoPerfil.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class DepartmentProfileList
    Public ReadOnly Property Departments As List(Of DepartamentoPerfil)
End Class
