' Declares a form that gets its behavior from FormBaseVisualConPie and adds one Foco field.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.Data.OleDb
Imports CapaRecursos
Imports CapaUtil
Imports CapaDatos_Stocks

Public Class PriceModificationForm
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' Dim at class level makes this field private to the form.
    ''' </summary>
    Dim Foco As zClsFoco

End Class
