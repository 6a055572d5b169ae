' Carries the outcome of an Ecopaynet refund, exposing an error code and message through
' IPasarelaPago_InformacionRetornoDevolucion as read-only properties that callers cannot assign.
Namespace PasarelasPago.EcopaynetWeb.Resultados

    <Serializable>
    Public Class EcopaynetWeb_RealizarDevolucion
        Implements IPasarelaPago_InformacionRetornoDevolucion

        Private _EcopaynetRefundResult As Global.CapaDatosProcesos.EcopaynetOperations.RefundByReferenceResult

        Public ReadOnly Property CodigoError As String Implements IPasarelaPago_InformacionRetornoDevolucion.CodigoError

        Public ReadOnly Property MensajeError As String Implements IPasarelaPago_InformacionRetornoDevolucion.MensajeError

    End Class

End Namespace
