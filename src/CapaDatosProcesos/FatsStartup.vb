' Keeps one shared clsFatsBase instance and whether it has been initialized.
Imports CapaUtil

Public Class FatsStartup

    Private Shared _instance As clsFatsBase
    Private Shared _initialized As Boolean


End Class
