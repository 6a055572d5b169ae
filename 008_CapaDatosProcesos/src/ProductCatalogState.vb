Public Class ProductCatalogState

    ''' <summary>
    ''' Holds an index and a store registry, each Nothing until assigned.
    ''' </summary>
    Private _index As CatalogIndex
    Private _stores As StoreRegistry

    ''' <summary>
    ''' Prints a saved document with its series' invoice design, as the order entry screen does;
    ''' its number of prints goes up. A series without a design has nothing to print.
    ''' </summary>
    Public Function PrintDocument(ByVal document As DocumentoVenta, ByVal terminal As Decimal) As DocumentDispatchResult
        Dim serie As CapaDatos.DsSeriesTpv.SeriesTpvRow = FiscalRegistry.LeerSerieFiltrada(document.Cabecera.Serie)
        If serie Is Nothing OrElse serie.IsNull("Diseno_Facturas") OrElse serie.Diseno_Facturas.Trim() = "" Then
            Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.NothingToDo)
        End If
        Dim impresion As CapaUtil.zClsImpresion = CapaUtil.zClsImpresion.CargarDisenyoDesdeXML(serie.Diseno_Facturas.Trim())
        If impresion Is Nothing Then Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.Failed, serie.Diseno_Facturas)
        Dim resultado As String = impresion.ImprimirDisenyo(False, document.Cabecera.Table.DataSet, document.Cabecera.Table)
        If resultado <> "" Then Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.Failed, resultado)
        document.Cabecera.Num_Impresiones += 1
        Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.Done)
    End Function

    ''' <summary>
    ''' E-mails a saved document to the given address. No file renders a document for mail, so
    ''' with an address it answers NotAvailable; without one there is nothing to send.
    ''' </summary>
    Public Function SendDocument(ByVal document As DocumentoVenta, ByVal terminal As Decimal, ByVal customerDocument As SalesDocumentBase, ByVal email As String) As DocumentDispatchResult
        If String.IsNullOrWhiteSpace(email) Then Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.NothingToDo)
        Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.NotAvailable)
    End Function

End Class
