Imports CapaUtil

Partial Public Class ExportDepartmentsForm

#Region "Variables privadas"

    ''' <summary>
    ''' Instance field: each ExportDepartmentsForm keeps its own zClsFoco value.
    ''' </summary>
    Private vgFocoActual As zClsFoco


#End Region

End Class
