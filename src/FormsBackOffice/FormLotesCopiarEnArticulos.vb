''' <summary>
''' Holds a CapaUtil.zClsFoco field, two Decimal values and one Boolean flag.
''' </summary>
Public Class FormLotesCopiarEnArticulos
    Dim focusManager As CapaUtil.zClsFoco
    Dim decimalValue1 As Decimal
    Dim decimalValue2 As Decimal
    Dim stateFlag As Boolean
End Class
