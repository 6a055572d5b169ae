Imports System.IO
Imports Infragistics.Win.UltraWinGrid
Imports Microsoft.Win32
Imports CapaUtil
Imports CapaUtil.zClsAplicacion
Imports CapaUtil.zComunicacion
Imports CapaUtil.zInterCU
Imports CapaRecursos

''' <summary>
''' Tray form that edits the configuration dataset and owns the running Comunicacion instance.
''' Closing it only hides it, unless EstoySaliendo is set first.
''' </summary>
Public Class FormConfiguracion

#Region "Atributos de clase"

    Private Estoyarrancando As Boolean
    ''' <summary>
    ''' Nothing while the service is stopped. Parar and ButtonSalir_Click both test for that.
    ''' </summary>
    Private comu As Comunicacion
    Dim szOriginal As Size
    Dim EstoySaliendo As Boolean = False
    Dim f As zClsFoco = New zClsFoco
    ''' <summary>
    ''' WithEvents, so the ColumnChanged and TableNewRow handlers only run once OnLoad assigns these
    ''' tables, after ReadXml. Values loaded from the file are not checked by them.
    ''' </summary>
    Private WithEvents dtLineas As ServidorDePrecios.DsConfiguracion.LectorPrecio_Config_LineasDataTable
    Private WithEvents dtCabecera As ServidorDePrecios.DsConfiguracion.LectorPrecio_Config_CabeceraDataTable

#End Region

#Region "Constructor"

    ''' <summary>
    ''' Set only after a successful write. ButtonSalir_Click uses it to decide whether to warn.
    ''' </summary>
    Dim Guardado As Boolean = False


    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
        ' Gates the one-time setup in OnLoad and OnShown. Later Show or Visible toggles skip it.
        Estoyarrancando = True

        ' Coloco el icono asociado al formulario.
        NotifyIcon1.Icon = My.Resources.ServidorPrecios
        Me.Icon = My.Resources.ServidorPrecios

        EstoySaliendo = False

        NotifyIcon1.BalloonTipTitle = "SERVIDOR DE PRECIOS RENVEREL"

        AddHandler SystemEvents.SessionEnding, AddressOf Me.EquipoApagandose

    End Sub

#End Region

