' Holds files, a terminal and a folder for one fixed target; a dictionary shared by every instance
' maps targets to folders.
Imports System.IO

Public Class PackageSender
    Private _files As PackageFiles
    Private _terminalId As Decimal
    Private _folder As DirectoryInfo
    Private ReadOnly _target As SendTarget
    Private Shared _foldersByTarget As Dictionary(Of SendTarget, DirectoryInfo)

    Public Enum SendTarget As Integer
        SendTargetZero = 0
        SendTargetOne = 1
        SendTargetTwo = 2
    End Enum
End Class
