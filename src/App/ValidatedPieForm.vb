''' <summary>
''' Form declaring no members of its own, so all its behaviour comes from
''' CapaUtil.FormBaseVisualConPie.
''' </summary>
Public Class ValidatedPieForm
    Inherits CapaUtil.FormBaseVisualConPie

End Class
