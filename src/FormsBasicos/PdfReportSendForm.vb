' Declares a form, derived from FormBaseVisualConPie, with a two-value enum and fields for a code,
' a path, a flag, a keyboard form and a file.
Imports CapaUtil
Imports CapaDatos
Imports System.IO
Imports CapaRecursos
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports CapaDatos_Gestion

Public Class PdfReportSendForm
    Inherits FormBaseVisualConPie

    Public Enum RecipientKind
        Cliente
        Other
    End Enum

    Private recipientCode As Decimal
    Private reportPath As String
    Private processing As Boolean
    ''' <summary>
    ''' Being ReadOnly, this field can be set only in its declaration or a constructor.
    ''' </summary>
    Private ReadOnly keyboardForm As zFormTeclado
    Private reportFile As FileInfo

End Class
