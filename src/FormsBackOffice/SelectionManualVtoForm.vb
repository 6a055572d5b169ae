' Declares private per-instance state fields for the form.
Partial Class SelectionManualVtoForm

    ''' <summary>
    ''' WithEvents lets Handles clauses subscribe to this object's events.
    ''' </summary>
    Private WithEvents Foco As CapaUtil.zClsFoco
    Private DiferenciaLiquidacion As Decimal
    Private dtVistaRemesa As CapaDatos_Gestion.DsFacturasGestion.VistaSeleccionManualVtoDataTable
    Private PrimeraCaptura As Boolean
    Private mSerie As Integer

End Class