#Region "Métodos asociados al formulario"

    ' Método que captura que Windows se está cerrando...
    Sub EquipoApagandose(ByVal sender As Object, ByVal e As SessionEndingEventArgs)

        ' Si el equipo se está apgando desde Windows, paramos el servidor
        If e.Reason = SessionEndReasons.SystemShutdown Then
            Parar()
            ' The flag must be set before Close, or OnClosing cancels the close and only hides the
            ' form.
            EstoySaliendo = True
            Me.Close()
        End If

    End Sub

    ' Método que se se ejecuta al cargarse el formulario
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)

        MyBase.OnLoad(e)

        ' Si estoyarrancando, cargo fichero de configuración y lo arranco.
        If Estoyarrancando Then

            ' Para que el formulario no se muestre con las dimensiones propias del programador, voy a poner
            ' las dimensiones a cero y luego capturaré el evento Form_Shown para ponerlas.
            szOriginal = Me.Size
            ' Shrinks the form so the first load is not seen at full size. OnShown hides it and
            ' restores szOriginal, so szOriginal must be captured first.
            Me.Size = New Size(1, 1)

            ' Cargar el esquema
            Try
                ' Especificamos el nombre del fichero que contiene los datos del perfil
                Using fich As New FileStream(".\ConfigServidorPrecio.xml", FileMode.Open, FileAccess.Read)
                    ' A missing or unreadable file is swallowed here. The dataset stays empty and the
                    ' default header row below takes over.
                    Me.DsConfiguracion.ReadXml(fich)
                    fich.Close()
                    fich.Dispose()
                End Using
            Catch ex As Exception
                ' No existe el fichero? No pasa nada
            End Try
            dtLineas = Me.DsConfiguracion.LectorPrecio_Config_Lineas

            ' Asociar cada control a su VALOR que condiciona la edición
            f.Add(Me.CodigoTellaNoEditorNumerico, zModTipos.TipoRes.Numerico, 1, Nothing)
            ' The 9000 here matches the port in the default header row added below.
            f.Add(Puerto_UDPCMtoEditorNumerico, zModTipos.TipoRes.Numerico, 9000, Nothing)
            ' Rejillas
            With LectorPrecio_Config_LineasTellaNoGrid
                f.AddGrid(LectorPrecio_Config_LineasTellaNoGrid, zModTipos.TipoRes.GridEditableCompleta, Nothing)
                f.AddGridR(LectorPrecio_Config_LineasTellaNoGrid, "Codigo", zModTipos.TipoRes.Entero, 1, Nothing)
                f.AddGridR(LectorPrecio_Config_LineasTellaNoGrid, "Linea", zModTipos.TipoRes.Entero, Nothing, Nothing) ' Edito un numero
                f.AddGridR(LectorPrecio_Config_LineasTellaNoGrid, "IP", zModTipos.TipoRes.Texto, "", Nothing)
                f.AddGridR(LectorPrecio_Config_LineasTellaNoGrid, "Terminal", zModTipos.TipoRes.Numerico, 1, Nothing) ' Edito un numero
                f.AddGridR(LectorPrecio_Config_LineasTellaNoGrid, "TipoPrecioDefecto", zModTipos.TipoRes.NumericoPositivo, 1, Nothing) ' Edito un numero
            End With

            '***************Las subcontroles******************

            f.Add(UltraOptionSet1, zModTipos.TipoRes.Opciones, 2, Nothing)
            f.Add(SQL_Nombre_MaquinaTellaNoEditorTexto, zModTipos.TipoRes.Texto, "localhost", Nothing)
            f.Add(SQL_InstanciaTellaNoEditorTexto, zModTipos.TipoRes.Texto, "ALLATIX", Nothing)
            f.Add(SQL_UsuarioTellaNoEditorTexto, zModTipos.TipoRes.Texto, "***", Nothing)
            f.Add(Num_EmpresaTellaNoEditorNumerico, zModTipos.TipoRes.Numerico, 0, Nothing)

            ' Si no hay datos, añado un registro con valores por defecto...
            Dim cab() As DataRow = Me.DsConfiguracion.LectorPrecio_Config_Cabecera.Select


            ' Cargo ahora los datos a los controles del formulario
            dtLineas = Me.DsConfiguracion.LectorPrecio_Config_Lineas
            dtCabecera = Me.DsConfiguracion.LectorPrecio_Config_Cabecera

            If cab.Length = 0 Then

                ' Iniciar looks the header up with FindByCodigo(1), so this row must carry code 1.
                ' The 2 is one of the option set's data values.
                Me.DsConfiguracion.LectorPrecio_Config_Cabecera.AddLectorPrecio_Config_CabeceraRow(1, 2, "localhost", "ALLATIX", "***", "***", 0, 9000, "€")

                ' With no configuration the service is not started. Only Iniciar is left enabled
                ' in the tray menu.
                NotifyIcon1.ShowBalloonTip(3000, "SERVIDOR DE PRECIOS", "NO EXISTE CONFIGURACIÓN", ToolTipIcon.Warning)
                IniciarToolStripMenuItem.Enabled = True
                PararToolStripMenuItem.Enabled = False
            Else
                ' Si no hay ningún dispositivo
                If dtLineas.Select.Length = 0 Then
                    NotifyIcon1.ShowBalloonTip(3000, "SERVIDOR DE PRECIOS", "CONFIGURACIÓN SIN DISPOSITIVOS", ToolTipIcon.Warning)
                    IniciarToolStripMenuItem.Enabled = True
                    PararToolStripMenuItem.Enabled = False
                Else
                    ' The service starts automatically only when a header row and at least one
                    ' device line exist.
                    Iniciar()
                End If
            End If
        End If

    End Sub

    ' Método que da las dimensiones originales al formulario, una vez que está cargado.
    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)

        MyBase.OnShown(e)

        If Estoyarrancando Then
            ' Asignar el gestor de foco actual al formulario
            f.AsignarFiltrosEdicion(Me, Nothing, Nothing)

            f.AsignarModoEdicion(4, True)

            ' Dejo el icono visible...
            NotifyIcon1.Visible = True

            ' Dejo el formulario invisible y coloco el tamaño que debe tener....
            Me.Visible = False
            ' Cleared after hiding, so the size restore and edit-mode setup run once only.
            Estoyarrancando = False
            Me.Size = szOriginal

        End If

    End Sub

    ' Evento que se genera cuando se está cerrando el formulario.
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)

        MyBase.OnClosing(e)

        ' Cancelo el cierre y dejo la aplicación en la barra de tareas
        If Not EstoySaliendo Then
            ' Closing from the window only hides it. FinalizarToolStripMenuItem and a system
            ' shutdown set EstoySaliendo to really close.
            e.Cancel = True
            Me.Hide()
        End If

    End Sub

    ' Método que se ejecuta al pulsar el botón guardar
    Private Sub ButtonGuardar_Click(sender As Object, e As EventArgs) Handles ButtonGuardar.Click
        Try
            ' Aseguro que los datos NO están a medio editar....
            LectorPrecio_Config_CabeceraBindingSource.EndEdit()
            LectorPrecio_Config_LineasBindingSource.EndEdit()

            'Escribimos el fichero
            Using fich As New FileStream(".\ConfigServidorPrecio.xml", FileMode.Create, FileAccess.Write)
                Me.DsConfiguracion.WriteXml(fich)
                fich.Close()
                fich.Dispose()
            End Using

            MessageBoxOk("CONFIGURACIÓN GUARDADA CORRECTAMENTE", zMsgBox.EstiloBasico.Informacion, 0, False)
            Guardado = True
        Catch ex As Exception
            MessageBoxOk("ERROR AL GUARDAR: " & ex.Message, zMsgBox.EstiloBasico.Informacion, 0, False)
        End Try
    End Sub

    Private Sub ButtonSalir_Click(sender As Object, e As EventArgs) Handles ButtonSalir.Click
        Me.Hide()
        ' Warns only when something was saved while a service instance exists.
        If Guardado And comu IsNot Nothing Then
            MessageBoxOk("DEBE REINICIAR LA COMUNICACIÓN PARA QUE LOS CAMBIOS TENGAN EFECTO", zMsgBox.EstiloBasico.Informacion, 0, False)
        End If
    End Sub

    Private Sub ButtonOpcionesAvanzadas_Click(sender As Object, e As EventArgs) Handles ButtonOpcionesAvanzadas.Click
        Me.GroupBoxOpcionesAvanzada.Visible = Not Me.GroupBoxOpcionesAvanzada.Visible
    End Sub


    ' Método que prueba la conexión con la cadena de conexión configurada.
    Private Sub ButtonPrueba_Click(sender As Object, e As EventArgs) Handles ButtonPrueba.Click
        ' Commits the typed values so HasErrors and the connection test see them.
        LectorPrecio_Config_CabeceraBindingSource.EndEdit()

        Dim r As DsConfiguracion.LectorPrecio_Config_CabeceraRow = Nothing
        ' OnLoad always leaves a header row, so Current is expected to be a DataRowView here.
        r = DirectCast(LectorPrecio_Config_CabeceraBindingSource.Current, DataRowView).Row
        If r.HasErrors Then
            MessageBoxOk("Existen errores. No se puede probar la conexión".ToUpper, zMsgBox.EstiloBasico.Informacion, 0, False)
            Exit Sub
        End If

        Dim cx As ConexBdp.ConexionSQL = ClsInicializacion.GenerarCadenaConexion(r)


        Dim Adapter As New LectorPrecioTableAdapter(cx)

        Dim tabla As New DsLectorPrecios.LectorPrecio_TipoPrecioDataTable
        ' Hago una consulta a una tabla para comprobar que existe...
        Adapter.Fill(tabla, "*", "LectorPrecio_TipoPrecio", "", "", False, True, "")

        ' Failure is reported through ErrorCodigo, not by an exception.
        If Adapter.ErrorCodigo <> 0 Then
            MessageBoxOk("Error en la conexión: ".ToUpper & Adapter.ErrorCodigo.ToString, zMsgBox.EstiloBasico.Informacion, 0, False)
            Exit Sub
        Else
            MessageBoxOk("Conexión Realizada correctamente".ToUpper, zMsgBox.EstiloBasico.Informacion, 0, False)
        End If


    End Sub

    Private Sub dtLineas_ColumnChanged(sender As Object, e As DataColumnChangeEventArgs) Handles dtLineas.ColumnChanged
        Dim r As DsConfiguracion.LectorPrecio_Config_LineasRow = e.Row
        ' Clears the previous error first, so correcting a value removes its message.
        r.SetColumnError(e.Column, "")
        If e.Column.ColumnName = "IP" Then
            Dim ip() As String
            Try
                System.Net.IPAddress.Parse(r.IP)
                ip = r.IP.Split(".")
                ' IPAddress.Parse accepts short IPv4 forms. For example, "192.168.1" parses but
                ' splits into 3 parts, so it is flagged as incomplete. Text that does not parse at
                ' all goes to the catch.
                If ip.Length <> 4 Then
                    r.SetColumnError(e.Column, "IP INCOMPLETA")
                End If
            Catch ex As Exception
                r.SetColumnError(e.Column, "IP NO VÁLIDA")
            End Try
        End If

        If e.Column.ColumnName = "TipoPrecioDefecto" Then
            ' Accepted price types are 1 to 5 inclusive.
            If r.TipoPrecioDefecto < 1 OrElse r.TipoPrecioDefecto > 5 Then
                r.SetColumnError(e.Column, "TIPO DE PRECIO NO VÁLIDO INSERTE UN NÚMERO DEL 1 AL 5")
            End If
        End If

        If e.Column.ColumnName = "Terminal" Then
            ' Accepted terminals are 1 to 99999 inclusive.
            If r.Terminal < 1 Or r.Terminal > 99999 Then
                r.SetColumnError(e.Column, "NÚMERO DE TERMINAL NO VÁLIDO")
            End If

        End If

    End Sub

    Private Sub dtLineas_TableNewRow(sender As Object, e As DataTableNewRowEventArgs) Handles dtLineas.TableNewRow
        Dim r As DsConfiguracion.LectorPrecio_Config_LineasRow = e.Row
        ' Every device line gets code 1, the same code as the single header row.
        r.Codigo = 1
    End Sub

    Private Sub dtCabecera_ColumnChanged(sender As Object, e As DataColumnChangeEventArgs) Handles dtCabecera.ColumnChanged
        Dim r As DsConfiguracion.LectorPrecio_Config_CabeceraRow = e.Row
        r.SetColumnError(e.Column, "")

        If e.Column.ColumnName = "Puerto_UDP" Then
            Dim numMaximoPuerto As Integer = 65535
            If r.Puerto_UDP < 1 OrElse r.Puerto_UDP > numMaximoPuerto Then
                r.SetColumnError(e.Column, "EL NÚMERO DE PUERTO DEBE ESTAR ENTRE 1 Y " & numMaximoPuerto.ToString)
            End If
        End If

        If e.Column.ColumnName = "SQL_Nombre_Maquina" Then
            ' Both Nothing and "" are rejected.
            If String.IsNullOrEmpty(r.SQL_Nombre_Maquina) Then
                r.SetColumnError(e.Column, "INSERTE UN NOMBRE DE SERVIDOR DE DATOS")
            End If
        End If

        If e.Column.ColumnName = "SQL_Instancia" Then
            If String.IsNullOrEmpty(r.SQL_Instancia) Then
                r.SetColumnError(e.Column, "INSERTE UNA INSTANCIA")
            End If
        End If

        If e.Column.ColumnName = "SQL_Usuario" Then
            If String.IsNullOrEmpty(r.SQL_Usuario) Then
                r.SetColumnError(e.Column, "INSERTE UN USUARIO")
            End If
        End If

    End Sub

