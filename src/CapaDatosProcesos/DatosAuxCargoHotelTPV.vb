''' <summary>
''' Serializable holder for one flag, CargarEnAgencia, on a hotel charge.
''' </summary>
<System.Serializable()>
Public Class DatosAuxCargoHotelTPV
    Public Property CargarEnAgencia As Boolean
End Class
