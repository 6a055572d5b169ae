' Keeps a file's path, folder and name, a change counter, a string dictionary and two
' FileSystemWatchers whose events it can handle.
Imports System.IO
Imports CapaUtil.clsUtiles

Public Class FileChangeMonitor

#Region "Variables privadas"

    Private filePath As String
    Private folderPath As String
    Private fileName As String

    Private changeCount As Integer

    Private WithEvents primaryWatcher As System.IO.FileSystemWatcher
    Private WithEvents secondaryWatcher As System.IO.FileSystemWatcher

    Private values As Dictionary(Of String, String)
#End Region

#Region "Eventos"

    Public Event FileChanged As FileChangedHandler

    ''' <summary>
    ''' Resultado is ByRef, so a handler can hand a value back to the code raising FileChanged.
    ''' </summary>
    Public Delegate Sub FileChangedHandler(ByVal Variable As String, ByVal Seccion As String, ByRef Resultado As String)

#End Region


End Class