#End Region

#Region "Métodos asociados a la COMS"

    ' Método privado para iniciar el servidor...
    Private Sub Iniciar()
        Try

            ' Preparar la conexión a SQL...
            Dim cab As DsConfiguracion.LectorPrecio_Config_CabeceraRow
            ' Any exception in these steps, including a missing header row, lands in the catch
            ' below. It shows the error balloon and writes the log.
            cab = Me.DsConfiguracion.LectorPrecio_Config_Cabecera.FindByCodigo(1)

            ClsInicializacion.EstablecerCadenaConexion(cab)

            comu = New Comunicacion(Me.DsConfiguracion)
            comu.Arrancar()

            ' Pongo opciones del menú contextual...
            IniciarToolStripMenuItem.Enabled = False
            ' The menu is only switched to running after Arrancar returns without an exception.
            PararToolStripMenuItem.Enabled = True
            NotifyIcon1.ShowBalloonTip(3000, "SERVIDOR DE PRECIOS", "INICIADO CORRECTAMENTE", ToolTipIcon.Info)
        Catch ex As Exception
            NotifyIcon1.ShowBalloonTip(3000, "SERVIDOR DE PRECIOS", "NO SE HA PODIDO INICIAR", ToolTipIcon.Error)
            IniciarToolStripMenuItem.Enabled = True
            PararToolStripMenuItem.Enabled = False
            Dim flog As FileStream = Nothing
            Try
                If Not Directory.Exists(Application.StartupPath & "\LogsServidorPrecios") Then
                    Directory.CreateDirectory(Application.StartupPath & "\LogsServidorPrecios")
                End If
                flog = New FileStream(Application.StartupPath & "\LogsServidorPrecios\Inicio.log", FileMode.Append, FileAccess.Write)
                Dim wr As StreamWriter = New StreamWriter(flog)
                wr.WriteLine("{0} -> Error: {1}", DateTime.Now, ex.Message)
                wr.Close()
                flog.Close()

            Catch ex2 As Exception
                ' Esta excepción es relativa al fichero log (si no se puede crear el log, no pasa nada)
            End Try
        End Try

    End Sub

    ' Método privado para detener el servidor...
    Private Sub Parar()
        ' When nothing is running this only shows the balloon.
        If Not (comu Is Nothing) Then
            comu.Parar()
            comu = Nothing
        End If
        NotifyIcon1.ShowBalloonTip(3000, "SERVIDOR DE PRECIOS", "COMUNICACIÓN PARADA", ToolTipIcon.Info)
    End Sub

    ' Cuando pulso en finalizar del contextmenuitem
    Private Sub FinalizarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FinalizarToolStripMenuItem.Click
        Parar()
        EstoySaliendo = True
        ' Parar runs before the flag and Close, so the service is stopped before the form goes
        ' away.
        Me.Close()
    End Sub

    ' Cuando pulso en el inicio del contextmenuitem
    Private Sub IniciarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IniciarToolStripMenuItem.Click
        Iniciar()
    End Sub

    ' Cuando pulso en el parar del contextmenuitem
    Private Sub PararToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PararToolStripMenuItem.Click
        Parar()
        IniciarToolStripMenuItem.Enabled = True
        ' The menu is toggled here rather than in Parar, so the shutdown path leaves it as it is.
        PararToolStripMenuItem.Enabled = False
    End Sub

    ' Cuando pulso en el configurar del contextmenuitem
    Private Sub ConfigurarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfigurarToolStripMenuItem.Click
        Me.Visible = Not Me.Visible
    End Sub

    ' Cuando pulso sobre el icono del control...
    Private Sub NotifyIcon1_MouseClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseClick
        If e.Button = MouseButtons.Left Then
            If ConfigurarToolStripMenuItem.Enabled Then
                Me.Visible = Not Me.Visible
            End If
        End If
    End Sub

#End Region

End Class
