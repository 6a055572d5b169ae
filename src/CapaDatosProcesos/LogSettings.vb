' A set of fields that describe how and where log files are written: the folder, name pieces, a
' day count, a size limit, splitting by day, header and footer text, and a level.
Imports System.IO

Public Class LogSettings
    Private _enabled As Boolean
    Private _basePath As String
    Private _maxDays As Integer
    Private _logPrefix As String
    Private _dateFormat As String
    Private _maxSize As Integer
    Private _splitByDay As Boolean
    Private _extension As String
    Private _separator As String
    Private _header As String
    Private _footer As String
    Private _directory As DirectoryInfo
    Private _fileName As String
    Private _level As Integer
End Class
