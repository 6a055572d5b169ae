' Holds private state for this partial form class in three string fields and one Boolean flag.
Imports CapaRecursos
Imports CapaDatos
Imports CapaUtil

Partial Public Class UpgradeLicenseForm

#Region " Declaraciones "

    ''' <summary>
    ''' Each string field starts as Nothing until it is assigned.
    ''' </summary>
    Private _text1 As String
    Private _text2 As String
    Private _text3 As String
    ''' <summary>
    ''' Defaults to False until it is assigned.
    ''' </summary>
    Private _flag As Boolean

#End Region

#Region " Formulario "

#End Region

#Region " Declaración de Controles "

#End Region

End Class
