' Declares a class with no members that imports the registry namespace.
Imports Microsoft.Win32

Public Class InstaladorAplicacion_Galvonia


End Class
