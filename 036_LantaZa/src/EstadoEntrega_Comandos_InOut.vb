''' <summary>
''' What the delivery monitor's service takes and returns for one kitchen order's state
''' (CapaUtil.ClienteRESTMonitorDeEntrega, FormGestorMonitorEntrega): no file of the first commit
''' holds it; written from its callers.
''' </summary>
Namespace EstadoEntrega_Comandos_InOut

    <Serializable>
    Public Class wsInOutEstadoVisualEntrega
        Public Property Id As Guid
        Public Property Terminal As Decimal
        Public Property NumComanda As Decimal
        Public Property Estado As WebLink_Enums.EnumEstadoEntrega

        Public Sub New()
        End Sub

        Public Sub New(id As Guid, terminal As Decimal, numComanda As Decimal, estado As WebLink_Enums.EnumEstadoEntrega)
            Me.Id = id
            Me.Terminal = terminal
            Me.NumComanda = numComanda
            Me.Estado = estado
        End Sub
    End Class

End Namespace
