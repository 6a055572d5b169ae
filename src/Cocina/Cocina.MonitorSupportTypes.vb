Imports CapaUtil
Imports CapaDatosCocina

' Types the kitchen display's files name, written from
' their callers in FormMonitorCocina.

''' <summary>
''' An order's key on the monitor (terminal and kitchen order number), for the pinned orders.
''' </summary>
Friend Structure IdComanda
    Public ReadOnly Terminal As Decimal
    Public ReadOnly NumeroComanda As Decimal

    Public Sub New(terminal As Decimal, numeroComanda As Decimal)
        Me.Terminal = terminal
        Me.NumeroComanda = numeroComanda
    End Sub
End Structure

''' <summary>
''' The delivery monitor as the kitchen display uses it: when active, it tells the delivery
''' monitor (CapaUtil.ClienteRESTMonitorDeEntrega) that an order of an enabled type (bar, table,
''' home delivery) started or finished its preparation. An order of a type not sent, or an
''' inactive wrapper, counts as done. A failed send gives False.
''' </summary>
Public Class ClienteMonitorDeEntregaWrapper
    Private ReadOnly mCliente As ClienteRESTMonitorDeEntrega
    Private ReadOnly mBarra As Boolean
    Private ReadOnly mMesas As Boolean
    Private ReadOnly mSDO As Boolean

    Public Property Activo As Boolean

    Public Sub New(direccion As String, log As ILog, activa As Boolean, comandasBarra As Boolean, comandasMesas As Boolean, comandasSDO As Boolean)
        If Not String.IsNullOrEmpty(direccion) Then mCliente = New ClienteRESTMonitorDeEntrega(direccion, log, "")
        Activo = activa AndAlso mCliente IsNot Nothing
        mBarra = comandasBarra
        mMesas = comandasMesas
        mSDO = comandasSDO
    End Sub

    Private Function SeEnvia(tipo As ClsMonitorCocina.TipoComandaMostrada) As Boolean
        Select Case tipo
            Case ClsMonitorCocina.TipoComandaMostrada.Barra
                Return mBarra
            Case ClsMonitorCocina.TipoComandaMostrada.Mesa
                Return mMesas
            Case ClsMonitorCocina.TipoComandaMostrada.ServicioADomicilio
                Return mSDO
        End Select
        Return False
    End Function

    Public Function ComandaAnyadida(dr As DsMonitorCocina.CabeceraComandaRow) As Boolean
        If Not Activo OrElse Not SeEnvia(CType(CInt(dr.Tipo_Comanda), ClsMonitorCocina.TipoComandaMostrada)) Then Return True
        Return mCliente.SetEstado(dr.Num_Comanda, dr.Terminal, LantaZa.WebLink_Enums.EnumEstadoEntrega.PreparacionIniciada)
    End Function

    Public Function ComandaFinalizada(terminal As Decimal, numComanda As Decimal, tipo As ClsMonitorCocina.TipoComandaMostrada) As Boolean
        If Not Activo OrElse Not SeEnvia(tipo) Then Return True
        Return mCliente.SetEstado(numComanda, terminal, LantaZa.WebLink_Enums.EnumEstadoEntrega.PreparacionFinalizada)
    End Function
End Class

''' <summary>
''' The unread notices (AvisoDeComanda rows not yet read), on the same screen as the read ones.
''' A notice added raises Avisos on the thread that built the viewer; closing the viewer marks the
''' notices shown as read.
''' </summary>
Public Class FormVisorAvisos
    Inherits FormAvisosLeidos

    Public Event Avisos()

    Private WithEvents mDtAvisos As DsMonitorCocina.AvisoDeComandaDataTable
    Private ReadOnly mContexto As Threading.SynchronizationContext = Threading.SynchronizationContext.Current

    Public Sub AsignarDatos(dtAvisos As DsMonitorCocina.AvisoDeComandaDataTable)
        mDtAvisos = dtAvisos
        AsingarDatos(dtAvisos)
        AvisoDeComandaBindingSource.Filter = "Leido = False"
    End Sub

    Private Sub mDtAvisos_AvisoDeComandaRowChanged(sender As Object, e As DsMonitorCocina.AvisoDeComandaRowChangeEvent) Handles mDtAvisos.AvisoDeComandaRowChanged
        If e.Action <> DataRowAction.Add Then Return
        If mContexto Is Nothing Then
            RaiseEvent Avisos()
        Else
            mContexto.Post(Sub(o) RaiseEvent Avisos(), Nothing)
        End If
    End Sub

    Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
        For Each dr As DsMonitorCocina.AvisoDeComandaRow In mDtAvisos.Select("Leido = False")
            dr.Leido = True
        Next
        DialogResult = DialogResult.OK
        MyBase.OnFormClosed(e)
    End Sub
End Class

''' <summary>
''' The log window's calls queued on its own thread.
''' </summary>
Friend Delegate Sub DMensaje()

''' <summary>
''' The help topics of the kitchen display.
''' </summary>
Friend Enum AyudaId
    AreaCocina = 1
End Enum

''' <summary>
''' Sets up the kitchen display's help (CapaUtil.zClsAyuda). The help file and its topics' keys are
''' not among the files, so no topic has a key and the help shows nothing.
''' </summary>
Friend Class ClsAyudaDefinir
    Public Shared Sub Inicializar()
        zClsAyuda.DameReferenciaKeys()
    End Sub
End Class
