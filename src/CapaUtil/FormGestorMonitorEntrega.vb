' A modal form that shows delivery orders from a remote delivery monitor service in an
' Infragistics grid, where the user can filter them by state, group them, change their state, add
' them or delete them. Seleccionar stores the host and terminal, tests that a REST client can be
' built, and then shows the dialog. OnShown sets up the state filters and triggers the first load.
' ObtenerEstados fetches every state on a background task and rebuilds the ComandaEstado table on
' the UI thread through Invoke, while the action buttons call the REST client synchronously and
' reload afterwards. Status messages go to Label1, which TimerAvisos hides on its tick.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Public Class FormGestorMonitorEntrega

#Region "Propiedades"

    ''' <summary>
    ''' Every REST client gets this file log, so all communication with the monitor service is
    ''' recorded in one place.
    ''' </summary>
    Private mLogComunicacion As ILog
    ''' <summary>
    ''' Writes user-facing status messages into Label1.
    ''' </summary>
    Private mLogAvisos As ILog
    ''' <summary>
    ''' Terminal number sent with each new delivery created in NuevoEstadoBotonNaranja_Click.
    ''' </summary>
    Private mNumterminal As Integer

    ''' <summary>
    ''' Set only through its backing field in Seleccionar, and every REST client is built from it,
    ''' so Seleccionar must run before any server call.
    ''' </summary>
    Private ReadOnly Property HostAddress As String

    ''' <summary>
    ''' A filter button's fore color doubles as its on/off state. FiltrosBotonesNaranja_Click
    ''' compares against this value to decide whether to add or remove the button's condition.
    ''' </summary>
    Private ColorLetraFiltrado As Color = System.Drawing.Color.Blue

#End Region

