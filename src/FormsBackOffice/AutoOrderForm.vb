' Declares a class whose only members are two private fields, starting as False and Nothing.
Imports System.Data.SqlClient
Imports CapaUtil
Imports CapaDatos
Imports CapaDatosProcesos
Imports Infragistics.Win
Imports System.Math

Public Class AutoOrderForm

	Private flag As Boolean
	Private focusManager As zClsFoco

End Class
