' Holds per-instance state for one part of a partial form: gateway and order references, a
' collected total, date bounds, payment tables and gateway descriptions.
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatos_Gestion

Partial Public Class PaymentGatewayHistoryForm

    Private TicketFactBonificado As PaymentGatewayManager
    Private LineaBonificacion As GatewayManager
    Private LineaTickets As OrderEntry

    Dim TotalRecaudado As Decimal
    ''' <summary>
    ''' All three start at DateTime.MinValue until they are assigned.
    ''' </summary>
    Dim FechaInicio, FechaFin, FechaFinInforme As DateTime
    Private mTablaTarjetasConfiguradas As PosTerminalConfig
    Private mTablaFormasPagoTpv As DsParametrosTpv.FormasDePagoDataTable

    Private mCargaFormularioCorrecta As Boolean

    Private listaPasarelas As List(Of PaymentGatewayManager.TipoPasarela)
    ''' <summary>
    ''' Holds at most one description per gateway type.
    ''' </summary>
    Private mdicDescripcionPasarelas As Dictionary(Of PaymentGatewayManager.TipoPasarela, String)

End Class
