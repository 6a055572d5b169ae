' Carries the outcome of a MultiSafePay refund, exposing its error code and message read-only
' through IPasarelaPago_InformacionRetornoDevolucion.
Namespace PasarelasPago.MultiSafePayWeb.Resultados

    <Serializable>
    Public Class MultiSafePayWeb_RealizarDevolucion
        Implements IPasarelaPago_InformacionRetornoDevolucion

        Public ReadOnly Property CodigoError As String Implements IPasarelaPago_InformacionRetornoDevolucion.CodigoError

        Public ReadOnly Property MensajeError As String Implements IPasarelaPago_InformacionRetornoDevolucion.MensajeError

    End Class

End Namespace
