' Edits fiscal control settings per terminal in a modal dialog, and persists them only after the
' user confirms saving. Each terminal's settings are an IConfigUsuarioEntity held in one shared
' list. Seleccionar loads that list, makes the general configuration (terminal 0) active through
' ConfigurarTerminal and shows the form; when saving was confirmed it deletes the removed entries
' and writes the rest through the database object. _Config is the entry being edited: the control
' handlers write into it, and the Sincroniza methods push it back into the controls, filling in
' defaults where values are unset. _ControlesInicializados keeps the change handlers from marking
' edits while controls are loaded before the form is first shown, and _HeEditado decides whether
' cancelling asks for confirmation.
Imports System.ComponentModel
Imports ControlFiscal
Public Class FormConfiguracionControlFiscalConLROE
    ''' <summary>
    ''' Set only by cmdGrabar after validation and confirmation; Seleccionar reads it once
    ''' ShowDialog returns, both to decide whether to persist and as its return value.
    ''' </summary>
    Private _HePulsadoGrabar As Boolean
    ''' <summary>
    ''' Set through MarcarHeEditado; when True, cancelling asks the user to confirm discarding the
    ''' changes.
    ''' </summary>
    Private _HeEditado As Boolean
    ''' <summary>
    ''' Same list object the caller passed to Seleccionar, so terminals added or removed here are
    ''' also seen by the caller and by Seleccionar's save loop.
    ''' </summary>
    Private _Configuraciones As List(Of IConfigUsuarioEntity)
    ''' <summary>
    ''' Entries removed with EmpresaBorrar; they are deleted from the database only if the dialog
    ''' ends by saving.
    ''' </summary>
    Private _ConfiguracionesBorradas As List(Of IConfigUsuarioEntity)
    ''' <summary>
    ''' Configuration currently shown in the controls, chosen from _Configuraciones by
    ''' ConfigurarTerminal.
    ''' </summary>
    Private _Config As IConfigUsuarioEntity
    Private _BaseDatos As IControlFiscalBaseDatos
    ''' <summary>
    ''' False until the Shown event; before that, ConfigurarTerminal leaves the controls alone
    ''' because the Shown handler loads them.
    ''' </summary>
    Private _FormularioVisualizado As Boolean
    ''' <summary>
    ''' Terminal whose configuration is being edited, 0 being the general one; not the same as
    ''' _TerminalPropio, the terminal passed in by the caller.
    ''' </summary>
    Private _TerminalEdicion As Integer
    Private _ControlesInicializados As Boolean
    ''' <summary>
    ''' When one of these flags is True, the matching Sincroniza method replaces the stored value
    ''' with a default; ConfigurarTerminal raises them for a configuration it has just created.
    ''' </summary>
    Private _ValorDefectoComboRegimenFiscal1 As Boolean
    Private _ValorDefectoComboRegimenFiscal2 As Boolean
    Private _ValorDefectoComboRegimenFiscal3 As Boolean
    Private _ValorDefectoComboPlataformaFiscal As Boolean
    Private _ValorDefectoComboPresentador As Boolean
    Private _ValorDefectoIdentificadorDispositivo As Boolean
    Private ListaCertificadoDisponibles As List(Of SelectorCertificado)
    Private SelectorCertificado As SelectorCertificado
    ''' <summary>
    ''' Raised while the company/terminal combo is rebuilt so its SelectedIndexChanged handler does
    ''' not switch configuration during the rebuild.
    ''' </summary>
    Private _ConfigurandoComboEmpesasTerminales As Boolean
    Private _ConfigurandoGridIVAS As Boolean
    Private _ConfigurandoGridTERMS As Boolean
    ''' <summary>
    ''' Filled per platform by InicializaInfoNumSerieDispositivo and Nothing until a platform has
    ''' been assigned.
    ''' </summary>
    Private _ListaDispositivosDisponibles As Dictionary(Of String, String) 'NúmeroSerie / Descripción
    Private _TerminalPropio As Integer
    ''' <summary>
    ''' Display rows for the terminals grid, rebuilt from _Config.ListaConfigTERMINAL by
    ''' SincronizaInfoTerminales.
    ''' </summary>
    Private _ConfigPorTerminalVisual As New BindingList(Of InfoVisualConfigTERMINAL)
    Private _ConfigurandoGridEPIGRAFES As Boolean
    Private _Foco As New zClsFoco()

    ''' <summary>
    ''' Blocks until the dialog closes and returns True only when the user confirmed saving; in that
    ''' case the configurations are written through BaseDatos before returning.
    ''' </summary>
    Public Function Seleccionar(ByVal BaseDatos As IControlFiscalBaseDatos, ByVal Configuraciones As List(Of IConfigUsuarioEntity), ByVal TerminalPropio As Integer, ByVal ConMultiempresa As Boolean, ByVal HayNuevosIVAS As Boolean) As Boolean
        _HePulsadoGrabar = False

        ' Marking the session as edited makes cancelling ask for confirmation, because the VAT
        ' modes need to be reviewed.
        If HayNuevosIVAS Then
            Dim r As DialogResult = FormMensaje.MostrarMensaje($"HAY NUEVOS IVAS EN LA BASE DE DATOS. DEBE REVISAR LA CONFIGURACIÓN DE LOS MODOS DE IVA", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, Nothing)
            _HeEditado = True
        End If

        Me.Titulo.Text = $"CONFIGURACIÓN CONTROL FISCAL [TERMINAL {TerminalPropio}]"
        ' Adding and deleting a company configuration per terminal is offered only in
        ' multi-company mode.
        Me.btnEmpresaAgregar.Visible = ConMultiempresa
        Me.btnEmpresaBorrar.Visible = ConMultiempresa
        _BaseDatos = BaseDatos
        _TerminalPropio = TerminalPropio

        _Configuraciones = Configuraciones
        _ConfiguracionesBorradas = New List(Of IConfigUsuarioEntity)

        ' Controls must be bound to their item lists before ConfigurarTerminal selects terminal 0;
        ' values reach the controls later, in the Shown handler.
        InicializaControles()
        ConfigurarTerminal(0)

        ' The editable controls are handed to _Foco in this order, and edit mode is switched on
        ' before the dialog opens.
        _Foco.Add(Me.txtPresentadorNIF)
        _Foco.Add(Me.ComboTipoPresentador)
        _Foco.Add(Me.txtPresentadorRazonSocial)
        _Foco.Add(Me.txtApellido1)
        _Foco.Add(Me.txtApellido2)
        _Foco.Add(Me.ComboPresentadorRegimenIVA1)
        _Foco.Add(Me.ComboPresentadorRegimenIVA2)
        _Foco.Add(Me.ComboPresentadorRegimenIVA3)
        _Foco.Add(Me.ComboPlataformaFiscal)
        _Foco.Add(Me.ComboLROE_Modo)
        _Foco.Add(Me.DateLROE_FechaInicial)
        _Foco.Add(Me.txtSeriesAdicionales)
        _Foco.Add(Me.txtEpigrafe)
        _Foco.Add(Me.checkCriterioCobrosYPagos)
        _Foco.Add(Me.checkIngresoAComputarIRPFDiferenteBaseImpoIVA)
        _Foco.AsignarModoEdicion(True)
        ' Modal call. Closing the window in any way other than through cmdGrabar leaves
        ' _HePulsadoGrabar False, so nothing below runs.
        ShowDialog()

        If _HePulsadoGrabar Then
            'Marcas los registros entidad a borrar para por marcarte visitado y las borran físicamente
            For Each BORRAR In _ConfiguracionesBorradas
                ' Deletions run before the writes below; null entries are skipped both here and in
                ' the writes.
                If BaseDatos IsNot Nothing Then
                    If BORRAR IsNot Nothing Then BaseDatos.ConfigUsuarioDelete(BORRAR)
                End If
            Next

            'Marca los registro entidad para que cuando se ejecute GRABAR se actualicen en la base de datos
            For Each REGISTRAR In Configuraciones
                If BaseDatos IsNot Nothing Then
                    ' Each configuration is stored under its own Terminal. Configuraciones is the
                    ' same list as _Configuraciones, so it includes entries created during the
                    ' session and lacks the removed ones.
                    If REGISTRAR IsNot Nothing Then BaseDatos.ConfigUsuarioSet(REGISTRAR, REGISTRAR.Terminal)
                End If
            Next
        End If

        Return _HePulsadoGrabar
    End Function

    ''' <summary>
    ''' Makes the configuration of Terminal the active one, creating it through the database object
    ''' when the list has none, then normalises its LROE date, mode and platform. Example:
    ''' EmpresaCrear(5) with no entry for 5 gets ConfigUsuarioGet(5), appends it, raises every
    ''' default flag and marks the session edited.
    ''' </summary>
    Private Sub ConfigurarTerminal(ByVal Terminal As Integer)
        _TerminalEdicion = Terminal

        _Config = Nothing
        ' ToArray iterates a snapshot. For a null entry reg?.Terminal yields Nothing, which the If
        ' treats as False, so null entries are never chosen.
        For Each reg In _Configuraciones.ToArray
            If reg?.Terminal = Terminal Then
                _Config = reg
                Exit For
            End If
        Next
        If _Config Is Nothing Then
            _ValorDefectoComboRegimenFiscal1 = True
            _ValorDefectoComboRegimenFiscal2 = True
            _ValorDefectoComboRegimenFiscal3 = True
            _ValorDefectoComboPlataformaFiscal = True
            _ValorDefectoIdentificadorDispositivo = True
            _ValorDefectoComboPresentador = True

            Dim ConfigNuevo As IConfigUsuarioEntity = _BaseDatos.ConfigUsuarioGet(Terminal)
            _Configuraciones.Add(ConfigNuevo)
            _Config = ConfigNuevo
            MarcarHeEditado()
        Else
            _ValorDefectoComboRegimenFiscal1 = False
            _ValorDefectoComboRegimenFiscal2 = False
            _ValorDefectoComboRegimenFiscal3 = False
            _ValorDefectoComboPlataformaFiscal = False
            _ValorDefectoIdentificadorDispositivo = False
            _ValorDefectoComboPresentador = False
        End If

        ' An unset date (the default Date value) or MaxValue counts as missing: the date becomes
        ' today and the mode is forced to Produccion_AlCierre, overriding any stored mode.
        If _Config.LROE_FechaInicial = Nothing _
            OrElse _Config.LROE_FechaInicial = DateTime.MaxValue Then
            _Config.LROE_FechaInicial = Date.Today
            _Config.LROE_Modo = EnumeracionesFiscales.ModoLROE.Produccion_AlCierre
        End If

        ' PlataformaMigrada may map the stored platform to another one according to mode and start
        ' date; a different result is written to the configuration and counts as an edit.
        Dim NuevaPlataforma As EnumeracionesFiscales.PlataformaFiscalID = PlataformaFiscal.PlataformaMigrada(
            _Config.Plataforma, _Config.LROE_Modo, _Config.LROE_FechaInicial)
        If NuevaPlataforma <> _Config.Plataforma Then
            _Config.Plataforma = NuevaPlataforma
            MarcarHeEditado()
        End If

        ' Rebuilds the selector so it lists any newly created terminal and shows Terminal as
        ' selected.
        InicializaComboEmpresaPorTerminal(Terminal)

        ' Before the first Shown event the Shown handler loads the controls; after it, the reload
        ' for a newly chosen terminal happens here.
        If _FormularioVisualizado Then
            TraspasaDatosAControles()
            _ControlesInicializados = True
        End If
    End Sub

    Private Sub btnEmpresaAgregar_Click(sender As Object, e As EventArgs) Handles btnEmpresaAgregar.Click
        Using frm As New FormSeleccionEmpresaTerminal()
            ' The selection form returns the chosen terminal and whether to go on; a non-empty
            ' message from EmpresaCrear is shown as an error.
            Dim SELECCIONADO As (TerminalSeleccionado As Integer, Continuar As Boolean) = frm.Seleccionar()
            If SELECCIONADO.Continuar Then
                Dim Resultado As String = EmpresaCrear(SELECCIONADO.TerminalSeleccionado)
                If Resultado <> "" Then
                    MensajeError(Resultado)
                End If
            End If
        End Using
    End Sub

    Private Sub btnEmpresaBorrar_Click(sender As Object, e As EventArgs) Handles btnEmpresaBorrar.Click
        ' Acts on the configuration being edited; EmpresaBorrar refuses the general one (terminal
        ' 0).
        Dim Resultado As String = EmpresaBorrar(_TerminalEdicion)
        If Resultado <> "" Then
            MensajeError(Resultado)
        End If
    End Sub

    ''' <summary>
    ''' Returns "" on success, otherwise an error message. Terminal 0 is reserved for the general
    ''' configuration and each terminal may appear only once; on success ConfigurarTerminal creates
    ''' the new entry and selects it.
    ''' </summary>
    Private Function EmpresaCrear(ByVal Terminal As Integer) As String
        If Terminal = 0 Then Return "TERMINAL INCORRECTO"
        For Each reg In _Configuraciones
            If Terminal = reg.Terminal Then Return $"EL TERMINAL {Terminal} YA EXISTE"
        Next
        ConfigurarTerminal(Terminal)
        Return ""
    End Function

    ''' <summary>
    ''' Also returns "" when the user answers No. Refusing terminal 0 keeps the general
    ''' configuration in the list.
    ''' </summary>
    Private Function EmpresaBorrar(ByVal Terminal As Integer) As String
        If Terminal = 0 Then Return "EMPRESA INCORRECTA"
        Dim r As DialogResult = FormMensaje.MostrarMensaje($"¿DESEA BORRAR LA EMPRESA ASOCIADA AL TERMINAL {Terminal}?", "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, Nothing)
        If r <> DialogResult.Yes Then Return ""
        ' Exit For right after Remove is required, because continuing a For Each over a list that
        ' has just changed would throw on the next step.
        For Each reg In _Configuraciones
            If Terminal = reg.Terminal Then
                _ConfiguracionesBorradas.Add(reg)
                _Configuraciones.Remove(reg)
                MarcarHeEditado()
                Exit For
            End If
        Next
        ' Editing goes back to the general configuration whether or not a matching entry was
        ' found.
        ConfigurarTerminal(0)
        Return ""
    End Function

    Private Sub MensajeError(ByVal Mensaje As String)
        ' Error-icon dialog with an OK button only; its answer is not used.
        Dim r As DialogResult = FormMensaje.MostrarMensaje(Mensaje, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
    End Sub

#Region "Botones grabar/cancelar"
    Private Sub cmdGrabar_Click(sender As Object, e As EventArgs) Handles cmdGrabar.Click
        ' Validation covers every configuration in the list, not only the active one. Errors stop
        ' the save; warnings are only shown, and the user must still confirm.
        Dim AvisosValidacion As (Errores As String, Avisos As String) = _BaseDatos.ValidarAntesDeGrabar(_Configuraciones)
        If AvisosValidacion.Errores <> "" Then

            Dim r As DialogResult = FormMensaje.MostrarMensaje(AvisosValidacion.Errores, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
            Exit Sub
        End If

        If AvisosValidacion.Avisos <> "" Then
            Dim r As DialogResult = FormMensaje.MostrarMensaje(AvisosValidacion.Avisos, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, Nothing)
        End If

        Dim RespuestaParaGrabar As DialogResult = FormMensaje.MostrarMensaje($"¿DESEA GRABAR LOS CAMBIOS REALIZADOS?", "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, Nothing)

        If RespuestaParaGrabar <> DialogResult.Yes Then Exit Sub

        ' Must be set before Close so that Seleccionar, resuming after ShowDialog, persists the
        ' changes.
        _HePulsadoGrabar = True

        Me.Close()
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click

        ' When nothing was edited the form closes without asking.
        If _HeEditado Then
            Dim r As DialogResult = FormMensaje.MostrarMensaje($"¿DESEA CANCELAR LOS CAMBIOS REALIZADOS?", "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, Nothing)
            If r <> DialogResult.Yes Then Exit Sub
        End If

        _HePulsadoGrabar = False
        Me.Close()
    End Sub

    Private Sub MarcarHeEditado()
        _HeEditado = True
    End Sub

#End Region

#Region "Formulario"

    ''' <summary>
    ''' Binds each combo and grid to its item list. _ControlesInicializados stays False so that the
    ''' change events raised by this binding and by the first load are ignored until Shown.
    ''' </summary>
    Private Sub InicializaControles()
        InicializaCombosRegimenIVA()
        InicializaComboPlataformaFiscal()
        inicializaComboTipoPresentador()
        inicializaComboModoLROE()
        InicializaGridIVAS()
        InicializaGridTerminales()
        InicializaGridEpigrafes()
        _ControlesInicializados = False
    End Sub

    ''' <summary>Traspasa los valores del objeto _Config a los controles del formulario.
    ''' </summary>
    Private Sub TraspasaDatosAControles()
        ' Each TextChanged handler writes its value back into _Config as it is set. Once the form
        ' has been shown, the combo and date handlers also write back and mark the session edited
        ' whenever a loaded value changes their selection.
        Me.txtPresentadorNIF.Text = _Config.NIF
        Me.ComboTipoPresentador.SelectedValue = _Config.TipoPresentador
        Me.txtPresentadorRazonSocial.Text = _Config.Razon
        Me.txtApellido1.Text = _Config.Apellido1
        Me.txtApellido2.Text = _Config.Apellido2
        Me.txtEpigrafe.Text = _Config.Epigrafe
        Me.txtSeriesAdicionales.Text = _Config.SeriesAdicionales
        Me.checkCriterioCobrosYPagos.Checked = Not _Config.NOT_CriterioCobrosYPagos
        Me.checkIngresoAComputarIRPFDiferenteBaseImpoIVA.Checked = _Config.IngresoAComputarIRPFDiferenteBaseImpoIVA
        Me.ComboLROE_Modo.SelectedValue = _Config.LROE_Modo
        Me.DateLROE_FechaInicial.Value = _Config.LROE_FechaInicial
        SincronizaComboRegimenIVA()
        ' The order matters: syncing the platform assigns it and fills the certificate and device
        ' lists, which the certificate label, the device label and the terminals grid below use to
        ' describe stored identifiers.
        SincronizaComboPlataformaFiscal()
        SincronizaVisualizacionCertificado()
        SincronizaInfoNumSerieDispositivo()
        SincronizaInfoTerminales()
        SincronizaGridIVAS()
        SincronizaGridEpigrafes()
    End Sub

    ''' <summary>
    ''' Controls receive their values only once the form is displayed; the flags are raised after
    ''' loading so that this first load does not count as an edit.
    ''' </summary>
    Private Sub FormConfiguracionControlFiscal_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TraspasaDatosAControles()

        ' Binding the VAT list leaves a cell selected; clearing it leaves no cell highlighted.
        DataGridViewIVAS.ClearSelection()

        _FormularioVisualizado = True
        _ControlesInicializados = True

        Me.txtPresentadorNIF.Focus()
        _Foco.EnfocarActivo(True)

    End Sub

    ''' <summary>
    ''' Keys are terminal numbers, so a duplicate terminal in the list would make Add throw;
    ''' EmpresaCrear refuses duplicates, and null entries are skipped.
    ''' </summary>
    Private Sub InicializaComboEmpresaPorTerminal(ByVal Terminal As Integer)
        _ConfigurandoComboEmpesasTerminales = True

        Dim LISTA As New Dictionary(Of Integer, String)
        For Each reg In _Configuraciones
            If reg Is Nothing Then Continue For
            If reg.Terminal = 0 Then
                LISTA.Add(reg.Terminal, "Configuración general")
            Else
                LISTA.Add(reg.Terminal, $"Configuración específica del terminal {reg.Terminal}")
            End If
        Next

        ' Setting DataSource and SelectedValue raises SelectedIndexChanged, which the guard flag
        ' makes the handler ignore.
        ComboEmpresasTerminal.DataSource = New BindingSource(LISTA, Nothing)
        ComboEmpresasTerminal.DisplayMember = "Value"
        ComboEmpresasTerminal.ValueMember = "Key"
        ComboEmpresasTerminal.SelectedValue = Terminal

        _ConfigurandoComboEmpesasTerminales = False
    End Sub

    ''' <summary>
    ''' Switches the active configuration only when the user picks a different terminal; any cast or
    ''' load error is swallowed.
    ''' </summary>
    Private Sub ComboEmpresasTerminal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboEmpresasTerminal.SelectedIndexChanged
        If Not _ControlesInicializados Then Exit Sub
        If _ConfigurandoComboEmpesasTerminales Then Exit Sub
        Try
            Dim ItemSeleccionado As KeyValuePair(Of Integer, String) = CType(ComboEmpresasTerminal.SelectedItem, KeyValuePair(Of Integer, String))
            If ItemSeleccionado.Key <> _TerminalEdicion Then
                ConfigurarTerminal(ItemSeleccionado.Key)
            End If
        Catch ex As Exception
            'do nothing
        End Try
    End Sub

#Region "Combo de tipo de Régimen de Iva"

    ''' <summary>
    ''' indice 1, 2 or 3 selects RegimenIVA, RegimenIVA2 or RegimenIVA3; any other value writes
    ''' nothing.
    ''' </summary>
    Private Sub RegimenIVA_Set(ByVal indice As Integer, ByVal RIva As EnumeracionesFiscales.TipoRegimenIVA)
        Select Case indice
            Case 1
                _Config.RegimenIVA = RIva
            Case 2
                _Config.RegimenIVA2 = RIva
            Case 3
                _Config.RegimenIVA3 = RIva
        End Select
    End Sub
    ''' <summary>
    ''' Any indice outside 1 to 3 returns 999, the value that SincronizaComboRegimenIVAX stores as
    ''' the default for the second and third regimes.
    ''' </summary>
    Private Function RegimenIVA_Get(ByVal indice As Integer) As EnumeracionesFiscales.TipoRegimenIVA
        Select Case indice
            Case 1
                Return _Config.RegimenIVA
            Case 2
                Return _Config.RegimenIVA2
            Case 3
                Return _Config.RegimenIVA3
            Case Else
                Return 999
        End Select
    End Function

    ''' <summary>
    ''' Same 1 to 3 mapping onto the three default flags; other indices are not written and read as
    ''' False.
    ''' </summary>
    Private Sub DefectoRegimenIVA_Set(ByVal indice As Integer, ByVal b As Boolean)
        Select Case indice
            Case 1
                _ValorDefectoComboRegimenFiscal1 = b
            Case 2
                _ValorDefectoComboRegimenFiscal2 = b
            Case 3
                _ValorDefectoComboRegimenFiscal3 = b
        End Select
    End Sub
    Private Function DefectoRegimenIVA_Get(ByVal indice As Integer) As Boolean
        Select Case indice
            Case 1
                Return _ValorDefectoComboRegimenFiscal1
            Case 2
                Return _ValorDefectoComboRegimenFiscal2
            Case 3
                Return _ValorDefectoComboRegimenFiscal3
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Each combo gets its own BindingSource over the same dictionary, so the three selections move
    ''' independently of one another.
    ''' </summary>
    Private Sub InicializaCombosRegimenIVA()
        Dim ListaParaCombo As New Dictionary(Of EnumeracionesFiscales.TipoRegimenIVA, String)
        For Each EL_REGIMEN In EnumeracionesFiscales.ListaInfoRegimenIVA
            ListaParaCombo.Add(EL_REGIMEN.RegimenIVA, EL_REGIMEN.Descripcion)
        Next

        Me.ComboPresentadorRegimenIVA1.DataSource = New BindingSource(ListaParaCombo, Nothing)
        Me.ComboPresentadorRegimenIVA1.DisplayMember = "Value"
        Me.ComboPresentadorRegimenIVA1.ValueMember = "Key"

        Me.ComboPresentadorRegimenIVA2.DataSource = New BindingSource(ListaParaCombo, Nothing)
        Me.ComboPresentadorRegimenIVA2.DisplayMember = "Value"
        Me.ComboPresentadorRegimenIVA2.ValueMember = "Key"

        Me.ComboPresentadorRegimenIVA3.DataSource = New BindingSource(ListaParaCombo, Nothing)
        Me.ComboPresentadorRegimenIVA3.DisplayMember = "Value"
        Me.ComboPresentadorRegimenIVA3.ValueMember = "Key"
    End Sub

    Private Sub ComboPresentadorRegimenIVA1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPresentadorRegimenIVA1.SelectedIndexChanged
        ComboPresentadorRegimenIVAX_SelectedIndexChanged(1, ComboPresentadorRegimenIVA1)
    End Sub
    Private Sub ComboPresentadorRegimenIVA2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPresentadorRegimenIVA2.SelectedIndexChanged
        ComboPresentadorRegimenIVAX_SelectedIndexChanged(2, ComboPresentadorRegimenIVA2)
    End Sub
    Private Sub ComboPresentadorRegimenIVA3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPresentadorRegimenIVA3.SelectedIndexChanged
        ComboPresentadorRegimenIVAX_SelectedIndexChanged(3, ComboPresentadorRegimenIVA3)
    End Sub
    ''' <summary>
    ''' Writes the selected regime into the slot given by indice. Ignored before the form is shown
    ''' and when nothing is selected; cast errors are swallowed.
    ''' </summary>
    Private Sub ComboPresentadorRegimenIVAX_SelectedIndexChanged(ByVal indice As Integer, ByVal ComboPresentadorRegimenIVA As ComboBox)
        If Not _ControlesInicializados Then Exit Sub
        Try
            If ComboPresentadorRegimenIVA.SelectedItem Is Nothing Then Exit Sub
            Dim ItemSeleccionado As KeyValuePair(Of EnumeracionesFiscales.TipoRegimenIVA, String) = CType(ComboPresentadorRegimenIVA.SelectedItem, KeyValuePair(Of EnumeracionesFiscales.TipoRegimenIVA, String))
            RegimenIVA_Set(indice, ItemSeleccionado.Key)
            MarcarHeEditado()
        Catch ex As Exception
            'do nothing
        End Try
    End Sub

    Private Sub SincronizaComboRegimenIVA()
        SincronizaComboRegimenIVAX(1, Me.ComboPresentadorRegimenIVA1)
        SincronizaComboRegimenIVAX(2, Me.ComboPresentadorRegimenIVA2)
        SincronizaComboRegimenIVAX(3, Me.ComboPresentadorRegimenIVA3)
    End Sub
    ''' <summary>
    ''' Chooses between the stored regime and a default. A stored 0, or an exception while selecting
    ''' the stored value, leads to the default. Example: RegimenIVA2 = 0 raises the flag, stores
    ''' 999, selects it, clears the flag and marks the session edited; RegimenIVA = 0 becomes 1
    ''' instead.
    ''' </summary>
    Private Sub SincronizaComboRegimenIVAX(ByVal indice As Integer, ByVal ComboPresentadorRegimenIVA As ComboBox)
        If RegimenIVA_Get(indice) = 0 Then
            DefectoRegimenIVA_Set(indice, True)
        End If
        If Not DefectoRegimenIVA_Get(indice) Then
            Try
                ComboPresentadorRegimenIVA.SelectedValue = RegimenIVA_Get(indice)
            Catch ex As Exception
                DefectoRegimenIVA_Set(indice, True)
            End Try
        End If
        If DefectoRegimenIVA_Get(indice) Then
            Try
                If indice = 1 Then
                    RegimenIVA_Set(indice, 1)
                Else
                    RegimenIVA_Set(indice, 999) 'Ninguno
                End If
                ComboPresentadorRegimenIVA.SelectedValue = RegimenIVA_Get(indice)
                DefectoRegimenIVA_Set(indice, False)
            Catch ex As Exception

            End Try
            ' Marked edited even when the default assignment above threw and left the flag raised.
            MarcarHeEditado()
        End If
    End Sub
#End Region

#Region "Combo de Plataforma"

    Private Sub InicializaComboPlataformaFiscal()
        ' Items come from PlataformaFiscal.PlataformasDisponibles, keyed by platform ID.
        ComboPlataformaFiscal.DataSource = New BindingSource(PlataformaFiscal.PlataformasDisponibles(), Nothing)
        ComboPlataformaFiscal.DisplayMember = "Value"
        ComboPlataformaFiscal.ValueMember = "Key"
    End Sub

    ''' <summary>
    ''' A user choice goes through AsignaPlataformaFiscal, which also rebuilds the certificate and
    ''' device lists for the new platform.
    ''' </summary>
    Private Sub ComboPlataformaFiscal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPlataformaFiscal.SelectedIndexChanged
        If Not _ControlesInicializados Then Exit Sub
        Try
            Dim ItemSeleccionado As KeyValuePair(Of EnumeracionesFiscales.PlataformaFiscalID, String) = CType(Me.ComboPlataformaFiscal.SelectedItem, KeyValuePair(Of EnumeracionesFiscales.PlataformaFiscalID, String))
            AsignaPlataformaFiscal(ItemSeleccionado.Key)
            MarcarHeEditado()
        Catch ex As Exception
            'DoNothing
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the regime combos: NoAsignada, or an exception while applying the stored
    ''' platform, makes the most recent platform the default and marks the session edited.
    ''' </summary>
    Private Sub SincronizaComboPlataformaFiscal()
        If _Config.Plataforma = EnumeracionesFiscales.PlataformaFiscalID.NoAsignada Then
            _ValorDefectoComboPlataformaFiscal = True
        End If
        If Not _ValorDefectoComboPlataformaFiscal Then
            If _Config.Plataforma <> EnumeracionesFiscales.PlataformaFiscalID.NoAsignada Then
                Try
                    Me.ComboPlataformaFiscal.SelectedValue = _Config.Plataforma
                    AsignaPlataformaFiscal(_Config.Plataforma)
                Catch ex As Exception
                    _ValorDefectoComboPlataformaFiscal = True
                End Try
            End If
        End If
        If _ValorDefectoComboPlataformaFiscal Then
            Try
                _Config.Plataforma = PlataformaFiscal.GetPlataformasMasReciente()
                Me.ComboPlataformaFiscal.SelectedValue = _Config.Plataforma
                AsignaPlataformaFiscal(_Config.Plataforma)
                _ValorDefectoComboPlataformaFiscal = False
            Catch ex As Exception
                _ValorDefectoComboPlataformaFiscal = True
            End Try
            MarcarHeEditado()
        End If
    End Sub

    ''' <summary>
    ''' Writes the platform and rebuilds the certificate and device lists for it. With NoAsignada no
    ''' platform object is created, so both Inicializa calls return early and the previous lists and
    ''' stored identifiers remain.
    ''' </summary>
    Private Sub AsignaPlataformaFiscal(ByVal Valor As EnumeracionesFiscales.PlataformaFiscalID)
        _Config.Plataforma = Valor
        Dim Plataforma As PlataformaFiscal = Nothing
        If Valor <> EnumeracionesFiscales.PlataformaFiscalID.NoAsignada Then
            ' The factory is given the current LROE mode and start date along with the platform
            ' ID.
            Plataforma = ControlFiscal.PlataformaFiscal.Factory(Valor, _Config.LROE_Modo, _Config.LROE_FechaInicial)
        End If
        InicializaInfoCertificados(Plataforma)
        SincronizaVisualizacionCertificado()
        InicializaInfoNumSerieDispositivo(Plataforma)
        SincronizaInfoNumSerieDispositivo()
    End Sub

