Option Explicit On
Option Strict Off

Imports System.Data.SqlClient
Imports CapaDatos
Imports CapaDatos_Stocks
Imports CapaDatos_Gestion
Imports CapaUtil
Imports CapaRecursos.Recursos
Imports System.Windows.Forms

Partial Public Class FormEstadisticaSelectiva

    ''' <summary>
    ''' Declared without New, so it holds Nothing until some part of this partial class assigns it.
    ''' </summary>
    Private fco As zClsFoco

End Class
