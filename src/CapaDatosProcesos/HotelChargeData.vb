''' <summary>
''' Holds a hotel charge's id, account, guest, description, quantity, date, terminal, document, user
''' and integer state, with a public room number.
''' </summary>
Public Class HotelChargeData

    Private chargeId As Integer
    Private accountCode As String
    Private guestName As String
    Private description As String
    Private quantity As Integer
    Private chargeDate As DateTime
    Private terminalId As Integer
    Private documentNumber As String
    Private userName As String
    Private state As Integer

    Public Property RoomNumber As String

End Class
