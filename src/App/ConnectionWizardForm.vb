' Declares a form, derived from FormBaseVisualConPie, that holds a load flag, a step index and a
' current step host.
Imports CapaUtil
Imports CapaRecursos


Public Class ConnectionWizardForm
    Inherits FormBaseVisualConPie

#Region "Propiedades"

    Private loadedFlag As Boolean
    Private currentStepIndex As Integer

    ''' <summary>
    ''' WithEvents lets Handles clauses follow events of whichever IControlHost is assigned here.
    ''' </summary>
    Public WithEvents CurrentStep As IControlHost

#End Region

End Class
