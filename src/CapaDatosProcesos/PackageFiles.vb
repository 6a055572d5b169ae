' Holds chosen sales sources, package items and a DirectoryInfo folder.
Imports System.IO

Public Class PackageFiles
    Private _sources As List(Of SalesDataLoader.SourceChoice)
    Private _items As List(Of PackageItem)
    Private _folder As DirectoryInfo
End Class
