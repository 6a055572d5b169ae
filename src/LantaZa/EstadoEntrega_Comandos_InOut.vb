''' <summary>
''' What the delivery monitor's service takes and returns for one kitchen order's state
''' (CapaUtil.ClienteRESTMonitorDeEntrega, FormGestorMonitorEntrega);
''' written from its callers.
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

    ''' <summary>
    ''' A notice for the kitchen monitors (CapaDatosProcesos's SetKitchenMonitorNotice commands): its text, the
    ''' terminal and employee that send it, as the kitchen service's Aviso takes them, and the
    ''' monitors' addresses.
    ''' </summary>
    <Serializable>
    Public Class wsInputSetAvisoMonitorCocina
        Public Property Mensaje As String
        Public Property Terminal As Integer
        Public Property CodEmpleado As Integer
        Public Property NombreEmpleado As String
        Public Property Monitores As New List(Of String)
    End Class

    ''' <summary>What one monitor answered to the notice, or the error that stopped it.</summary>
    <Serializable>
    Public Class wsOutputSetAvisoMonitorCocina
        Public Property Monitor As String
        Public Property Resultado As Integer
        Public Property ErrorMessage As String
    End Class

End Namespace
