' Keeps a grid record editor's structural settings: record id and name, file, grid and sort
' fields, and initial order. It also keeps the original row, and raises RowEdited with a ByRef
' handled flag that a subscriber can set.
Imports CapaUtil

Partial Public Class GridRowEditor
	Implements IDisposable


	'Propiedades estructurales
	Private xIdRegistro As Integer
	Private xNombreRegistro As String
	Private xFichero As String
	Private xCampoGrid As String
	Private xCampoOrdenGrid As String
	Private xOrdenInicialGrid As Boolean
	Private xTellaNoGrid As TellaNoGrid

	Private xDrOriginal As DataRow
	Private xReinicializarNombre As Boolean
	Private xListadoEspera As Boolean


	Public Event RowEdited As RowEditHandler

	Public Delegate Sub RowEditHandler(ByVal row As DataRow, ByRef handled As Boolean)

End Class