#Region "Construcción"

    Public Sub New()

        InitializeComponent()

        mLogComunicacion = New LogEnFichero(zClsAplicacion.Rutas.Logs, "fGestorEntregas", "")
        mLogComunicacion.Activar()

        mLogAvisos = New LogEnLabel(Label1, True)


        '-- Cargar datos en dataset
        With DsMonitorDeEntrega.Estado
            ' Id 0 is the fallback parent row for unknown states in ObtenerEstados. The
            ' descriptions must match the text the filter conditions in OnShown match against, or
            ' those filters would hide every row.
            .AddEstadoRow(0, "NoDefinido", True)
            .AddEstadoRow(LantaZa.WebLink_Enums.EnumEstadoEntrega.PreparacionIniciada, "En Preparación", True)
            .AddEstadoRow(LantaZa.WebLink_Enums.EnumEstadoEntrega.PreparacionFinalizada, "Preparado", True)
            .AddEstadoRow(LantaZa.WebLink_Enums.EnumEstadoEntrega.Finalizada, "Entregado", True)
        End With

        '-- Configurar grid
        ConfigurarGrid()

    End Sub

    ''' <summary>
    ''' Entry point: configures the form, then blocks in ShowDialog until the user closes it.
    ''' </summary>
    Public Sub Seleccionar(Host As String, NumTerminal As Integer)

        Me._HostAddress = Host
        TimerAvisos.Interval = 15000
        mNumterminal = NumTerminal

        '-- Inicializar mensajes
        TimerAvisos.Enabled = False
        Label1.Text = ""

        '-- Test conexión
        Try
            ' The client is created and disposed at once, purely as a connection test. If
            ' construction throws, a translated message box appears and the dialog is never
            ' opened.
            Using _objClienteRestDispositivoSobremesa = New ClienteRESTMonitorDeEntrega(HostAddress, mLogComunicacion, "Monitor de Entregas")

            End Using
        Catch ex As Exception
            zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(22520), zMsgBox.EstiloBasico.Medio, 0, False) : Exit Sub
        End Try


        '-- Mostrar
        ShowDialog()

    End Sub

    Private Sub SalirBotonNaranja_Click(sender As Object, e As EventArgs) Handles SalirBotonNaranja.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The grid starts filtered to "Preparado" only, and that button is shown in the filter color.
    ''' The other two conditions are parked in their buttons' Tags so they can be toggled later.
    ''' With the Or operator a row shows if it matches any active condition; for example, with
    ''' Preparado and Entregado both on, rows in either state appear.
    ''' </summary>
    Protected Overrides Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)

        '-- Filtro
        EntregasTellaNoGrid.Rows.ColumnFilters("estado").LogicalOperator = FilterLogicalOperator.Or

        ' The same instance is both stored in the Tag and added to the filter, so a later Remove
        ' in the toggle handler finds this exact object.
        Dim filterCondition = New FilterCondition(EntregasTellaNoGrid.DisplayLayout.Bands(0).Columns("estado"), FilterComparisionOperator.Match, "Preparado")
        FiltroPreparacionBotonNaranja.Tag = New FilterCondition(EntregasTellaNoGrid.DisplayLayout.Bands(0).Columns("estado"), FilterComparisionOperator.Match, "En Preparación")
        FiltroPreparadoBotonNaranja.Tag = filterCondition
        FiltroEntregadoBotonNaranja.Tag = New FilterCondition(EntregasTellaNoGrid.DisplayLayout.Bands(0).Columns("estado"), FilterComparisionOperator.Match, "Entregado")

        EntregasTellaNoGrid.Rows.ColumnFilters("estado").FilterConditions.Add(filterCondition)

        FiltroPreparadoBotonNaranja.ForeColor = ColorLetraFiltrado

        '-- Obtener estados
        ObtenerEstados()
    End Sub

    Private Sub RefrescarBotonNaranja_Click(sender As Object, e As EventArgs) Handles RefrescarBotonNaranja.Click

        ObtenerEstados()

    End Sub

    Private Sub ObtenerEstados()

        '-- Añadir aviso
        AnyadirAvisoConTimer("Obteniendo estados del monitor de entregas")

        '-- Proceso
        Dim _objClienteRestMonitorEntrega = New ClienteRESTMonitorDeEntrega(HostAddress, mLogComunicacion, "Monitor de Entregas")
        ' The client cannot sit in a Using block because the method returns before the task ends,
        ' so it is disposed inside the continuation, once GetAllEstados has finished. A Nothing
        ' result is treated as a failed load.
        Task.Factory.StartNew(Function() _objClienteRestMonitorEntrega.GetAllEstados()).ContinueWith(Sub(t)
                                                                                                        DirectCast(_objClienteRestMonitorEntrega, IDisposable).Dispose()

                                                                                                        If t.Result IsNot Nothing Then

                                                                                                            '-- Anadir aviso
                                                                                                            Invoke(Sub()
                                                                                                                       ' Binding is suspended while the table is cleared
                                                                                                                       ' and refilled, so the grid redraws once. The table
                                                                                                                       ' is rebuilt from scratch, so rows removed on the
                                                                                                                       ' server also disappear here.
                                                                                                                       ComandaEstadoBindingSource.SuspendBinding()

                                                                                                                       '-- Recorrer estados
                                                                                                                       DsMonitorDeEntrega.ComandaEstado.Clear()

                                                                                                                       For Each actEstado In t.Result
                                                                                                                           ' An unknown state id falls back to the "NoDefinido"
                                                                                                                           ' row. For example, a state of 7 is not in the
                                                                                                                           ' table, so the row gets parent id 0 instead of
                                                                                                                           ' Nothing.
                                                                                                                           Dim filect = DsMonitorDeEntrega.Estado.FindByid(actEstado.Estado) : If filect Is Nothing Then filect = DsMonitorDeEntrega.Estado.FindByid(0)
                                                                                                                           DsMonitorDeEntrega.ComandaEstado.AddComandaEstadoRow(actEstado.Id, actEstado.NumComanda.ToString, filect, actEstado.Terminal, actEstado.NumComanda)
                                                                                                                       Next

                                                                                                                       ComandaEstadoBindingSource.ResumeBinding()
                                                                                                                       mLogAvisos.AnyadirMensaje("Comandas de entrega cargadas")
                                                                                                                   End Sub)

                                                                                                        Else
                                                                                                            Invoke(Sub() AnyadirAvisoConTimer("ERROR: Obteniendo estados del monitor de entregas"))
                                                                                                        End If


                                                                                                    End Sub)

    End Sub

    ''' <summary>
    ''' Turning the timer off and on restarts its countdown. A new message therefore stays for the
    ''' full interval, 15000 ms as set in Seleccionar, counted from the latest call.
    ''' </summary>
    Private Sub AnyadirAvisoConTimer(msg As String)
        mLogAvisos.Activar()
        mLogAvisos.AnyadirMensaje(msg)
        TimerAvisos.Enabled = False
        TimerAvisos.Enabled = True
    End Sub

    Private Sub TimerAvisos_Tick(sender As Object, e As EventArgs) Handles TimerAvisos.Tick

        Label1.Visible = False

    End Sub

    ''' <summary>
    ''' The group-by box is hidden and group expansion is disabled, so grouping can only be switched
    ''' through BtnAgrupar. Groups always open expanded, and their captions show only the value.
    ''' </summary>
    Private Sub ConfigurarGrid()

        EntregasTellaNoGrid.DisplayLayout.GroupByBox.Hidden = True
        With EntregasTellaNoGrid.DisplayLayout
            .Override.GroupByRowExpansionStyle = GroupByRowExpansionStyle.Disabled
            .Override.GroupByRowInitialExpansionState = GroupByRowInitialExpansionState.Expanded
            .Override.GroupByRowDescriptionMask = "[value]"
            .Override.AllowGroupBy = DefaultableBoolean.True
        End With

    End Sub

    ''' <summary>
    ''' The entered number is range-checked before the cancel flag is looked at. Values outside 0 to
    ''' 99999, for example 100000, are rejected with a message.
    ''' </summary>
    Private Sub NuevoEstadoBotonNaranja_Click(sender As Object, e As EventArgs) Handles NuevoEstadoBotonNaranja.Click

        '-- Numero comanda
        Dim cancelado As Boolean = True

        '-- Proceso
        Dim numComandaStr As Decimal
        Using FormVentanitaConNumericUpDow = New FormTecladoNumerico()
            FormVentanitaConNumericUpDow.Seleccionar(numComandaStr, cancelado, "", "Número", False, True, "", ChrW(0), "", False)
        End Using


        '-- Comprobar
        If (numComandaStr < 0 Or numComandaStr > 99999) Then AnyadirAvisoConTimer("Número insertado incorrecto") : Exit Sub

        '-- Anyadir o cancelado
        If Not cancelado Then

            '-- Anyadir
            AnyadirAvisoConTimer("Anyadiendo nueva entrega")
            Using _objClienteRestCocina = New ClienteRESTMonitorDeEntrega(HostAddress, mLogComunicacion, "Monitor Entregas")
                ' The new delivery gets a fresh Guid, this form's terminal and the
                ' PreparacionIniciada state. The list reloads only on success.
                If _objClienteRestCocina.SetEstado(New LantaZa.EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega(Guid.NewGuid(), mNumterminal, CInt(numComandaStr), LantaZa.WebLink_Enums.EnumEstadoEntrega.PreparacionIniciada)) Then
                    ObtenerEstados()
                    AnyadirAvisoConTimer("Nueva entrega anyadida")
                Else
                    AnyadirAvisoConTimer("Nueva entrega NO REALIZADA")
                End If
            End Using

        End If

    End Sub

    Private Sub ScrollUpBotonNaranja_Click(sender As Object, e As EventArgs) Handles ScrollUpBotonNaranja.Click
        EntregasTellaNoGrid.ActiveRowScrollRegion.Scroll(RowScrollAction.LineUp)
    End Sub

    Private Sub ScrollDownBotonNaranja_Click(sender As Object, e As EventArgs) Handles ScrollDownBotonNaranja.Click
        EntregasTellaNoGrid.ActiveRowScrollRegion.Scroll(RowScrollAction.LineDown)
    End Sub


    ''' <summary>
    ''' Whether any sorted column exists decides the toggle. Adding "estado" as a group-by sort
    ''' switches the grid to grouped view, and clearing the sorted columns returns it to a flat
    ''' list. Any other sorted column also counts as grouped, so the next click clears it.
    ''' </summary>
    Private Sub BtnAgrupar_Click(sender As Object, e As EventArgs) Handles BtnAgrupar.Click

        With EntregasTellaNoGrid.DisplayLayout

            If .Bands(0).SortedColumns.Count = 0 Then
                .Bands(0).SortedColumns.Add("estado", False, True)
                .ViewStyleBand = ViewStyleBand.OutlookGroupBy
            Else
                .ViewStyleBand = ViewStyleBand.Vertical
                .Bands(0).SortedColumns.Clear()
            End If

            .RowScrollRegions(0).Scroll(RowScrollAction.Top)

        End With

    End Sub

    ''' <summary>
    ''' Shared by the three filter buttons: each toggles its own Tag condition on or off and updates
    ''' its color to match. Because conditions are Or-combined, switching all three off removes the
    ''' filtering entirely.
    ''' </summary>
    Private Sub FiltrosBotonesNaranja_Click(sender As Object, e As EventArgs) Handles FiltroPreparacionBotonNaranja.Click, FiltroPreparadoBotonNaranja.Click, FiltroEntregadoBotonNaranja.Click

        Dim fb = CType(sender, CapaRecursos.BotonNaranja)
        Dim filterCondition = CType(fb.Tag, FilterCondition)

        If fb.ForeColor = ColorLetraFiltrado Then
            fb.ForeColor = System.Drawing.Color.Black
            EntregasTellaNoGrid.Rows.ColumnFilters("estado").FilterConditions.Remove(filterCondition)
        Else
            fb.ForeColor = ColorLetraFiltrado
            EntregasTellaNoGrid.Rows.ColumnFilters("estado").FilterConditions.Add(filterCondition)
        End If

        EntregasTellaNoGrid.ActiveRowScrollRegion.Scroll(RowScrollAction.Top)

    End Sub

    Private Sub EntregasTellaNoGrid_AfterRowActivate(sender As Object, e As EventArgs) Handles EntregasTellaNoGrid.AfterRowActivate

        ' State and delete actions are only meaningful on a data row, so they are disabled when
        ' nothing is active or a group header is selected.
        OpcionesSeleccionFlowLayoutPanel.Enabled = EntregasTellaNoGrid.ActiveRow IsNot Nothing AndAlso Not EntregasTellaNoGrid.ActiveRow.IsGroupByRow
        EntregadoBotonNaranja.Enabled = OpcionesSeleccionFlowLayoutPanel.Enabled

    End Sub

    Private Sub EnPreparacionBotonNaranja_Click(sender As Object, e As EventArgs) Handles EnPreparacionBotonNaranja.Click

        SetEstado(LantaZa.WebLink_Enums.EnumEstadoEntrega.PreparacionIniciada)

    End Sub

    ''' <summary>
    ''' Does nothing if the row already has the requested state. On success the local row is updated
    ''' at once, before ObtenerEstados reloads from the server in the background. If the state id
    ''' has no description, the messages use an empty name.
    ''' </summary>
    Private Sub SetEstado(estadoSeleccionado As LantaZa.WebLink_Enums.EnumEstadoEntrega)

        '-- Ver seleccion
        If EntregasTellaNoGrid.ActiveRow Is Nothing OrElse EntregasTellaNoGrid.ActiveRow.IsGroupByRow Then
            AnyadirAvisoConTimer("Seleccione una entrega") : Exit Sub
        End If

        '-- Proceso
        Using clienteRest = New ClienteRESTMonitorDeEntrega(HostAddress, mLogComunicacion, "Monitor de entregas")
            Dim rw = CType(EntregasTellaNoGrid.DataRowDeLinea(EntregasTellaNoGrid.ActiveRow), DsMonitorDeEntrega.ComandaEstadoRow)
            If rw.estado <> estadoSeleccionado Then

                Dim nombreEstado = Me.DsMonitorDeEntrega.Estado.FindByid(estadoSeleccionado)?.descripcion
                AnyadirAvisoConTimer($"Cambiando el estado para '{rw.numComandaCocina}' a '{If(nombreEstado, "")}'")
                ' The row is sent as is, and the local state is changed only after the server
                ' accepts the change.
                If clienteRest.SetEstado(rw, estadoSeleccionado) Then
                    rw.estado = estadoSeleccionado
                    AnyadirAvisoConTimer($"Cambiado '{rw.numComandaCocina}' a '{If(nombreEstado, "")}' ")
                    ObtenerEstados()
                Else
                    AnyadirAvisoConTimer($"CAMBIO PARA '{rw.numComandaCocina}' a '{If(nombreEstado, "")}' NO REALIZADO")
                End If

            End If
        End Using

    End Sub

    Private Sub PreparadoBotonNaranja_Click(sender As Object, e As EventArgs) Handles PreparadoBotonNaranja.Click

        SetEstado(LantaZa.WebLink_Enums.EnumEstadoEntrega.PreparacionFinalizada)

    End Sub

    Private Sub EntregadoBotonNaranja_Click(sender As Object, e As EventArgs) Handles EntregadoBotonNaranja.Click

        SetEstado(LantaZa.WebLink_Enums.EnumEstadoEntrega.Finalizada)

    End Sub

    ''' <summary>
    ''' The local row is deleted only when the server confirms the deletion. There is no reload
    ''' here, so other server-side changes appear only on the next refresh.
    ''' </summary>
    Private Sub EliminarBotonNaranja_Click(sender As Object, e As EventArgs) Handles EliminarBotonNaranja.Click

        '-- Ver seleccion
        If EntregasTellaNoGrid.ActiveRow Is Nothing OrElse EntregasTellaNoGrid.ActiveRow.IsGroupByRow Then
            AnyadirAvisoConTimer("Seleccione una entrega") : Exit Sub
        End If

        '-- Proceso
        Using clienteRest = New ClienteRESTMonitorDeEntrega(HostAddress, mLogComunicacion, "Monitor de entregas")

            '-- Eliminar
            Dim _drw = CType(EntregasTellaNoGrid.DataRowDeLinea(EntregasTellaNoGrid.ActiveRow), DsMonitorDeEntrega.ComandaEstadoRow)
            AnyadirAvisoConTimer($"Eliminando '{_drw.numComandaCocina:000}'")
            If clienteRest.DeleteEstado(_drw) Then
                _drw.Delete()
            End If

        End Using

    End Sub

#End Region

    Private Sub AyudaBotonNaranja_Click(sender As Object, e As EventArgs) Handles AyudaBotonNaranja.Click

        zClsAyuda.Mostrar(10001)

    End Sub
End Class
