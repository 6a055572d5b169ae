Imports CapaUtil

Partial Public Class OrderSyncRelay : Implements IOrderSink

    Private _log As ILog
    ''' <summary>
    ''' The connection through which Grabar sends the header rows to the database.
    ''' </summary>
    Private _session As SessionContext

    ''' <summary>
    ''' Disabled is 0, so an unset SyncMode reads as Disabled.
    ''' </summary>
    Private Enum SyncMode
        Disabled = 0
        Enabled = 1
        Debug = 2
    End Enum

    ''' <summary>
    ''' Set to Enabled by the constructor and never changed in this class; Anotar writes for Enabled
    ''' and Debug alike and skips only Disabled.
    ''' </summary>
    Private _modo As SyncMode

    ''' <summary>
    ''' A relay writing through the active connection; every notification goes to its log.
    ''' </summary>
    Public Sub New()
        ' Created by the relay itself and exposed through Log, so callers read the notes after
        ' making their calls.
        _log = New LogEnListOfString
        _session = New SessionContext
        _modo = SyncMode.Enabled
    End Sub

    ''' <summary>
    ''' Returns the same ILog instance for the relay's whole lifetime.
    ''' </summary>
    Public ReadOnly Property Log As ILog
        Get
            Return _log
        End Get
    End Property

    Private Sub Anotar(ByVal formato As String, ParamArray args() As Object)
        ' Passes formato and args to the log's AnyadirMensaje; when the mode is Disabled nothing
        ' is kept, including database errors from Grabar.
        If _modo <> SyncMode.Disabled Then _log.AnyadirMensaje(formato, args)
    End Sub

    ''' <summary>
    ''' Only notes the line in the log; nothing is written to the database.
    ''' </summary>
    Public Sub SaveOrderLine(Estado As OrderLineBuilderBase.DisplayMode, CodigoTerminal As Integer, DetalleEstado As OrderLineBuilderBase.PrintStatus) Implements IOrderSink.SaveOrderLine
        Anotar("Línea de comanda: terminal {0}, estado {1} ({2})", CodigoTerminal, Estado, DetalleEstado)
    End Sub

    Public Function SaveOrderLineAsync(Estado As OrderLineBuilderBase.DisplayMode, CodigoTerminal As Integer, DetalleEstado As OrderLineBuilderBase.PrintStatus) As Task Implements IOrderSink.SaveOrderLineAsync
        ' Each Async member runs its synchronous twin on the thread pool with Task.Run. An
        ' exception inside surfaces only when the returned Task is awaited or waited on, and calls
        ' started together may reach the log in any order.
        Return Task.Run(Sub() SaveOrderLine(Estado, CodigoTerminal, DetalleEstado))
    End Function

    ''' <summary>
    ''' A move between two orders (weblink ids, salons, tables).
    ''' </summary>
    Public Sub SaveOrderTotals(IdArticulo As Integer, Cantidad As Integer, IdComandaOrigen As Integer, IdLineaOrigen As Integer, IdComandaDestino As Integer, IdLineaDestino As Integer) Implements IOrderSink.SaveOrderTotals
        ' Arguments fill the placeholders by position: (1, 2, 3, 4, 5, 6) gives "Traspaso de
        ' comanda 1 a 2 (salón 3 a 4, mesa 5 a 6)".
        Anotar("Traspaso de comanda {0} a {1} (salón {2} a {3}, mesa {4} a {5})", IdArticulo, Cantidad, IdComandaOrigen, IdLineaOrigen, IdComandaDestino, IdLineaDestino)
    End Sub

    Public Function SaveOrderTotalsAsync(IdArticulo As Integer, Cantidad As Integer, IdComandaOrigen As Integer, IdLineaOrigen As Integer, IdComandaDestino As Integer, IdLineaDestino As Integer) As Task Implements IOrderSink.SaveOrderTotalsAsync
        Return Task.Run(Sub() SaveOrderTotals(IdArticulo, Cantidad, IdComandaOrigen, IdLineaOrigen, IdComandaDestino, IdLineaDestino))
    End Function

    ''' <summary>
    ''' A line moved between two orders: as SaveOrderTotals, plus the line in each order.
    ''' </summary>
    Public Sub SaveOrderHeader(IdArticulo As Integer, Cantidad As Integer, IdComandaOrigen As Integer, IdLineaOrigen As Integer, IdComandaDestino As Integer, IdLineaDestino As Integer,
                               IdDocumentoOrigen As Integer, IdDocumentoDestino As Integer) Implements IOrderSink.SaveOrderHeader
        ' The last two arguments take {6} and {7}: with (1, 2, 3, 4, 5, 6, 7, 8) the text starts
        ' "Traspaso de la línea 7 de la comanda 1 a la línea 8 de 2".
        Anotar("Traspaso de la línea {6} de la comanda {0} a la línea {7} de {1} (salón {2} a {3}, mesa {4} a {5})", IdArticulo, Cantidad, IdComandaOrigen, IdLineaOrigen, IdComandaDestino, IdLineaDestino, IdDocumentoOrigen, IdDocumentoDestino)
    End Sub

    Public Function SaveOrderHeaderAsync(IdArticulo As Integer, Cantidad As Integer, IdComandaOrigen As Integer, IdLineaOrigen As Integer, IdComandaDestino As Integer, IdLineaDestino As Integer,
                                         IdDocumentoOrigen As Integer, IdDocumentoDestino As Integer) As Task Implements IOrderSink.SaveOrderHeaderAsync
        Return Task.Run(Sub() SaveOrderHeader(IdArticulo, Cantidad, IdComandaOrigen, IdLineaOrigen, IdComandaDestino, IdLineaDestino, IdDocumentoOrigen, IdDocumentoDestino))
    End Function

    ''' <summary>
    ''' The document a weblink order was closed with (its id, series, number and type).
    ''' </summary>
    Public Sub SaveOrderDocument(IdDocumento As Integer, Etiqueta As String, CodigoCamarero As String, Tipo As ModTiposTpv.TiposDocumento) Implements IOrderSink.SaveOrderDocument
        ' Placeholder {3} puts Tipo before {1}/{2}. SyncClientRegistry.NotificarDocumento passes
        ' the weblink id, series and number, so weblink 7, series "A" and number "15" read
        ' "Comanda 7 cerrada con", then the Tipo name, then "A/15".
        Anotar("Comanda {0} cerrada con {3} {1}/{2}", IdDocumento, Etiqueta, CodigoCamarero, Tipo)
    End Sub

    Public Function SaveOrderDocumentAsync(IdDocumento As Integer, Etiqueta As String, CodigoCamarero As String, Tipo As ModTiposTpv.TiposDocumento) As Task Implements IOrderSink.SaveOrderDocumentAsync
        Return Task.Run(Sub() SaveOrderDocument(IdDocumento, Etiqueta, CodigoCamarero, Tipo))
    End Function

    ''' <summary>
    ''' Writes order headers to Comandas_Cabecera with the given row state; the database's message goes
    ''' to the log.
    ''' </summary>
    Private Sub Grabar(entidades As IEnumerable(Of CapaDatos.DsComandas.Comandas_CabeceraRow), estado As DataRowState)
        ' A fresh table leaves the caller's rows untouched: ImportRow copies values and row state
        ' into it, so the state forced below applies only to the copies.
        Dim Tabla As New CapaDatos.DsComandas.Comandas_CabeceraDataTable
        For Each entidad As CapaDatos.DsComandas.Comandas_CabeceraRow In entidades
            Tabla.ImportRow(entidad)
            ' ImportRow appends, so the copy just made is always the last row.
            Dim Fila As DataRow = Tabla.Rows(Tabla.Rows.Count - 1)
            ' Resets the copy to Unchanged first, because SetAdded and SetModified accept only
            ' Unchanged rows, and Delete on an Added row would remove it outright instead of
            ' marking it deleted.
            Fila.AcceptChanges()
            ' Any other estado leaves the copy Unchanged, so it carries no change to write.
            Select Case estado
                Case DataRowState.Added : Fila.SetAdded()
                Case DataRowState.Modified : Fila.SetModified()
                Case DataRowState.Deleted : Fila.Delete()
            End Select
        Next
        ' All rows go in one DatosTrans call; an empty range still makes that call, with an empty
        ' table.
        Dim Resultado As SessionContext.SessionEntry = _session.DatosTrans(Tabla)
        ' A failure only reaches the log: Insert, Update, Delete and their range forms return
        ' normally either way, so callers see errors only by reading Log.
        If Resultado.ErrorCode <> 0 Then Anotar(Resultado.MensajeError)
    End Sub

    Public Sub Insert(entidad As CapaDatos.DsComandas.Comandas_CabeceraRow) Implements IEntityWriter(Of CapaDatos.DsComandas.Comandas_CabeceraRow).Insert
        ' A single row is wrapped in a one-element array so the single and range forms share
        ' Grabar.
        Grabar({entidad}, DataRowState.Added)
    End Sub

    Public Function InsertAsync(entidad As CapaDatos.DsComandas.Comandas_CabeceraRow) As Task Implements IEntityWriter(Of CapaDatos.DsComandas.Comandas_CabeceraRow).InsertAsync
        Return Task.Run(Sub() Insert(entidad))
    End Function

    Public Sub InsertRange(entidades As IEnumerable(Of CapaDatos.DsComandas.Comandas_CabeceraRow)) Implements IEntityWriter(Of CapaDatos.DsComandas.Comandas_CabeceraRow).InsertRange
        Grabar(entidades, DataRowState.Added)
    End Sub

    Public Function InsertRangeAsync(entidades As IEnumerable(Of CapaDatos.DsComandas.Comandas_CabeceraRow)) As Task Implements IEntityWriter(Of CapaDatos.DsComandas.Comandas_CabeceraRow).InsertRangeAsync
        Return Task.Run(Sub() InsertRange(entidades))
    End Function

    Public Sub Update(entidad As CapaDatos.DsComandas.Comandas_CabeceraRow) Implements IEntityWriter(Of CapaDatos.DsComandas.Comandas_CabeceraRow).Update
        Grabar({entidad}, DataRowState.Modified)
    End Sub

    Public Function UpdateAsync(entidad As CapaDatos.DsComandas.Comandas_CabeceraRow) As Task Implements IEntityWriter(Of CapaDatos.DsComandas.Comandas_CabeceraRow).UpdateAsync
        Return Task.Run(Sub() Update(entidad))
    End Function

    Public Sub UpdateRange(entidades As IEnumerable(Of CapaDatos.DsComandas.Comandas_CabeceraRow)) Implements IEntityWriter(Of CapaDatos.DsComandas.Comandas_CabeceraRow).UpdateRange
        Grabar(entidades, DataRowState.Modified)
    End Sub

    Public Function UpdateRangeAsync(entidades As IEnumerable(Of CapaDatos.DsComandas.Comandas_CabeceraRow)) As Task Implements IEntityWriter(Of CapaDatos.DsComandas.Comandas_CabeceraRow).UpdateRangeAsync
        Return Task.Run(Sub() UpdateRange(entidades))
    End Function

    Public Sub Delete(entidad As CapaDatos.DsComandas.Comandas_CabeceraRow) Implements IEntityWriter(Of CapaDatos.DsComandas.Comandas_CabeceraRow).Delete
        Grabar({entidad}, DataRowState.Deleted)
    End Sub

    Public Function DeleteAsync(entidad As CapaDatos.DsComandas.Comandas_CabeceraRow) As Task Implements IEntityWriter(Of CapaDatos.DsComandas.Comandas_CabeceraRow).DeleteAsync
        Return Task.Run(Sub() Delete(entidad))
    End Function

    Public Sub DeleteRange(entidades As IEnumerable(Of CapaDatos.DsComandas.Comandas_CabeceraRow)) Implements IEntityWriter(Of CapaDatos.DsComandas.Comandas_CabeceraRow).DeleteRange
        Grabar(entidades, DataRowState.Deleted)
    End Sub

    Public Function DeleteRangeAsync(entidades As IEnumerable(Of CapaDatos.DsComandas.Comandas_CabeceraRow)) As Task Implements IEntityWriter(Of CapaDatos.DsComandas.Comandas_CabeceraRow).DeleteRangeAsync
        Return Task.Run(Sub() DeleteRange(entidades))
    End Function

End Class
