''' <summary>
''' Holds the name of the hotel charges file, Cargos Hotel.txt.
''' </summary>
Public Class HotelChargeFiles

    Private Const ChargesFileName As String = "Cargos Hotel.txt"

End Class