#End Region

#Region "Combo de TipoPresentador"
    Private Sub inicializaComboTipoPresentador()
        ComboTipoPresentador.DataSource = New BindingSource(EnumeracionesFiscales.TipoPresentadorDisponibles(), Nothing)
        ComboTipoPresentador.DisplayMember = "Value"
        ComboTipoPresentador.ValueMember = "Key"
    End Sub

    ''' <summary>
    ''' Writes the presenter type into _Config; ignored until the form has been shown, and cast
    ''' errors are swallowed.
    ''' </summary>
    Private Sub ComboTipoPresentador_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboTipoPresentador.SelectedIndexChanged
        If Not _ControlesInicializados Then Exit Sub
        Try
            Dim ItemSeleccionado As KeyValuePair(Of EnumeracionesFiscales.TipoPresentador, String) = CType(Me.ComboTipoPresentador.SelectedItem, KeyValuePair(Of EnumeracionesFiscales.TipoPresentador, String))

            _Config.TipoPresentador = ItemSeleccionado.Key
            MarcarHeEditado()
        Catch ex As Exception
            'do nothing
        End Try
    End Sub
#End Region

#Region "Combo de Modalidad LROE"
    Private Sub inicializaComboModoLROE()
        ComboLROE_Modo.DataSource = New BindingSource(EnumeracionesFiscales.ModoLROE_Disponibles(), Nothing)
        ComboLROE_Modo.DisplayMember = "Value"
        ComboLROE_Modo.ValueMember = "Key"
    End Sub
    ''' <summary>
    ''' Stores only the LROE mode; the platform is left as it is.
    ''' </summary>
    Private Sub ComboLROE_Modo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboLROE_Modo.SelectedIndexChanged
        If Not _ControlesInicializados Then Exit Sub
        Try
            Dim ItemSeleccionado As KeyValuePair(Of EnumeracionesFiscales.ModoLROE, String) = CType(Me.ComboLROE_Modo.SelectedItem, KeyValuePair(Of EnumeracionesFiscales.ModoLROE, String))

            _Config.LROE_Modo = ItemSeleccionado.Key
            MarcarHeEditado()
        Catch ex As Exception
            'DoNothing
        End Try
    End Sub
#End Region

#Region "NumSerieDispositivo"
    ''' <summary>Devuelve el nombre del Dispositivo para un Número de Serie</summary>
    ''' <param name="NumSerieDispositivo">Número de serie del dispositivo</param>
    ''' <returns>Descripción del dispositivo. Si no está en la lista devuelve el propio número de serie. 
    ''' Si no hay número de serie devuelve una cadena vacía</returns>
    Private Function NumSerieDispositivoDescripcion(ByVal NumSerieDispositivo As String) As String
        If String.IsNullOrEmpty(NumSerieDispositivo) Then Return ""
        If _ListaDispositivosDisponibles Is Nothing Then Return NumSerieDispositivo
        ' ContainsKey is checked first because indexing a Dictionary with a missing key throws.
        If Not _ListaDispositivosDisponibles.ContainsKey(NumSerieDispositivo) Then Return NumSerieDispositivo
        Return _ListaDispositivosDisponibles(NumSerieDispositivo)
    End Function
    ''' <summary>Devuelve el valor por defecto para el número de serie del dispositivo</summary>
    ''' <returns>Valor por defecto para el número de serie del dispositivo. 
    ''' Si no hay dispositivos disponibles devuelve cadena vacía</returns>
    Private Function NumSerieDispositivoValorPorDefecto() As String
        If _ListaDispositivosDisponibles Is Nothing Then Return ""
        If _ListaDispositivosDisponibles.Count = 0 Then Return ""
        ' Returns the first key in enumeration order; the empty case was handled above because
        ' First throws on an empty sequence.
        Return _ListaDispositivosDisponibles.Keys.First()
    End Function

    ''' <summary>
    ''' Does nothing without a platform. The serial numbers from UtilsHardware.ListaNumSerieDebug go
    ''' to the platform, whose result maps each serial number to a description. An empty stored
    ''' serial takes the first available one without marking the session edited.
    ''' </summary>
    Private Sub InicializaInfoNumSerieDispositivo(ByVal Plataforma As PlataformaFiscal)
        If Plataforma Is Nothing Then Exit Sub
        'Inicializar la lista de dispositivos disponibles en función de la plataforma 
        Dim DISPOSITIVOS As List(Of String) = UtilsHardware.ListaNumSerieDebug()
        _ListaDispositivosDisponibles = Plataforma.NumerosSerieDispositivoDisponibles(DISPOSITIVOS)

        If String.IsNullOrEmpty(_Config.NumSerieDispositivo) Then _
            _Config.NumSerieDispositivo = NumSerieDispositivoValorPorDefecto()
    End Sub

    ''' <summary>
    ''' An empty or Nothing result from the selection form means no choice and leaves the stored
    ''' value unchanged.
    ''' </summary>
    Private Sub cmdSelectorID_Dispositivo_Click(sender As Object, e As EventArgs) Handles cmdSelectorID_Dispositivo.Click
        Using frm As New FormSeleccionNumSerieDispositivo
            Dim ID_Dispositivo As String = frm.Seleccionar(_ListaDispositivosDisponibles, _Config.NumSerieDispositivo)
            If Not String.IsNullOrEmpty(ID_Dispositivo) Then
                _Config.NumSerieDispositivo = ID_Dispositivo
                Me.lblDispositivo.Text = NumSerieDispositivoDescripcion(ID_Dispositivo)
                MarcarHeEditado()
            End If
        End Using
    End Sub

    Private Sub SincronizaInfoNumSerieDispositivo()
        lblDispositivo.Text = NumSerieDispositivoDescripcion(_Config.NumSerieDispositivo)
    End Sub

#End Region

#Region "Certificados"
    ''' <summary>
    ''' ListaCertificadoDisponibles must have been filled by InicializaInfoCertificados before this
    ''' runs. The type must match and the stored identifier must equal the certificate's
    ''' Identificador; only a device identifier of 17 characters may be a prefix, as
    ''' UtilsCertificados accepts. With no match, the bare identifier is shown.
    ''' </summary>
    Private Function CertificadoDescripcion(ByVal TipoCertificado As EnumeracionesFiscales.TipoCertificado, ByVal ID_Certificado As String) As String
        ' The label reads "[stored identifier / type description] - description". It shows the
        ' stored identifier rather than the certificate's own, which differs when only a
        ' 17-character prefix matched.
        For Each CERT In ListaCertificadoDisponibles
            If CERT.TipoCertificado = TipoCertificado AndAlso _
               (CERT.Identificador = ID_Certificado OrElse _
                (TipoCertificado = EnumeracionesFiscales.TipoCertificado.Dispositivo AndAlso Len(ID_Certificado) = 17 AndAlso CERT.Identificador.StartsWith(ID_Certificado))) Then
                Return $"[{ID_Certificado} / {CERT.TipoCertificadoDescripcion}] - {CERT.Descripcion}"
            End If
        Next
        Return ID_Certificado
    End Function
    ''' <summary>
    ''' Gives the first certificate in list order, or type 0 with an empty identifier when the list
    ''' is empty.
    ''' </summary>
    Private Function CertificadoPorDefecto() As (TipoCertificado As EnumeracionesFiscales.TipoCertificado, ID_Certificado As String)
        For Each CERT In ListaCertificadoDisponibles
            Return (CERT.TipoCertificado, CERT.Identificador)
        Next
        Return (0, "")
    End Function
    Private Sub InicializaInfoCertificados(ByVal Plataforma As PlataformaFiscal)
        ' Without a platform the current list is kept. An empty list exits before a default is
        ' chosen, so an empty stored identifier stays empty.
        If Plataforma Is Nothing Then Exit Sub

        ListaCertificadoDisponibles = UtilsCertificados.ListaSeleccionCertificados(Plataforma)
        If ListaCertificadoDisponibles.Count = 0 Then
            Exit Sub
        End If

        Dim indice As Integer
        For Each CERT In ListaCertificadoDisponibles
            ' Line breaks in descriptions become " / " so each certificate fits on a single line
            ' in the label and the grid.
            CERT.Descripcion = CERT.Descripcion.Replace(vbCrLf, " / ")
            indice += 1
        Next

        ' Only an empty stored identifier is replaced, by the first certificate in the list.
        If String.IsNullOrEmpty(_Config.ID_Certificado) Then
            Dim ELCERT As (TipoCertificado As EnumeracionesFiscales.TipoCertificado, ID_Certificado As String) = CertificadoPorDefecto()
            _Config.TipoCertificado = ELCERT.TipoCertificado
            _Config.ID_Certificado = ELCERT.ID_Certificado
            'aquí no se marca editado
        End If
    End Sub
    ''' <summary>
    ''' Actualiza el texto del control en función del certificado configurado
    ''' </summary>
    Private Sub SincronizaVisualizacionCertificado()
        Me.lblCertificado.Text = CertificadoDescripcion(_Config.TipoCertificado, _Config.ID_Certificado)
    End Sub


    Private Sub cmdSelectorCertificado_Click(sender As Object, e As EventArgs) Handles cmdSelectorCertificado.Click
        Using frm As New FormSeleccionCertificado
            ' The selector receives the current type and identifier; Nothing back means the user
            ' cancelled.
            Dim cert As SelectorCertificado = frm.Seleccionar(ListaCertificadoDisponibles, _Config.TipoCertificado, _Config.ID_Certificado)
            If cert IsNot Nothing Then
                _Config.TipoCertificado = cert.TipoCertificado
                _Config.ID_Certificado = cert.Identificador
                Me.lblCertificado.Text = CertificadoDescripcion(_Config.TipoCertificado, _Config.ID_Certificado)
                MarcarHeEditado()
            End If
        End Using
    End Sub


