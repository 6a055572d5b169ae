' Declares form-level state: the active grid row of transfer lines, an integer constant of 45, and
' a reader for text input.
Imports CapaUtil
Imports CapaRecursos


Imports CapaDatos
Imports CapaDatos_Stocks
Imports CapaDatos_Gestion

Imports CapaDatos_Comunicaciones
Imports CapaDatosProcesos
Imports Traducs
Imports Infragistics.Win.UltraWinGrid
Imports System.IO

Public Class TransferenciasSepaForm

    ''' <summary>
    ''' Starts as Nothing until a row is assigned.
    ''' </summary>
    Private TransferenciasLineasFilaActiva As Infragistics.Win.UltraWinGrid.UltraGridRow

    Const cant_posiciones As Integer = 45
    Dim lectorD As System.IO.StreamReader

End Class
