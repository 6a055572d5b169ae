' Declares a form built on the shared footer base form, with fields holding an order table, an
' order code and a series.
Imports CapaDatos
Imports CapaUtil.Ficheros
Imports CapaUtil
Imports FormsBasicos

Imports CapaRecursos
Imports CapaDatos_Gestion

Public Class OrderToDeliveryTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Starts as False, since Visual Basic initialises Boolean fields that way.
    ''' </summary>
    Dim HayDatos As Boolean
    Dim focus As zClsFoco
    Private DsTraspasos As DsTraspasosGestion.DsPedidoDataTable
    Private Cod_Pedido As String
    Private Serie As String
End Class