#End Region

#Region "Cuadros de texto"

    Private Sub txtPresentadorNIF_TextChanged(sender As Object, e As EventArgs) Handles txtPresentadorNIF.TextChanged
        ' Writes to _Config even during the first load; only the edited mark waits for
        ' _ControlesInicializados, as in the other text and check handlers.
        _Config.NIF = txtPresentadorNIF.Text
        If _ControlesInicializados Then MarcarHeEditado()
    End Sub
    Private Sub txtPresentadorRazonSocial_TextChanged(sender As Object, e As EventArgs) Handles txtPresentadorRazonSocial.TextChanged
        _Config.Razon = txtPresentadorRazonSocial.Text
        If _ControlesInicializados Then MarcarHeEditado()
    End Sub

    Private Sub txtApellido1_TextChanged(sender As Object, e As EventArgs) Handles txtApellido1.TextChanged
        _Config.Apellido1 = txtApellido1.Text
        If _ControlesInicializados Then MarcarHeEditado()
    End Sub

    Private Sub txtApellido2_TextChanged(sender As Object, e As EventArgs) Handles txtApellido2.TextChanged
        _Config.Apellido2 = txtApellido2.Text
        If _ControlesInicializados Then MarcarHeEditado()
    End Sub

    Private Sub txtEpigrafe_TextChanged(sender As Object, e As EventArgs) Handles txtEpigrafe.TextChanged
        _Config.Epigrafe = txtEpigrafe.Text
        If _ControlesInicializados Then MarcarHeEditado()
    End Sub

    Private Sub DateLROE_FechaInicial_ValueChanged(sender As Object, e As EventArgs) Handles DateLROE_FechaInicial.ValueChanged
        ' Unlike the text boxes, the date is not written before the form is shown, so loading a
        ' value into the picker cannot overwrite the stored date.
        If Not _ControlesInicializados Then Exit Sub
        _Config.LROE_FechaInicial = DateLROE_FechaInicial.Value
        If _ControlesInicializados Then MarcarHeEditado()
    End Sub

    Private Sub txtSeriesAdicionales_TextChanged(sender As Object, e As EventArgs) Handles txtSeriesAdicionales.TextChanged
        _Config.SeriesAdicionales = txtSeriesAdicionales.Text
        If _ControlesInicializados Then MarcarHeEditado()
    End Sub

    Private Sub checkCriterioCobrosYPagos_CheckedChanged(sender As Object, e As EventArgs) Handles checkCriterioCobrosYPagos.CheckedChanged
        ' The checkbox shows the positive sense of the stored negative flag: checked stores
        ' NOT_CriterioCobrosYPagos = False.
        _Config.NOT_CriterioCobrosYPagos = Not checkCriterioCobrosYPagos.Checked
        If _ControlesInicializados Then MarcarHeEditado()
    End Sub

    Private Sub checkIngresoAComputarIRPFDiferenteBaseImpoIVA_CheckedChanged(sender As Object, e As EventArgs) Handles checkIngresoAComputarIRPFDiferenteBaseImpoIVA.CheckedChanged
        _Config.IngresoAComputarIRPFDiferenteBaseImpoIVA = checkIngresoAComputarIRPFDiferenteBaseImpoIVA.Checked
        If _ControlesInicializados Then MarcarHeEditado()
    End Sub

