Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil
Imports CapaDatos
Imports Traducs
Imports CapaRecursos
Imports CapaDatos_Stocks
Imports System.Runtime.CompilerServices

Partial Public Class PurchaseNoteTransferForm
    Inherits FormBaseVisualConPie

#Region "Declaraciones"
    ''' <summary>
    ''' Declared without an initializer, so the field holds Nothing until other code of this partial
    ''' class assigns it.
    ''' </summary>
    Private focusHelper As zClsFoco

#End Region

End Class
