' Declares a form, derived from FormBaseVisualConPie, that holds only private state: eleven
' Decimal amounts, two Boolean flags, three strings and a callback of the nested RefreshHandler
' delegate type.
Imports CapaUtil
Imports CapaDatos
Imports Acceso
Imports Infragistics.Win.UltraWinGrid
Imports System.ServiceModel
Imports Impresion
Imports CapaDatos_Gestion
Imports Cobro_Card
Imports CapaDatos_Clases
Imports CapaDatos_Abc
Imports MODO_Card
Imports TicketBAI
Imports AccesoLogica_TPVs

Public Class CashDrawerPaymentForm2 : Inherits FormBaseVisualConPie
    ''' <summary>
    ''' Each amount field starts at zero, and each flag starts False.
    ''' </summary>
    Private amount1 As Decimal
    Private amount2 As Decimal
    Private amount3 As Decimal
    Private amount4 As Decimal
    Private amount5 As Decimal
    Private amount6 As Decimal
    Private amount7 As Decimal
    Private amount8 As Decimal
    Private amount9 As Decimal
    Private amount10 As Decimal

    Private flag1 As Boolean


    ''' <summary>
    ''' The text fields start as Nothing rather than empty strings.
    ''' </summary>
    Private text1 As String
    Private text2 As String
    Private flag2 As Boolean
    Private text3 As String
    Private amount11 As Decimal
    Private refreshCallback As RefreshHandler

    ''' <summary>
    ''' Any parameterless Sub can be stored in refreshCallback through this type.
    ''' </summary>
    Private Delegate Sub RefreshHandler()
End Class