#End Region

#Region "Grid de IVAS"
    ''' <summary>
    ''' Binding an empty List(Of InfoConfiguracionIVA) makes the grid generate one column per
    ''' property; all are hidden, then only code, percentage and mode description are shown.
    ''' </summary>
    Private Sub InicializaGridIVAS()
        _ConfigurandoGridIVAS = True

        Me.DataGridViewIVAS.Columns.Clear()

        Me.DataGridViewIVAS.Columns.Clear()
        Me.DataGridViewIVAS.DataSource = New List(Of InfoConfiguracionIVA) 'Inicializar la lista con una lista vacía de InfoConfiguracionIVA
        Me.DataGridViewIVAS.SelectionMode = DataGridViewSelectionMode.CellSelect
        Me.DataGridViewIVAS.EditMode = DataGridViewEditMode.EditProgrammatically

        '--- Ocultar todas las columnas y después SOLO hacer visible las que se van a mostrar
        For Each element As DataGridViewColumn In DataGridViewIVAS.Columns
            element.Visible = False
        Next

        Dim ColumnIVACodigo As DataGridViewColumn = DataGridViewIVAS.Columns("CodigoIVA")
        ' Renamed CodIVA, the name DataGridViewIVAS_CellClick uses to read the row's VAT code; the
        ' two names must stay in step.
        ColumnIVACodigo.Name = "CodIVA"
        ColumnIVACodigo.HeaderText = "Cód."
        ColumnIVACodigo.Width = 50
        ColumnIVACodigo.Visible = True
        ColumnIVACodigo.DisplayIndex = 0
        ColumnIVACodigo = Nothing

        Dim ColumnIVAPorcentaje As DataGridViewColumn = DataGridViewIVAS.Columns("PorcentajeIVA")
        ColumnIVAPorcentaje.HeaderText = "%IVA"
        ColumnIVAPorcentaje.Width = 50
        ColumnIVAPorcentaje.Visible = True
        ColumnIVAPorcentaje.DisplayIndex = 1
        ColumnIVAPorcentaje = Nothing

        Dim ColumnIVAModoDescrip As DataGridViewColumn = DataGridViewIVAS.Columns("ExencionDescrip")
        ColumnIVAModoDescrip.HeaderText = "Modo IVA"
        ColumnIVAModoDescrip.Width = 400
        ColumnIVAModoDescrip.Visible = True
        ColumnIVAModoDescrip.DisplayIndex = 2
        ColumnIVAModoDescrip = Nothing

        Dim btn As New DataGridViewButtonColumn
        btn.Width = 50
        btn.Text = "..."
        btn.HeaderText = ""
        btn.UseColumnTextForButtonValue = True
        ' CellClick recognises this column by the name "btn".
        btn.Name = "btn"
        btn.DisplayIndex = 99
        DataGridViewIVAS.Columns.Add(btn)

        If DataGridViewIVAS.SelectedRows.Count > 0 Then DataGridViewIVAS.ClearSelection()
        _ConfigurandoGridIVAS = False
    End Sub

    ''' <summary>
    ''' Binds the configuration's own list, so changes made on _Config show in the grid; a missing
    ''' list shows an empty grid and is not created.
    ''' </summary>
    Private Sub SincronizaGridIVAS()
        If _Config.ListaConfigIVA Is Nothing Then
            DataGridViewIVAS.DataSource = New List(Of InfoConfiguracionIVA)
        Else
            DataGridViewIVAS.DataSource = _Config.ListaConfigIVA
        End If
    End Sub

    ''' <summary>
    ''' Only clicks on the button column of a data row count, since negative indices mean the header
    ''' row or the row header. The row's VAT code and the whole _Config go to the selection form. On
    ''' True the grid is repainted, because a List(Of T) source raises no change notifications.
    ''' </summary>
    Private Sub DataGridViewIVAS_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewIVAS.CellClick
        Try
            If e.ColumnIndex >= 0 AndAlso
               e.RowIndex >= 0 AndAlso
               DataGridViewIVAS.Columns(e.ColumnIndex).Name = "btn" Then
                Dim CodigoIVA As Integer = CInt(DataGridViewIVAS.Rows(e.RowIndex).Cells("CodIVA").Value)

                Using frm As New FormSeleccionExencionIVA
                    If frm.Seleccionar(_Config, CodigoIVA) Then
                        MarcarHeEditado()

                        Me.DataGridViewIVAS.Refresh()
                    End If
                End Using

            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Grid de Terminales"
    ''' <summary>
    ''' Columns are generated from the InfoVisualConfigTERMINAL properties. ConfigTerm stays hidden
    ''' but carries the underlying InfoConfiguracionTERMINAL that delete and cell clicks act on, and
    ''' display indices 0 to 4 place each button after the column it edits.
    ''' </summary>
    Private Sub InicializaGridTerminales()
        _ConfigurandoGridTERMS = True
        Me.GridTerminales.Columns.Clear()

        ' The binding list refuses new rows and grid edits, so every change goes through the
        ' buttons followed by a rebuild.
        _ConfigPorTerminalVisual.AllowEdit = False
        _ConfigPorTerminalVisual.AllowNew = False

        Me.GridTerminales.Columns.Clear()
        Me.GridTerminales.DataSource = _ConfigPorTerminalVisual
        Me.GridTerminales.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.GridTerminales.EditMode = DataGridViewEditMode.EditProgrammatically

        '--- Ocultar todas las columnas y después SOLO hacer visible las que se van a mostrar
        For Each element As DataGridViewColumn In GridTerminales.Columns
            element.Visible = False
        Next

        Dim ColumnCodigoTERM As DataGridViewColumn = Me.GridTerminales.Columns("CodigoTERM")
        ColumnCodigoTERM.HeaderText = "Terminal"
        ColumnCodigoTERM.Width = 65
        ColumnCodigoTERM.Visible = True
        ColumnCodigoTERM.DisplayIndex = 0
        ColumnCodigoTERM = Nothing

        Dim ColumnCertificado As DataGridViewColumn = Me.GridTerminales.Columns("InfoCertificado")
        ColumnCertificado.HeaderText = "Certificado"
        ColumnCertificado.Width = 500
        ColumnCertificado.Visible = True
        ColumnCertificado.DisplayIndex = 1
        ColumnCertificado = Nothing

        Dim btnCert As New DataGridViewButtonColumn
        btnCert.Width = 50
        btnCert.Text = "..."
        btnCert.HeaderText = ""
        btnCert.UseColumnTextForButtonValue = True
        btnCert.Name = "btnCert"
        btnCert.DisplayIndex = 2
        Me.GridTerminales.Columns.Add(btnCert)

        Dim ColumnNumeroSerieDispositivo As DataGridViewColumn = Me.GridTerminales.Columns("InfoNumSerieDispositivo")
        ColumnNumeroSerieDispositivo.HeaderText = "Nº serie dispositivo"
        ColumnNumeroSerieDispositivo.Width = 250
        ColumnNumeroSerieDispositivo.Visible = True
        ColumnNumeroSerieDispositivo.DisplayIndex = 3
        ColumnNumeroSerieDispositivo = Nothing

        Dim btnDisp As New DataGridViewButtonColumn
        btnDisp.Width = 50
        btnDisp.Text = "..."
        btnDisp.HeaderText = ""
        btnDisp.UseColumnTextForButtonValue = True
        btnDisp.Name = "btnDisp"
        btnDisp.DisplayIndex = 4
        Me.GridTerminales.Columns.Add(btnDisp)

        _ConfigurandoGridTERMS = False
    End Sub

    ''' <summary>
    ''' Rebuilds every display row from _Config.ListaConfigTERMINAL with readable certificate and
    ''' device text, so changes to the underlying objects appear only after this runs; an absent or
    ''' empty list leaves the grid empty.
    ''' </summary>
    Public Sub SincronizaInfoTerminales()
        _ConfigPorTerminalVisual.Clear()
        If _Config.ListaConfigTERMINAL Is Nothing Then Exit Sub
        If _Config.ListaConfigTERMINAL.Count = 0 Then Exit Sub
        For Each reg In _Config.ListaConfigTERMINAL
            _ConfigPorTerminalVisual.Add(New InfoVisualConfigTERMINAL With {
                .CodigoTERM = reg.CodigoTERM,
                .InfoCertificado = CertificadoDescripcion(reg.TipoCertificado, reg.ID_Certificado),
                .InfoNumSerieDispositivo = NumSerieDispositivoDescripcion(reg.NumSerieDispositivo),
                .ConfigTerm = reg})
        Next
        If Me.GridTerminales.SelectedRows.Count > 0 Then Me.GridTerminales.ClearSelection()
    End Sub

    Private Sub cmdTerminalADD_Click(sender As Object, e As EventArgs) Handles cmdTerminalADD.Click
        ' Only _TerminalPropio can be added, and only once per configuration. The new line starts
        ' with the configuration-level certificate and the first available device.
        If ConfigUsuarioUtils.ConfigTerminalYaExiste(_Config, _TerminalPropio) Then
            Dim r As DialogResult = FormMensaje.MostrarMensaje($"EL TERMINAL {_TerminalPropio} YA EXISTE Y NO SE PUEDE VOLVER A AGREGAR", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
            Exit Sub
        End If

        If _Config.ListaConfigTERMINAL Is Nothing Then _Config.ListaConfigTERMINAL = New List(Of InfoConfiguracionTERMINAL)
        _Config.ListaConfigTERMINAL.Add(New InfoConfiguracionTERMINAL(_TerminalPropio, _Config.TipoCertificado, _Config.ID_Certificado, NumSerieDispositivoValorPorDefecto()))
        SincronizaInfoTerminales()
        MarcarHeEditado()
    End Sub

    Private Sub cmdTerminalDelete_Click(sender As Object, e As EventArgs) Handles cmdTerminalDelete.Click
        ' FullRowSelect makes a clicked cell select its whole row. The first selected row is used,
        ' and its hidden ConfigTerm cell gives the object to remove after confirmation.
        If Me.GridTerminales.SelectedRows.Count = 0 Then Exit Sub

        Dim FILA As DataGridViewRow = Me.GridTerminales.SelectedRows(0)
        Dim EL_CERTIFICADO As InfoConfiguracionTERMINAL = CType(FILA.Cells("ConfigTerm").Value, InfoConfiguracionTERMINAL)
        If EL_CERTIFICADO Is Nothing Then Exit Sub

        Dim R As DialogResult = FormMensaje.MostrarMensaje($"¿DESEA BORRA LA CONFIGURACIÓN DEL TERMINAL {EL_CERTIFICADO.CodigoTERM}?", "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, Nothing)
        If R <> DialogResult.Yes Then
            Exit Sub
        End If

        _Config.ListaConfigTERMINAL.Remove(EL_CERTIFICADO)
        SincronizaInfoTerminales()
        MarcarHeEditado()
    End Sub

    Private Sub GridTerminales_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles GridTerminales.CellClick
        ' The two button columns open the certificate and device selectors for the clicked line.
        ' Lines belonging to other terminals are refused with a message, and errors are swallowed.
        Try
            If e.ColumnIndex >= 0 AndAlso
               e.RowIndex >= 0 AndAlso
               GridTerminales.Columns(e.ColumnIndex).Name = "btnCert" Then

                Dim ConfigTerm As InfoConfiguracionTERMINAL =
                    CType(GridTerminales.Rows(e.RowIndex).Cells("ConfigTerm").Value, InfoConfiguracionTERMINAL)

                If ConfigTerm Is Nothing Then Exit Sub

                '--- Sólo se permite hacer cambios en la línea que corresponde al terminal actual
                If ConfigTerm.CodigoTERM <> _TerminalPropio Then
                    Dim RE_CERT As DialogResult = FormMensaje.MostrarMensaje($"LA LÍNEA SOLO SE PUEDE EDITAR DESDE EL TERMINAL PROPIO {_TerminalPropio}", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
                    Exit Sub
                End If

                Using frm As New FormSeleccionCertificado
                    ' Uses the same certificate list as the configuration-level selector, built
                    ' for the current platform.
                    Dim cert As SelectorCertificado = frm.Seleccionar(ListaCertificadoDisponibles, ConfigTerm.TipoCertificado, ConfigTerm.ID_Certificado)
                    If cert IsNot Nothing Then
                        ConfigTerm.TipoCertificado = cert.TipoCertificado
                        ConfigTerm.ID_Certificado = cert.Identificador
                        SincronizaInfoTerminales()
                        MarcarHeEditado()
                    End If
                End Using
            End If
            If e.ColumnIndex >= 0 AndAlso
               e.RowIndex >= 0 AndAlso
               GridTerminales.Columns(e.ColumnIndex).Name = "btnDisp" Then

                Dim ConfigTerm As InfoConfiguracionTERMINAL =
                    CType(GridTerminales.Rows(e.RowIndex).Cells("ConfigTerm").Value, InfoConfiguracionTERMINAL)

                If ConfigTerm Is Nothing Then Exit Sub

                '--- Sólo se permite hacer cambios en la línea que corresponde al terminal actual
                If ConfigTerm.CodigoTERM <> _TerminalPropio Then
                    Dim RE_CERT As DialogResult = FormMensaje.MostrarMensaje($"LA LÍNEA SOLO SE PUEDE EDITAR DESDE EL TERMINAL PROPIO {_TerminalPropio}", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
                    Exit Sub
                End If

                Using frm As New FormSeleccionNumSerieDispositivo
                    Dim ID_Dispositivo As String = frm.Seleccionar(_ListaDispositivosDisponibles, ConfigTerm.NumSerieDispositivo)
                    If Not String.IsNullOrEmpty(ID_Dispositivo) Then
                        ConfigTerm.NumSerieDispositivo = ID_Dispositivo
                        SincronizaInfoTerminales()
                        MarcarHeEditado()
                    End If
                End Using
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Grid Epígrafes"

    Private Sub InicializaGridEpigrafes()
        ' The grid is bound through InfoConfiguracionEPIGRAFESBindingSource, which
        ' SincronizaGridEpigrafes fills; here any selected row is only cleared.
        If Me.GridEpigrafes.SelectedRows.Count > 0 Then Me.GridEpigrafes.ClearSelection()
    End Sub

    Private Sub SincronizaGridEpigrafes()
        ' A missing list is replaced by an empty one stored in the configuration, so the binding
        ' source always holds the configuration's own list.
        If _Config.DesgloseEpigrafes Is Nothing Then
            _Config.DesgloseEpigrafes = New List(Of InfoConfiguracionEPIGRAFES)
        End If
        Me.InfoConfiguracionEPIGRAFESBindingSource.DataSource = _Config.DesgloseEpigrafes
    End Sub

    Private Sub GridEpigrafes_KeyDown(sender As Object, e As KeyEventArgs) Handles GridEpigrafes.KeyDown
        ' Enter is consumed so the grid does not move to the next row, and the current cell enters
        ' edit mode with its text selected.
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Me.GridEpigrafes.BeginEdit(True)
        End If
    End Sub

#End Region

#End Region

End Class
