' Holds send options, package items, terminal ids and a folder, with no members.
Imports System.IO

Public Class PackageBatch
    Private _options As List(Of DataExporter.enumSeleccionOpcionesEnvio)
    Private _items As List(Of PackageItem)
    Private _terminalIds As List(Of Decimal)
    Private _folder As DirectoryInfo
End Class
