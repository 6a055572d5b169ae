' Declares one private Boolean flag as part of the partial ArticleWeightForm class.
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil
Imports CapaRecursos
Imports CapaRecursos.BotonNaranja
Imports CapaRecursos.CGestionPrincipal
Imports Handys
Imports CapaDatos_Comunicaciones.CtrlComunicaciones

Partial Public Class ArticleWeightForm

    ''' <summary>
    ''' Starts as False, the Visual Basic default for Boolean fields, until assigned.
    ''' </summary>
    Private stateFlag As Boolean

End Class
