''' <summary>
''' The track of a card as the card reader types it: digits, ending with the card's kind (one
''' digit, TarjetasPrepago.Tipo) and number (six digits, TarjetasPrepago.Numero). A track that
''' starts with this establishment's local code is one of its prepaid cards.
''' </summary>
Public Class PrepaidCardTrack

    Public LocalCode As String = ""
    Public PaymentType As PaymentTypeCode.Code
    Public CardKind As CapaDatosProcesos.CardPaymentService.CardTransactionState
    Public Number As Integer

    ''' <summary>
    ''' False when the text is no card track.
    ''' </summary>
    Public Function Decode(ByVal Texto As String) As Boolean
        Texto = Texto.Trim()
        If Texto.Length < 7 OrElse Not Texto.All(AddressOf Char.IsDigit) Then Return False
        CardKind = CType(CInt(Texto.Substring(Texto.Length - 7, 1)), CapaDatosProcesos.CardPaymentService.CardTransactionState)
        Number = CInt(Texto.Substring(Texto.Length - 6))
        PaymentType = If(Texto.Length > 7 AndAlso LocalCode <> "" AndAlso Texto.StartsWith(LocalCode), PaymentTypeCode.Code.PrepaidCard, PaymentTypeCode.Code.Other)
        Return True
    End Function

End Class
