' Declares a form derived from FormBaseVisualConPie that only holds state: two List(Of Image), two
' List(Of String), two Integers, a Decimal and two Booleans, none initialised here, so the lists
' stay Nothing until assigned.
Imports CapaDatosProcesos
Imports CapaUtil
Imports CapaRecursos

Public Class SelectScreenForm
    Inherits FormBaseVisualConPie

#Region "Miembros"
    Private ListaImagenesBuscadas As List(Of Image)
    Private ListaImagenesBuscadasDos As List(Of Image)
    Private ListaDescripcionBuscada As List(Of String)
    Private ListaDescripcionBuscadaDos As List(Of String)
    Private NumBotones As Integer
    Private NumBotonesDos As Integer
    Private ValorOpcionMarcada As Decimal
    Private PantallasIniciales As Boolean
    Private PantallasNuevas As Boolean
#End Region

End Class
