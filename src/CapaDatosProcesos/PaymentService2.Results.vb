Imports CapaDatosProcesos.Gestores_Resultados_PasarelasPago

''' <summary>
''' The answer to starting a payment at a web gateway: Correcto with the gateway's transaction
''' data, one of the refusals below, or the code of the step that refused it (the payment method,
''' the order or its saving), passed on unchanged. The refusals of this service start at 100 so
''' they never take a code passed on.
''' </summary>
Public Class StartTransactionCommand

    Public Enum StartTransactionStep As Integer
        Correcto = 0
        ErrorInterno = 100
        ErrorDatos = 101
        NoProcesaPorUnaComandaEnImporteCero = 102
        ComandaNoAceptada = 103
        Cancelado = 104
        PasarelaDeUsoNoConfigurada = 105
        PasarelaNoEncontrada = 106
    End Enum

    Private ReadOnly _datos As ResultadoIniciarTransaccion

    Public ReadOnly Property Codigo As StartTransactionStep

    Public Sub New(ByVal codigo As StartTransactionStep)
        Me.Codigo = codigo
    End Sub

    ''' <summary>A refusal code of another step, passed on as it is.</summary>
    Public Sub New(ByVal codigo As Integer)
        Me.Codigo = CType(codigo, StartTransactionStep)
    End Sub

    Public Sub New(ByVal datos As ResultadoIniciarTransaccion)
        Codigo = If(datos Is Nothing, StartTransactionStep.ErrorInterno, StartTransactionStep.Correcto)
        _datos = datos
    End Sub

    ''' <summary>
    ''' A copy of the transaction data (its parameters are the same dictionary); Nothing when the
    ''' start was refused.
    ''' </summary>
    Public Function ShallowCopy() As ResultadoIniciarTransaccion
        If _datos Is Nothing Then Return Nothing
        Return New ResultadoIniciarTransaccion With {
            .PaymentGateway = _datos.PaymentGateway,
            .RequestID = _datos.RequestID,
            .SessionUUID = _datos.SessionUUID,
            .TransactionURL = _datos.TransactionURL,
            .TransactionType = _datos.TransactionType,
            .TransactionMethod = _datos.TransactionMethod,
            .TransactionParameters = _datos.TransactionParameters}
    End Function

End Class

''' <summary>
''' The answer to a refund (or cancellation) at a web gateway: Correcto with the gateway's answer
''' or why it could not be done.
''' </summary>
Public Class RefundCommand

    Public Enum RefundStep As Integer
        Correcto = 0
        PasarelaDeUsoNoConfigurada = 100
        NoDisponible = 101
        DatosNoEncontrados = 102
        ErrorPasarela = 103
        ConfiguracionNoEncontrada = 104
    End Enum

    Private ReadOnly _datos As ResultadoRealizarDevolucion

    Public ReadOnly Property Codigo As RefundStep

    Public Sub New(ByVal codigo As RefundStep)
        Me.Codigo = codigo
    End Sub

    Public Sub New(ByVal datos As ResultadoRealizarDevolucion)
        Codigo = If(datos Is Nothing, RefundStep.NoDisponible, RefundStep.Correcto)
        _datos = datos
    End Sub

    ''' <summary>The gateway's answer (Nothing when the refund was refused before reaching it).</summary>
    Public Function ShallowCopy() As ResultadoRealizarDevolucion
        If _datos Is Nothing Then Return Nothing
        Return New ResultadoRealizarDevolucion With {
            .PaymentGateway = _datos.PaymentGateway,
            .RequestID = _datos.RequestID,
            .Ammount = _datos.Ammount,
            .Success = _datos.Success,
            .PaymentCancelled = _datos.PaymentCancelled}
    End Function

End Class

''' <summary>
''' The web payment gateways' service. Its body (PaymentService2.vb) is left out of the build (see
''' the README): the four gateway clients and their configuration readers that it calls are in no file.
''' </summary>
Partial Public Class PaymentService2
End Class
