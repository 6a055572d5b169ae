' Two contracts for gateway results. One exposes a settable requestID and four yes/no status
' checks; the other exposes a read-only error code and message.
Namespace PasarelasPago

#Region "Interfaces"

    Public Interface IPasarelaPago_InformacionTransaccion
        Property requestID As String
        Function IsApproved() As Boolean
        Function IsCancelled() As Boolean
        Function IsDenied() As Boolean
        Function IsSettled() As Boolean
    End Interface

    Public Interface IPasarelaPago_InformacionRetornoDevolucion
        ReadOnly Property CodigoError As String
        ReadOnly Property MensajeError As String
    End Interface

#End Region

End Namespace
