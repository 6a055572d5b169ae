''' <summary>
''' Form that inherits all behaviour from CapaUtil.FormBaseVisualConPie and adds one Boolean field.
''' </summary>
Public Class CopyRecipeForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Class-level Dim makes this field Private; it starts as False.
    ''' </summary>
    Dim stateFlag As Boolean

End Class
