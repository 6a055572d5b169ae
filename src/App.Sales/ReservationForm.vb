' Declares part of a form class deriving from CapaUtil.FormBaseVisualConPie, holding a data table,
' one typed CapaDatos.DsColoresTpv row and two Boolean flags.
Imports CapaDatos
Imports CapaDatosProcesos
Imports ServidorJalsavelnda.JalsavelndaSoap
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CapaUtil

Partial Public Class ReservationForm : Inherits CapaUtil.FormBaseVisualConPie
    ''' <summary>
    ''' Dim at class level makes this field private, and it starts as False.
    ''' </summary>
    Dim internalFlag As Boolean
    Public ColorTable As System.Data.DataTable
    ''' <summary>
    ''' Stays Nothing until some code assigns a row.
    ''' </summary>
    Public CurrentColorRow As CapaDatos.DsColoresTpv.ColoresTpvRow

    Private Property StateFlag As Boolean
End Class
