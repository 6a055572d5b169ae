' Declares a class deriving from FormBaseVisualConPie with one private string field and one
' private boolean field.
Imports TiposBasicos.Textos
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.ModuloFormateos

Partial Public Class PieChartDialog2
    Inherits FormBaseVisualConPie

    Private textValue As String

    Private stateFlag As Boolean

End Class
