' Serializable data type pairing a decimal code with a description.
Namespace WebLink_Comandos_InOut
<Serializable>
Public Class AlergenoDataType
    Public Property Codigo As Decimal
    Public Property Descripcion As String

End Class
End Namespace
