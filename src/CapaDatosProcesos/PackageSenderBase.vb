' A base class with a log and a folder; each subclass implements SendPackage, taking a path and
' returning an Integer.
Imports System.IO

Public MustInherit Class PackageSenderBase
    Private _log As CapaUtil.ILog
    Private _folder As DirectoryInfo

    Public MustOverride Function SendPackage(ByVal path As String) As Integer
End Class
