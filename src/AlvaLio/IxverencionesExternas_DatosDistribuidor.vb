''' <summary>
''' Contact details of a distributor; every field starts as an empty string rather than Nothing.
''' </summary>
Public Class IxverencionesExternas_DatosDistribuidor

    Public Property Nombre As String = String.Empty
    Public Property EmailContacto As String = String.Empty
    Public Property PersonaContacto As String = String.Empty
    Public Property Telefono As String = String.Empty

End Class
