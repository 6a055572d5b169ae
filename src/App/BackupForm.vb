''' <summary>
''' Form with no logic of its own beyond its base class and this table field.
''' </summary>
Public Class BackupForm
	Inherits CapaUtil.FormBaseVisualConPie

	''' <summary>
	''' WithEvents lets methods handle this table's events through Handles clauses.
	''' </summary>
	Private WithEvents tbEmpresas As CapaUtil.DsMultiempresa.EmpresasDataTable

End Class
