''' <summary>
''' Declares a public class with an empty body that adds no members or behavior.
''' </summary>
Public Class ConfigTraspasoHotelHestiaForm

End Class
