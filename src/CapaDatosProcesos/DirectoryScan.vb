' Holds the time of a scan, a PackageBatch and the DirectoryInfo it refers to.
Imports System.IO

Public Class DirectoryScan
    Private _scanTime As DateTime
    Private _batch As PackageBatch
    Private _directory As DirectoryInfo
End Class
