' Part of a form built on CapaUtil.FormBaseVisual, declaring four private fields that start at
' their type defaults.
Partial Public Class VatSummaryForm
    Inherits CapaUtil.FormBaseVisual

#Region "Variables"
	Private vPress As Boolean
	Private vAperturaPALCUP As Integer
	Private PermisoTickVariable As Boolean
	Private VTotalPantalla As Decimal
#End Region

End Class
