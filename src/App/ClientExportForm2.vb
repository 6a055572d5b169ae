''' <summary>
''' Form that inherits its behaviour from CapaUtil.FormBaseVisualConPie and adds a single field,
''' focusHandler, of type CapaUtil.zClsFoco.
''' </summary>
Public Class ClientExportForm2

    Inherits CapaUtil.FormBaseVisualConPie


    ' CONTROL DEL FOCO -----------------------------------------------------------------------------------------
    Dim focusHandler As CapaUtil.zClsFoco

    '-----------------------------------------------------------------------------------------------------------
End Class
