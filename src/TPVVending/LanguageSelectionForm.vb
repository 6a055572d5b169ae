' Holds the state of a partial form: a chosen row from a language table, status flags, a button
' colour, an amount and a tick counter.
Imports CapaDatos.DsIdiomas
Imports CapaUtil

Partial Public Class LanguageSelectionForm
    Private selectedLanguageRow As Idiomas_VendingRow
    Private languageSelected As Boolean
    ''' <summary>
    ''' Being ReadOnly, this can be set only here or in a constructor.
    ''' </summary>
    Private ReadOnly languagesTable As Idiomas_VendingDataTable
    Private buttonBackColor As Color
    Private isLoaded As Boolean
    Private Const MaxTextLength As Integer = 28
    Private isProcessing As Boolean
    Private amount As Decimal
    Private tickCount As Integer
    Public ReadOnly Property IsReady As Boolean

End Class
