' Holds the form's private state in two fields: a contextual focus helper object and a Boolean
' flag.
Imports CapaUtil.clsUtiles
Imports Etiquetas.ReportesEti
Imports CapaRecursos.Idiomas
Imports CapaDatos.DM
Imports CapaUtil
Imports CapaDatos.DA



Public Class TableLabelIssueForm

#Region "     Declaraciones     "
    ' --------------------------------------------------------------------------------------------
    ' Foco contextual
    ' --------------------------------------------------------------------------------------------
    Private FocoContextual As CapaUtil.zClsFoco
    ''' <summary>
    ''' Starts as False, since Visual Basic gives Boolean fields that default.
    ''' </summary>
    Private VengodelGrid As Boolean
#End Region

End Class
