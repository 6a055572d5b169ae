' A destination for orders. Besides writing order header rows through IEntityWriter, it saves a
' line's display and print status for a terminal, an article quantity with its source and target
' order lines, the same with source and target documents, and the document an order was closed
' with. Each operation has a blocking form and a Task form that take the same arguments.
Imports CapaUtil.ModTiposTpv
Imports CapaDatos.DsComandas

Public Interface IOrderSink : Inherits IEntityWriter(Of Comandas_CabeceraRow)

    Sub SaveOrderLine(Estado As OrderLineBuilderBase.DisplayMode, CodigoTerminal As Integer, DetalleEstado As OrderLineBuilderBase.PrintStatus)
    Function SaveOrderLineAsync(Estado As OrderLineBuilderBase.DisplayMode, CodigoTerminal As Integer, DetalleEstado As OrderLineBuilderBase.PrintStatus) As Task

    Sub SaveOrderTotals(IdArticulo As Integer, Cantidad As Integer,
                        IdComandaOrigen As Integer, IdLineaOrigen As Integer, IdComandaDestino As Integer, IdLineaDestino As Integer)
    Function SaveOrderTotalsAsync(IdArticulo As Integer, Cantidad As Integer,
                                  IdComandaOrigen As Integer, IdLineaOrigen As Integer, IdComandaDestino As Integer, IdLineaDestino As Integer) As Task

    Sub SaveOrderHeader(IdArticulo As Integer, Cantidad As Integer,
                        IdComandaOrigen As Integer, IdLineaOrigen As Integer, IdComandaDestino As Integer, IdLineaDestino As Integer,
                        IdDocumentoOrigen As Integer, IdDocumentoDestino As Integer)
    Function SaveOrderHeaderAsync(IdArticulo As Integer, Cantidad As Integer,
                                  IdComandaOrigen As Integer, IdLineaOrigen As Integer, IdComandaDestino As Integer, IdLineaDestino As Integer,
                                  IdDocumentoOrigen As Integer, IdDocumentoDestino As Integer) As Task

    ''' <summary>
    ''' SyncClientRegistry.NotificarDocumento calls this with the weblink order id, then the series
    ''' in Etiqueta, the document number in CodigoCamarero, and the document type.
    ''' </summary>
    Sub SaveOrderDocument(IdDocumento As Integer, Etiqueta As String, CodigoCamarero As String, Tipo As TiposDocumento)
    Function SaveOrderDocumentAsync(IdDocumento As Integer, Etiqueta As String, CodigoCamarero As String, Tipo As TiposDocumento) As Task

End Interface
