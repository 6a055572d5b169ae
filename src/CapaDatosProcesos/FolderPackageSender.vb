' A PackageSenderBase subclass with a target folder and one lock object shared across instances.
Imports System.IO

Partial Public Class FolderPackageSender
    Inherits PackageSenderBase

    Private _targetFolder As DirectoryInfo
    Private Shared ReadOnly _syncLock As Object
End Class
