Public Class CatalogHolder

    ''' <summary>
    ''' Wraps a single CatalogIndex reference.
    ''' </summary>
    Private _index As CatalogIndex

    ''' <summary>
    ''' Tells the web shop the state of a document of one of its orders (IdWeblink), as the order
    ''' entry screen does; other documents have nothing to publish.
    ''' </summary>
    Public Function PublishDocument(ByVal document As DocumentoVenta) As DocumentDispatchResult
        If document.Cabecera.IdWeblink <= 0 Then Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.NothingToDo)
        AppSettingsHolder.Instancia.SyncClients.NotificarDocumento(document.Cabecera.IdWeblink, document.Cabecera.Serie, document.Cabecera.Numero.ToString(),
                                                                   CType(CInt(document.Cabecera.Tipo), CapaUtil.ModTiposTpv.TiposDocumento))
        Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.Done)
    End Function

End Class
