' Adds three private fields to this partial form class: a DataTable, a Boolean and a Decimal.
Imports CapaRecursos
Imports CapaUtil
Imports CapaRecursos.BotonNaranja
Imports CapaDatos
Imports CapaDatosProcesos

Partial Public Class InvoicingForm

    Private DtFacturas As DataTable
    Private EsReintegro As Boolean
    Private ImporteAcumulado As Decimal

End Class
