' A status plus a list of language rows. The status constructor pairs any status with an empty
' list. The data constructor marks the result LanguageListKindZero and keeps the given list.
' GetData and Datos both return that same list.
Imports CapaDatos

Partial Public Class LanguageList
    Implements IResultSet(Of LanguageList.LanguageListKind, List(Of DsIdiomas.IdiomasRow))

    Private _kind As LanguageListKind
    Protected _languages As List(Of DsIdiomas.IdiomasRow)

    Public Enum LanguageListKind As Integer
        LanguageListKindNegativeTwo = -2
        LanguageListKindNegativeOne = -1
        LanguageListKindZero = 0
        LanguageListKindOne = 1
    End Enum

    Public Sub New(ByVal kind As LanguageListKind)
        _kind = kind
        ' A new empty list here lets callers loop over a failed result without checking for
        ' Nothing.
        _languages = New List(Of DsIdiomas.IdiomasRow)()
    End Sub

    ''' <summary>
    ''' A list read without error has the status LanguageListKindZero.
    ''' </summary>
    Public Sub New(ByVal languages As List(Of DsIdiomas.IdiomasRow))
        _kind = LanguageListKind.LanguageListKindZero
        ' The caller's list is kept by reference, not copied, so later changes to it show through
        ' GetData and Datos.
        _languages = languages
    End Sub

    Public Function GetStatus() As LanguageListKind Implements IResultSet(Of LanguageListKind, List(Of DsIdiomas.IdiomasRow)).GetStatus
        Return _kind
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of LanguageListKind, List(Of DsIdiomas.IdiomasRow)).GetMessage
        ' The message is the member name, for example "LanguageListKindNegativeOne".
        Return _kind.ToString()
    End Function

    Public Function GetData() As List(Of DsIdiomas.IdiomasRow) Implements IResultSet(Of LanguageListKind, List(Of DsIdiomas.IdiomasRow)).GetData
        Return _languages
    End Function

    ''' <summary>
    ''' The languages found (empty, never Nothing, when none or on error).
    ''' </summary>
    Public ReadOnly Property Datos As List(Of DsIdiomas.IdiomasRow)
        Get
            Return _languages
        End Get
    End Property
End Class
