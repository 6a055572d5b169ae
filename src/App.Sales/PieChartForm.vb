' Declares part of a form class built on FormBaseVisualConPie, with two private delegate
' signatures and private state that each form instance keeps on its own.
Imports System.ComponentModel
Imports CapaDatos
Imports CapaUtil
Imports Traducs
Imports CapaDatos_Comunicaciones


Partial Public Class PieChartForm

    Inherits FormBaseVisualConPie

    Private Delegate Sub eventoTratarFoco(ByVal bComBarrasLecturaActiva As Boolean, ByVal strComBarrasLeido As String)
    Private Delegate Sub eventoTratarVisibilidadComponentes()

    Private bActivo As Boolean

    Private strTexto As String

    Private strCodigo As String

    Private decImporte As Decimal

    Private intIndice As Integer

    Private dtFecha As DateTime

    Private bModificado As Boolean

    ''' <summary>
    ''' Being ReadOnly, both colors are fixed when the instance is created and cannot be reassigned
    ''' afterwards.
    ''' </summary>
    Private ReadOnly colorFondo As Color = Color.Azure

    Private ReadOnly colorError As Color = Color.Red


End Class
