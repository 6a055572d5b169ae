' Lists the configured connections in a grid and lets the user test the selected one, writing the
' progress to a log list and the outcome to the row's Probada column. The constructor binds the
' caller's table, filters it to rows with an address (and to one type when a type is given), sets
' the title, and makes the Tipo column show text and stay read-only. The test button picks a
' client from the row's TipoConexion and records True or False. The exit button commits any
' pending edit before closing, so grid changes reach the table that was passed in.
Imports CapaUtil
Imports CapaDatosCocina
Imports ClienteRESTCocina
Imports CapaRecursos

Public Class FormConexionesActivas
    Private ReadOnly mlog As ILog

    Sub New(ByVal dtConexiones As DsConfigCocina.ConexionesDataTable, TipoConex As ClsMonitorCocina.TipoConexion)

        InitializeComponent()

        ' The binding source uses the caller's table object itself, so Probada values and other
        ' edits land in that table rather than in a copy.
        ConexionesBindingSource.DataSource = dtConexiones

        Dim filtro As String = "Direccion <> ''"

        ' A type of 0 adds no type condition. With an enum value of 2, for example, the filter
        ' becomes "Direccion <> '' AND  TipoConexion = 2".
        If TipoConex <> 0 Then filtro &= String.Format(" AND  TipoConexion = {0}", CInt(TipoConex))


        Dim NombreMonitor As String
        ' An unrecognised type leaves NombreMonitor empty, so the check below keeps the designer's
        ' window title.
        Select Case TipoConex
            Case ClsMonitorCocina.TipoConexion.MensajesTPV
                NombreMonitor = "Avisos a TPV"
            Case ClsMonitorCocina.TipoConexion.MonitorEstados
                NombreMonitor = "Monitor de entrega"
            Case ClsMonitorCocina.TipoConexion.EstadosLinea
                NombreMonitor = "Enlace Estados"
            Case Else
                NombreMonitor = ""
        End Select

        If NombreMonitor.Length > 0 Then
            Me.Text = String.Format("Conexiones '{0}'", NombreMonitor)
        End If
        ConexionesBindingSource.Filter = filtro

        ' Maps the stored integers 1, 2, 4 and 8 to display text, so the Tipo column shows names
        ' instead of numbers.
        Dim TipoConexionListValues As New Infragistics.Win.ValueList
        With TipoConexionListValues
            .Key = "TipoImpReciboEstablecimiento"
            .ValueListItems.Add(New Infragistics.Win.ValueListItem() With {.DisplayText = "Avisos a TPV", .DataValue = 1})
            .ValueListItems.Add(New Infragistics.Win.ValueListItem() With {.DisplayText = "Monitor de entregas", .DataValue = 2})
            .ValueListItems.Add(New Infragistics.Win.ValueListItem() With {.DisplayText = "Enlace estados línea", .DataValue = 4})
            .ValueListItems.Add(New Infragistics.Win.ValueListItem() With {.DisplayText = "Consulta monitor", .DataValue = 8})
        End With

        ' The Tipo cells are disabled and a click selects the whole row, so the connection type
        ' cannot be changed from this grid.
        With ConexionesTellaNoGrid.DisplayLayout.Bands(0).Columns("TipoConexion")
            .ValueList = TipoConexionListValues
            .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
            .Header.Caption = "Tipo"
            .AutoEdit = False
            .CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
            .CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        End With


        ' The log is created after InitializeComponent so that ListBox1 already exists. The test
        ' button relies on this instance to show its messages.
        mlog = New LogEnLista(Me.ListBox1, False)
        mlog.Activar()
    End Sub

    Private Sub SalirBotonNaranja_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SalirBotonNaranja.Click
        ' Commits a cell edit still in progress to the underlying row; otherwise it could be lost
        ' when the form closes.
        ConexionesBindingSource.EndEdit()
        Me.Close()
    End Sub

    Private Sub ProbarBotonNaranja_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ProbarBotonNaranja.Click
        ' With no active row there is nothing to test.
        If ConexionesTellaNoGrid.ActiveRow Is Nothing Then Exit Sub

        ' The cell is taken before the test, so every branch writes its result to the row that was
        ' active when the button was pressed.
        Dim celProbada As Infragistics.Win.UltraWinGrid.UltraGridCell = ConexionesTellaNoGrid.ActiveRow.Cells("Probada")

        ' Clears earlier output so the list shows only this test's messages.
        mlog.Borrar()

        Dim drConex As DsConfigCocina.ConexionesRow = CType(ConexionesTellaNoGrid.DataRowDeLinea(ConexionesTellaNoGrid.ActiveRow), DsConfigCocina.ConexionesRow)

        mlog.AnyadirMensaje("Iniciando prueba")

        ' Every recognised branch sets Probada to True on success and to False on a failed check
        ' or an exception. The Case Else branch only logs and leaves Probada as it was.
        Select Case CType(drConex.TipoConexion, ClsMonitorCocina.TipoConexion)
            Case ClsMonitorCocina.TipoConexion.MensajesTPV
                mlog.AnyadirMensaje("Conexión de mensajería con TPV '{0}'", drConex.Descripcion)
                Try
                    ' Using disposes the client whether the test passes or fails. An exception
                    ' from the constructor or from ProbarConexion is caught below, logged and
                    ' recorded as False.
                    Using clie As New ClienteRESTMensajesCocina(drConex.Direccion, mlog, drConex.Descripcion)
                        If clie.ProbarConexion Then
                            mlog.AnyadirMensaje("Conexión realizada")
                            celProbada.Value = True
                        Else
                            mlog.AnyadirMensaje("Conexión con '{0}:{1}' Errónea", drConex.Direccion, 9014)
                            mlog.AnyadirMensaje("Revise la configuración impresoras auxiliares del TPV ")
                            mlog.AnyadirMensaje("Revise el acceso por red para '{0}'", drConex.Direccion)
                            celProbada.Value = False
                        End If

                    End Using
                Catch ex As Exception
                    mlog.AnyadirMensaje("Configuración Errónea de '{0}:{1}'", drConex.Direccion, 9019)
                    celProbada.Value = False
                End Try

            Case ClsMonitorCocina.TipoConexion.MonitorEstados
                mlog.AnyadirMensaje("Probando Conexión con 'Monitor de entregas'")
                Try
                    ' This client gets a fixed name instead of the row's Descripcion, unlike the
                    ' TPV branch.
                    Using clie As New ClienteRESTMonitorDeEntrega(drConex.Direccion, mlog, "Monitor de entregas")
                        If clie.ProbarConexion Then
                            mlog.AnyadirMensaje("Conexión realizada")
                            celProbada.Value = True
                        Else
                            mlog.AnyadirMensaje("Conexión con '{0}:{1}' Errónea", drConex.Direccion, 9019)
                            mlog.AnyadirMensaje("Revise los mensajes en el monitor")
                            mlog.AnyadirMensaje("Revise el acceso por red para '{0}'", drConex.Direccion)
                            celProbada.Value = False
                        End If

                    End Using
                Catch ex As Exception
                    mlog.AnyadirMensaje("Configuración Errónea de '{0}:{1}'", drConex.Direccion, 9019)
                    celProbada.Value = False
                End Try
            Case ClsMonitorCocina.TipoConexion.EstadosLinea
                mlog.AnyadirMensaje("Conexión de estado con Monitor de cocina '{0}'", drConex.Descripcion)
                Try
                    ' This client receives the form's whole Conexiones table, not just the
                    ' selected row. The address to test is passed separately to ProbarConexion.
                    Using CE As New ClienteWCFMonitores.EmisorWCFMonitores(Me.DsConfigCocina.Conexiones, mlog)
                        If CE.ProbarConexion(drConex.Direccion) Then
                            mlog.AnyadirMensaje("Conexión realizada")
                            celProbada.Value = True
                        Else
                            mlog.AnyadirMensaje("Conexión con '{0}:{1}' Errónea", drConex.Direccion, 9013)
                            mlog.AnyadirMensaje("Revise el acceso por red para '{0}'", drConex.Direccion)
                            celProbada.Value = False
                        End If

                    End Using
                Catch ex As Exception
                    mlog.AnyadirMensaje("Configuración Errónea de '{0}'", drConex.Direccion)
                    celProbada.Value = False
                End Try
            Case ClsMonitorCocina.TipoConexion.ConsultaMonitor
                mlog.AnyadirMensaje("Conexión de consulta con Monitor de cocina '{0}'", drConex.Descripcion)
                Try


                    ' Copies the active SQL connection settings and replaces only Maquina with the
                    ' row's address, so the check tests that host with the application's current
                    ' database settings.
                    Dim ConexConsulta = New zClsAplicacion.ConexBdp.ConexionSQL(zClsAplicacion.ConexionActiva.ConexSql) With {.Maquina = drConex.Direccion}

                    If ConexConsulta.PuedoConectarConBD Then
                        mlog.AnyadirMensaje("Conexion realizada")
                        celProbada.Value = True
                    Else
                        ' When this check fails without an exception, Probada is set to False.
                        mlog.AnyadirMensaje("Error al conectar con Monitor Externo'{0}'", drConex.Direccion)
                        celProbada.Value = False
                    End If
                Catch ex As Exception
                    mlog.AnyadirMensaje("Configuración Errónea de '{0}'", drConex.Direccion)
                    celProbada.Value = False
                End Try


            Case Else
            ' Logs the unrecognised type by its enum name or number, and no connection attempt is
            ' made.
            mlog.AnyadirMensaje("No se puede probar: Tipo no reconocido '{0}'", CType(drConex.TipoConexion, ClsMonitorCocina.TipoConexion))

        End Select
    End Sub


End Class
