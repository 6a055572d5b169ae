' Declares two private fields for this partial form, which derives from CapaUtil.FormBaseVisual.
Imports CapaUtil

Partial Public Class TerminalSelectionForm
    Inherits CapaUtil.FormBaseVisual
    Private zFoco As zClsFoco
    Private zTermLineControl As CapaDatos_Comunicaciones.DsTermLineControl.TermLineControlDataTable
End Class
