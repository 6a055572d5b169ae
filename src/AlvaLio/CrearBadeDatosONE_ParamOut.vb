''' <summary>
''' Result object holding one Long value, NumeroBDGenerado, for the caller.
''' </summary>
Public Class CrearBadeDatosONE_ParamOut
    Public Property NumeroBDGenerado As Long

End Class
