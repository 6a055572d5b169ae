' Modal editor for a list of per-terminal fiscal configuration entities, where terminal 0 is the
' general configuration and any other number is a company-specific one. Seleccionar takes the
' caller's list, makes terminal 0 current and shows the dialog. ConfigurarTerminal puts one entity
' in _Config, and every control handler writes straight into that entity. The first copy into the
' controls waits for the Shown event, and _ControlesInicializados plus the _Configurando flags
' keep binding-time events from counting as user edits. Nothing reaches the database until the
' dialog closes with a confirmed save; then deleted entities are removed and the remaining ones
' are stored.
Imports ControlFiscal

Public Class FormConfiguracionControlFiscalMultiempresa

    Private _HePulsadoGrabar As Boolean
    Private _HeEditado As Boolean
    ''' <summary>
    ''' This is the caller's list object itself, not a copy. Entities added by ConfigurarTerminal
    ''' and removed by EmpresaBorrar change the caller's list directly, and so do edits made through
    ''' _Config.
    ''' </summary>
    Private _Configuraciones As List(Of IConfigUsuarioEntity)
    ''' <summary>
    ''' Entities removed in the dialog. Seleccionar deletes them from the database only after a
    ''' confirmed save, and it deletes them before the remaining ones are stored.
    ''' </summary>
    Private _ConfiguracionesBorradas As List(Of IConfigUsuarioEntity)
    ''' <summary>
    ''' The entity currently being edited. All synchronisation and event handlers read and write
    ''' this object, so it must be set before any of them runs.
    ''' </summary>
    Private _Config As IConfigUsuarioEntity
    Private _BaseDatos As IControlFiscalBaseDatos
    Private _FormularioVisualizado As Boolean
    Private _TerminalEdicion As Integer
    Private _ControlesInicializados As Boolean
    ''' <summary>
    ''' When True, the matching Sincroniza method replaces the stored value with a default and marks
    ''' the form edited, instead of selecting the stored value.
    ''' </summary>
    Private _ValorDefectoComboRegimenFiscal As Boolean
    Private _ValorDefectoComboPlataformaFiscal As Boolean
    Private _ValorDefectoIdentificadorDispositivo As Boolean
    Private ListaCertificadoDisponibles As List(Of SelectorCertificado)
    Private SelectorCertificado As SelectorCertificado
    Private _ConfigurandoComboEmpesasTerminales As Boolean
    Private _ConfigurandoGridIVAS As Boolean
    Private _ConfigurandoGridTERMS As Boolean
    ''' <summary>
    ''' Maps a device serial number to its description. It is reloaded whenever a platform is
    ''' assigned, and descriptions and defaults are looked up in it.
    ''' </summary>
    Private _ListaDispositivosDisponibles As Generic.Dictionary(Of String, String)
    ''' <summary>
    ''' The terminal this form runs on. Only this terminal can be added to, or edited in, the
    ''' terminals grid.
    ''' </summary>
    Private _TerminalPropio As Integer
    ''' <summary>
    ''' Read-only rows shown in GridTerminales, rebuilt from _Config.ListaConfigTERMINAL by
    ''' SincronizaInfoTerminales.
    ''' </summary>
    Private _ConfigPorTerminalVisual As New ComponentModel.BindingList(Of InfoVisualConfigTERMINAL)

    ''' <summary>
    ''' Returns True only when the user confirmed a save. In that case the database changes have
    ''' already been applied when the method returns; on cancel the database is not touched.
    ''' </summary>
    Public Function Seleccionar(BaseDatos As IControlFiscalBaseDatos, Configuraciones As List(Of IConfigUsuarioEntity), TerminalPropio As Integer) As Boolean


        _HePulsadoGrabar = False
        Me.Titulo.Text = $"CONFIGURACIÓN CONTROL FISCAL MULTIEMPRESA [TERMINAL {TerminalPropio}]"
        Me._BaseDatos = BaseDatos
        Me._TerminalPropio = TerminalPropio
        Me._Configuraciones = Configuraciones
        Me._ConfiguracionesBorradas = New List(Of IConfigUsuarioEntity)
        ' Controls are bound before a terminal is chosen, so ConfigurarTerminal can set
        ' SelectedValue on a combo that already has its data source.
        InicializaControles()
        ' _FormularioVisualizado is still False at this point, so no values are copied into the
        ' controls here. The Shown handler does that copy.
        ConfigurarTerminal(0)
        Me.ShowDialog()


        ' cmdGrabar_Click sets this flag only after validation passed and the user confirmed, then
        ' closes the form. Execution continues here once ShowDialog returns.
        If Me._HePulsadoGrabar Then

            'Borramos las configuraciones
            For Each Config As IConfigUsuarioEntity In Me._ConfiguracionesBorradas
                If BaseDatos IsNot Nothing AndAlso Config IsNot Nothing Then
                    BaseDatos.ConfigUsuarioDelete(Config)
                End If
            Next

            'Grabamos las configuraciones
            For Each Config As IConfigUsuarioEntity In Configuraciones
                If BaseDatos IsNot Nothing AndAlso Config IsNot Nothing Then
                    ' Each entity is stored under its own Terminal number, so added terminals are
                    ' stored alongside the existing ones.
                    BaseDatos.ConfigUsuarioSet(Config, Config.Terminal)
                End If
            Next
        End If


        Return _HePulsadoGrabar
    End Function

    ''' <summary>
    ''' Finds the entity for Terminal. If none exists, it obtains a new one from the database layer,
    ''' adds it to the list and switches every default flag on, so the Sincroniza methods fill in a
    ''' default regime, platform and device.
    ''' </summary>
    Private Sub ConfigurarTerminal(Terminal As Integer)


        _TerminalEdicion = Terminal
        _Config = Nothing
        ' The list is copied into an array before the loop. This loop only reads it and stops at
        ' the first matching terminal.
        For Each ConfigUsuario In _Configuraciones.ToArray

            If ConfigUsuario.Terminal = Terminal Then
                Me._Config = ConfigUsuario
                Exit For
            End If
        Next

        If Me._Config Is Nothing Then
            Me._ValorDefectoComboRegimenFiscal = True
            Me._ValorDefectoComboPlataformaFiscal = True
            Me._ValorDefectoIdentificadorDispositivo = True
            Dim Nuevo As IConfigUsuarioEntity = _BaseDatos.ConfigUsuarioGet(Terminal)
            _Configuraciones.Add(Nuevo)
            Me._Config = Nuevo
            MarcarHeEditado()
        Else
            Me._ValorDefectoComboRegimenFiscal = False
            Me._ValorDefectoComboPlataformaFiscal = False
            Me._ValorDefectoIdentificadorDispositivo = False
        End If

        ' PlataformaMigrada derives a platform from the current platform, the LROE mode and the
        ' LROE start date. When the result differs from the stored value, it is stored and the
        ' form counts as edited even though the user changed nothing.
        Dim PlataformaNueva As EnumeracionesFiscales.PlataformaFiscalID = PlataformaFiscal.PlataformaMigrada(_Config.Plataforma, _Config.LROE_Modo, _Config.LROE_FechaInicial)
        If Not PlataformaNueva = _Config.Plataforma Then
            _Config.Plataforma = PlataformaNueva
            MarcarHeEditado()
        End If


        ' Rebuilds the company combo so it includes a newly created terminal, and selects the
        ' terminal being edited.
        InicializaComboEmpresaPorTerminal(Terminal)

        ' Once the form has been shown, _ControlesInicializados is already True while values are
        ' copied, so the combo change handlers fire and write the selected values back into the
        ' new _Config.
        If Me._FormularioVisualizado Then
            Me.TraspasaDatosAControles()
            Me._ControlesInicializados = True
        End If

    End Sub

    Private Sub btnEmpresaAgregar_Click(sender As Object, e As EventArgs) Handles btnEmpresaAgregar.Click

        ' Seleccionar returns a pair: Item2 tells whether the user accepted, and Item1 is the
        ' chosen terminal number.
        Using Formulario As New FormSeleccionEmpresaTerminal
            Dim Resultado = Formulario.Seleccionar()

            If Resultado.Item2 Then
                Dim ErrorMsg As String = Me.EmpresaCrear(Resultado.Item1)
                If Not ErrorMsg = "" Then MensajeError(ErrorMsg)
            End If
        End Using
    End Sub

    Private Sub btnEmpresaBorrar_Click(sender As Object, e As EventArgs) Handles btnEmpresaBorrar.Click
        Dim ErrorMsg As String = Me.EmpresaBorrar(_TerminalEdicion)
        If Not ErrorMsg = "" Then MensajeError(ErrorMsg)
    End Sub

    ''' <summary>
    ''' Returns an error text, or "" on success. Terminal 0 is rejected because it is the general
    ''' configuration, which always comes from the initial list or is created by Seleccionar. A
    ''' terminal that already exists is also rejected, which keeps the combo's dictionary keys
    ''' unique.
    ''' </summary>
    Private Function EmpresaCrear(Terminal As Integer) As String

        If Terminal = 0 Then
            Return "TERMINAL INCORRECTO"
        End If

        For Each ConfigUsuario In _Configuraciones
            If Terminal = ConfigUsuario.Terminal Then
                Return $"EL TERMINAL {Terminal} YA EXISTE"
            End If
        Next

        ConfigurarTerminal(Terminal)
        Return ""
    End Function

    ''' <summary>
    ''' Terminal 0, the general configuration, cannot be deleted. If the user answers No, the method
    ''' returns "" so no error message appears.
    ''' </summary>
    Private Function EmpresaBorrar(Terminal As Integer) As String

        If Terminal = 0 Then
            Return "EMPRESA INCORRECTA"
        End If


        Dim Resp As DialogResult = FormMensaje.MostrarMensaje($"¿DESEA BORRAR LA EMPRESA ASOCIADA AL TERMINAL {Terminal}?", "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, Nothing)
        If Resp <> Windows.Forms.DialogResult.Yes Then Return ""

        For Each ConfigUsuario In _Configuraciones
            If Terminal = ConfigUsuario.Terminal Then
                _ConfiguracionesBorradas.Add(ConfigUsuario)
                ' Removing an item from the list being enumerated is allowed here only because
                ' Exit For follows straight after, before the enumerator moves on.
                _Configuraciones.Remove(ConfigUsuario)
                Me.MarcarHeEditado()
                Exit For
            End If
        Next


        ' After a deletion, or when the terminal was not found, editing returns to the general
        ' configuration.
        ConfigurarTerminal(0)
        Return ""
    End Function

    Private Sub MensajeError(Mensaje As String)
        Dim Resp As DialogResult = FormMensaje.MostrarMensaje(Mensaje, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
    End Sub



    Private Sub cmdGrabar_Click(sender As Object, e As EventArgs) Handles cmdGrabar.Click

        ' Only the entity currently being edited is validated. Any error text blocks the save,
        ' while warning text is shown and the save can still go ahead.
        Dim Avisos As (ListaError As String, ListaAviso As String) = _BaseDatos.ValidarAntesDeGrabar(New List(Of IConfigUsuarioEntity) From {Me._Config})
        Dim Msg As String = Avisos.ListaError
        If Not Msg = "" Then
            FormMensaje.MostrarMensaje(Msg, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
            Exit Sub
        End If

        Dim Msg2 As String = Avisos.ListaAviso
        If Not Msg2 = "" Then
            FormMensaje.MostrarMensaje(Msg2, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, Nothing)
        End If


        Dim RespuestaGrabar As DialogResult = FormMensaje.MostrarMensaje("¿DESEA GRABAR LOS CAMBIOS REALIZADOS?", "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, Nothing)
        If Not RespuestaGrabar = Windows.Forms.DialogResult.Yes Then Exit Sub
        Me._HePulsadoGrabar = True
        ' Closing only ends ShowDialog. The actual database writes are done by Seleccionar after
        ' the dialog returns.
        Me.Close()
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click

        ' Confirmation is asked only if something was marked as edited; otherwise the dialog
        ' closes at once.
        If Me._HeEditado Then
            Dim RespuestaCancelar As DialogResult = FormMensaje.MostrarMensaje("¿DESEA CANCELAR LOS CAMBIOS REALIZADOS?", "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, Nothing)
            If Not RespuestaCancelar = Windows.Forms.DialogResult.Yes Then Exit Sub
        End If

        Me._HePulsadoGrabar = False
        Me.Close()
    End Sub

    Private Sub MarcarHeEditado()
        Me._HeEditado = True
    End Sub


    ''' <summary>
    ''' Binds the data sources of both combos and both grids once, for the whole life of the dialog.
    ''' Setting _ControlesInicializados to False makes the selection handlers ignore the change
    ''' events raised by this binding.
    ''' </summary>
    Private Sub InicializaControles()

        'Inicializa la selección del régimen IVA
        Call InicializaComboRegimenIVA()

        'Inicializa la selección de la plataforma fiscal
        Call InicializaComboPlataformaFiscal()

        'Inicializa el combo de las exenciones IVA de la plataforma
        Call InicializaGridIVAS()

        'Inicializa la configuración de los terminales
        Call InicializaGridTerminales()

        'Terminado de inicializar a false
        _ControlesInicializados = False


    End Sub

    ''' <summary>
    ''' Copies _Config into the controls. The platform is synchronised before the certificate,
    ''' device and terminal grid because AsignaPlataformaFiscal loads the certificate and device
    ''' lists that their descriptions are looked up in.
    ''' </summary>
    Private Sub TraspasaDatosAControles()

        'NIF Y RAZÓN
        txtPresentadorNIF.Text = _Config.NIF
        ' TextChanged handlers copy these texts back into _Config; because the text just came from
        ' _Config, the value stays the same.
        txtPresentadorRazonSocial.Text = _Config.Razon



        'En este punto relacionamos ciertas variables que interecionan y fijamos valores por defecto

        'Sincronizamos el combo del régimen de IVA
        Call SincronizaComboRegimenIVA()

        'Sincronizamos el combo de la plataforma fiscal
        Call SincronizaComboPlataformaFiscal()

        'Sincronizamos el certificado, que depende de la plataforma fiscal
        Call SincronizaVisualizacionCertificado()

        'Sincronizamos el dispositivo, que depende de la plataforma
        Call SincronizaInfoNumSerieDispositivo()

        'Sincronizamos el grid informativo de los terminales
        Call SincronizaInfoTerminales()

        'Configura el Grid con las exenciones desde el régimen de IVA
        Call SincronizaGridIVAS()


    End Sub

    Private Sub FormConfiguracionControlFiscal_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' The first copy into the controls is done here because ConfigurarTerminal skipped it
        ' before the form was shown.
        Me.TraspasaDatosAControles()

        Me.DataGridViewIVAS.ClearSelection()


        ' Both flags are set only after the copy, so the defaults chosen during the copy do not
        ' make the selection handlers write into _Config. From here on, user changes are tracked.
        Me._FormularioVisualizado = True
        Me._ControlesInicializados = True

    End Sub

#Region "PRESENTADOR.TERMINAL"

    ''' <summary>
    ''' Fills the combo from a dictionary keyed by terminal number, with terminal 0 labelled as the
    ''' general configuration. Dictionary.Add throws on a repeated terminal number.
    ''' </summary>
    Private Sub InicializaComboEmpresaPorTerminal(Terminal As Integer)

        ' Setting DataSource and SelectedValue raises SelectedIndexChanged; this flag stops that
        ' handler from switching terminals in the middle of the rebuild.
        _ConfigurandoComboEmpesasTerminales = True

        Dim ListaEmpresas As New Generic.Dictionary(Of Integer, String)
        For Each ConfigUsuario In _Configuraciones
            If ConfigUsuario.Terminal = 0 Then
                ListaEmpresas.Add(ConfigUsuario.Terminal, "Configuración general")
            Else
                ListaEmpresas.Add(ConfigUsuario.Terminal, $"Configuración específica del terminal {ConfigUsuario.Terminal}")
            End If
        Next

        Me.ComboEmpresasTerminal.DataSource = New BindingSource(ListaEmpresas, Nothing)
        ComboEmpresasTerminal.DisplayMember = "Value"
        ComboEmpresasTerminal.ValueMember = "Key"
        ComboEmpresasTerminal.SelectedValue = Terminal

        _ConfigurandoComboEmpesasTerminales = False
    End Sub
    Private Sub ComboEmpresasTerminal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboEmpresasTerminal.SelectedIndexChanged
        If Not Me._ControlesInicializados Then Exit Sub
        If Me._ConfigurandoComboEmpesasTerminales Then Exit Sub
        Try
            Dim Item As KeyValuePair(Of Integer, String) = CType(ComboEmpresasTerminal.SelectedItem, KeyValuePair(Of Integer, String))
            ' A switch happens only when the chosen key differs from the terminal being edited, so
            ' reselecting the same entry does not reload it. Any exception is ignored and leaves
            ' the current terminal in place.
            If Not Item.Key = Me._TerminalEdicion Then
                ConfigurarTerminal(Item.Key)
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "PRESENTADOR.REGIMEN IVA"


    ''' <summary>
    ''' Key is the regime enumeration value and Value its description, so SelectedValue can be set
    ''' straight from _Config.RegimenIVA.
    ''' </summary>
    Private Sub InicializaComboRegimenIVA()
        Dim ListaRegimenIVA As New Generic.Dictionary(Of EnumeracionesFiscales.TipoRegimenIVA, String)
        For Each Item In EnumeracionesFiscales.ListaInfoRegimenIVA
            ListaRegimenIVA.Add(Item.RegimenIVA, Item.Descripcion)
        Next
        Me.ComboPresentadorRegimenIVA.DataSource = New BindingSource(ListaRegimenIVA, Nothing)
        Me.ComboPresentadorRegimenIVA.DisplayMember = "Value"
        Me.ComboPresentadorRegimenIVA.ValueMember = "Key"
    End Sub

    Private Sub ComboPresentadorRegimenIVA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPresentadorRegimenIVA.SelectedIndexChanged
        If Not _ControlesInicializados Then Exit Sub
        Try
            Dim Item As KeyValuePair(Of EnumeracionesFiscales.TipoRegimenIVA, String) = CType(Me.ComboPresentadorRegimenIVA.SelectedItem, KeyValuePair(Of EnumeracionesFiscales.TipoRegimenIVA, String))
            _Config.RegimenIVA = Item.Key
            Call MarcarHeEditado()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the stored regime unless it is the not-selected value or a default was requested. For
    ''' example, a new terminal arrives with the default flag on, gets the general regime T01 and is
    ''' marked edited.
    ''' </summary>
    Private Sub SincronizaComboRegimenIVA()

        If _Config.RegimenIVA = EnumeracionesFiscales.TipoRegimenIVA.T999_NoSeleccionado Then Me._ValorDefectoComboRegimenFiscal = True

        If Me._ValorDefectoComboRegimenFiscal = False Then
            Try
                Me.ComboPresentadorRegimenIVA.SelectedValue = _Config.RegimenIVA
            Catch ex As Exception
                ' If selecting the stored value throws, the method falls through to the default
                ' below.
                Me._ValorDefectoComboRegimenFiscal = True
            End Try

        End If

        If Me._ValorDefectoComboRegimenFiscal = True Then
            Try
                _Config.RegimenIVA = EnumeracionesFiscales.TipoRegimenIVA.T01_RegimenGeneral
                Me.ComboPresentadorRegimenIVA.SelectedValue = _Config.RegimenIVA
                Me._ValorDefectoComboRegimenFiscal = False
            Catch ex As Exception

            End Try

            MarcarHeEditado()

        End If

    End Sub

#End Region

#Region "PRESENTADOR.PLATAFORMA FISCAL"

    ''' <summary>
    ''' PlataformaFiscal.PlataformasDisponibles supplies the Key/Value pairs, keyed by platform
    ''' identifier.
    ''' </summary>
    Private Sub InicializaComboPlataformaFiscal()
        Me.ComboPlataformaFiscal.DataSource = New BindingSource(PlataformaFiscal.PlataformasDisponibles, Nothing)
        Me.ComboPlataformaFiscal.DisplayMember = "Value"
        Me.ComboPlataformaFiscal.ValueMember = "Key"
    End Sub

    Private Sub ComboPlataformaFiscal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPlataformaFiscal.SelectedIndexChanged
        If Not _ControlesInicializados Then Exit Sub
        Try
            Dim ItemSeleccionado As KeyValuePair(Of EnumeracionesFiscales.PlataformaFiscalID, String) = CType(Me.ComboPlataformaFiscal.SelectedItem, KeyValuePair(Of EnumeracionesFiscales.PlataformaFiscalID, String))
            ' Changing the platform reloads the certificate and device lists and refreshes their
            ' labels through AsignaPlataformaFiscal.
            Me.AsignaPlataformaFiscal(ItemSeleccionado.Key)
            Call MarcarHeEditado()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A stored platform is kept unless it is NoAsignada or a default was requested; otherwise the
    ''' most recent platform becomes the default. Either path calls AsignaPlataformaFiscal, so the
    ''' certificate and device lists are loaded for whichever platform ends up selected.
    ''' </summary>
    Private Sub SincronizaComboPlataformaFiscal()

        If _Config.Plataforma = EnumeracionesFiscales.PlataformaFiscalID.NoAsignada Then Me._ValorDefectoComboPlataformaFiscal = True

        If Me._ValorDefectoComboPlataformaFiscal = False AndAlso Not _Config.Plataforma = EnumeracionesFiscales.PlataformaFiscalID.NoAsignada Then
            Try
                Me.ComboPlataformaFiscal.SelectedValue = _Config.Plataforma
                Me.AsignaPlataformaFiscal(_Config.Plataforma)
            Catch ex As Exception
                Me._ValorDefectoComboPlataformaFiscal = True
            End Try

        End If

        If Me._ValorDefectoComboPlataformaFiscal = True Then
            Try
                _Config.Plataforma = PlataformaFiscal.GetPlataformasMasReciente()
                Me.ComboPlataformaFiscal.SelectedValue = _Config.Plataforma
                Me.AsignaPlataformaFiscal(_Config.Plataforma)
                Me._ValorDefectoComboPlataformaFiscal = False
            Catch ex As Exception
                Me._ValorDefectoComboPlataformaFiscal = True
            End Try

            MarcarHeEditado()

        End If

    End Sub

    ''' <summary>
    ''' Stores the platform, then loads and shows the certificates and devices that the platform
    ''' offers. For NoAsignada no platform object is built and both Inicializa methods return early,
    ''' so the lists from the previous platform stay in place.
    ''' </summary>
    Private Sub AsignaPlataformaFiscal(Valor As EnumeracionesFiscales.PlataformaFiscalID)
        _Config.Plataforma = Valor
        Dim Plataforma As PlataformaFiscal = Nothing

        If Not Valor = EnumeracionesFiscales.PlataformaFiscalID.NoAsignada Then
            ' The mode and date passed here are fixed values, not the ones in _Config. The
            ' instance is used in this method only to load the certificate and device lists.
            Plataforma = PlataformaFiscal.Factory(Valor, EnumeracionesFiscales.ModoLROE.Pruebas_Manual, New Date(2100, 1, 1))
        End If
        InicializaInfoCertificados(Plataforma)
        SincronizaVisualizacionCertificado()

        Call InicializaInfoNumSerieDispositivo(Plataforma)
        Call SincronizaInfoNumSerieDispositivo()

    End Sub

#End Region

#Region "PRESENTADOR.DISPOSITIVO"

    ''' <summary>
    ''' Returns "" for an empty serial, when no list is loaded, or when the serial is not in the
    ''' list, so the label goes blank rather than failing.
    ''' </summary>
    Private Function NumSerieDispositivoDescripcion(NumSerieDispositivo As String) As String
        If String.IsNullOrEmpty(NumSerieDispositivo) Then Return ""
        If _ListaDispositivosDisponibles Is Nothing Then Return ""
        If Not _ListaDispositivosDisponibles.ContainsKey(NumSerieDispositivo) Then Return ""
        Return _ListaDispositivosDisponibles(NumSerieDispositivo)
    End Function

    ''' <summary>
    ''' Returns the first key as the dictionary enumerates it, or "" when there is no list or it is
    ''' empty.
    ''' </summary>
    Private Function NumSerieDispositivoValorPorDefecto() As String

        If _ListaDispositivosDisponibles Is Nothing Then Return ""
        If _ListaDispositivosDisponibles.Count = 0 Then Return ""
        Return _ListaDispositivosDisponibles.Keys.First
    End Function

    Private Sub InicializaInfoNumSerieDispositivo(Plataforma As PlataformaFiscal)

        If Plataforma Is Nothing Then

            Exit Sub

        End If

        ' The platform turns the hardware serial list into the dictionary of serial numbers and
        ' descriptions it offers.
        Dim ListaSerieDisponible As List(Of String) = UtilsHardware.ListaNumSerieDebug
        _ListaDispositivosDisponibles = Plataforma.NumerosSerieDispositivoDisponibles(ListaSerieDisponible)

        ' A serial number already stored is kept even if it is not in the new list; only an empty
        ' one gets the default.
        If String.IsNullOrEmpty(_Config.NumSerieDispositivo) Then
            _Config.NumSerieDispositivo = NumSerieDispositivoValorPorDefecto()
        End If
    End Sub

    Private Sub cmdSelectorID_Dispositivo_Click(sender As Object, e As EventArgs) Handles cmdSelectorID_Dispositivo.Click

        Using FormSeleccionDispositivo As New FormSeleccionNumSerieDispositivo
            Dim CodigoSeleccionado As String = FormSeleccionDispositivo.Seleccionar(_ListaDispositivosDisponibles, _Config.NumSerieDispositivo)
            ' An empty result is taken to mean the user cancelled, so nothing changes.
            If Not String.IsNullOrEmpty(CodigoSeleccionado) Then

                _Config.NumSerieDispositivo = CodigoSeleccionado
                Me.lblDispositivo.Text = NumSerieDispositivoDescripcion(CodigoSeleccionado)
                MarcarHeEditado()

            End If
        End Using


    End Sub

    Private Sub SincronizaInfoNumSerieDispositivo()
        Me.lblDispositivo.Text = NumSerieDispositivoDescripcion(_Config.NumSerieDispositivo)
    End Sub


#End Region

#Region "CERTIFICADO"


    ''' <summary>
    ''' Used both for the main certificate label and for each row of the terminals grid. The text
    ''' shows the stored ID rather than the full identifier. For example, a 17-character device ID
    ''' that prefixes a longer identifier is displayed as those 17 characters.
    ''' </summary>
    Private Function CertificadoDescripcion(TipoCertificado As EnumeracionesFiscales.TipoCertificado, ID_Certificado As String) As String
        For Each ItemCertificado As SelectorCertificado In Me.ListaCertificadoDisponibles
            ' The type must match, and the stored ID must equal the certificate identifier; only a
            ' device ID of 17 characters may be a prefix, as UtilsCertificados accepts. Returns ""
            ' when no certificate matches.
            If ItemCertificado.TipoCertificado = TipoCertificado AndAlso (ItemCertificado.Identificador = ID_Certificado OrElse
               (TipoCertificado = EnumeracionesFiscales.TipoCertificado.Dispositivo AndAlso Len(ID_Certificado) = 17 AndAlso ItemCertificado.Identificador.StartsWith(ID_Certificado))) Then
                Return $"[{ID_Certificado} / {ItemCertificado.TipoCertificadoDescripcion}] - {ItemCertificado.Descripcion}"
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Takes the first certificate in the list. An empty list gives type 0 and an empty ID.
    ''' </summary>
    Private Function CertificadoPorDefecto() As (TipoCertificado As EnumeracionesFiscales.TipoCertificado, ID_Certificado As String)
        For Each ItemCertificado As SelectorCertificado In Me.ListaCertificadoDisponibles
            Return (ItemCertificado.TipoCertificado, ItemCertificado.Identificador)
        Next
        Return (0, "")
    End Function

    Private Sub InicializaInfoCertificados(Plataforma As PlataformaFiscal)

        If Plataforma Is Nothing Then
            Exit Sub
        End If


        ListaCertificadoDisponibles = UtilsCertificados.ListaSeleccionCertificados(Plataforma)
        ' With no certificates, no default is assigned and the stored certificate is left as it
        ' was.
        If ListaCertificadoDisponibles.Count = 0 Then Exit Sub


        Dim Contador As Integer
        For Each Item In ListaCertificadoDisponibles
            ' Line breaks in descriptions are replaced so each description fits on the one-line
            ' label and in one grid cell.
            Item.Descripcion = Item.Descripcion.Replace(ControlChars.NewLine, " / ")
            Contador = Contador + 1
        Next

        ' A default certificate is filled in only when none is stored, so switching platforms does
        ' not overwrite a chosen certificate.
        If String.IsNullOrEmpty(_Config.ID_Certificado) Then
            Dim Defecto = Me.CertificadoPorDefecto()
            _Config.TipoCertificado = Defecto.TipoCertificado
            _Config.ID_Certificado = Defecto.ID_Certificado
        End If


    End Sub

    Private Sub SincronizaVisualizacionCertificado()
        Me.lblCertificado.Text = CertificadoDescripcion(_Config.TipoCertificado, _Config.ID_Certificado)
    End Sub

    Private Sub cmdSelectorCertificado_Click(sender As Object, e As EventArgs) Handles cmdSelectorCertificado.Click


        Using Formulario As New ControlFiscal.UserInterface.FormSeleccionCertificado


            Dim CertificadoSeleccionado As SelectorCertificado

            CertificadoSeleccionado = Formulario.Seleccionar(ListaCertificadoDisponibles, _Config.TipoCertificado, _Config.ID_Certificado)

            ' Nothing is returned when the selection is cancelled, and then the configuration is
            ' left unchanged.
            If CertificadoSeleccionado IsNot Nothing Then

                _Config.TipoCertificado = CertificadoSeleccionado.TipoCertificado
                _Config.ID_Certificado = CertificadoSeleccionado.Identificador

                Me.lblCertificado.Text = CertificadoDescripcion(_Config.TipoCertificado, _Config.ID_Certificado)
                MarcarHeEditado()

            End If


        End Using

    End Sub


#End Region

#Region "PRESENTADOR.TEXTOS"

    Private Sub txtPresentadorNIF_TextChanged(sender As Object, e As EventArgs) Handles txtPresentadorNIF.TextChanged
        ' The text is written into _Config even before initialisation; only the edited mark waits
        ' until the controls are initialised.
        _Config.NIF = txtPresentadorNIF.Text
        If _ControlesInicializados Then
            Call MarcarHeEditado()
        End If
    End Sub

    Private Sub txtPresentadorRazonSocial_TextChanged(sender As Object, e As EventArgs) Handles txtPresentadorRazonSocial.TextChanged
        _Config.Razon = txtPresentadorRazonSocial.Text
        If _ControlesInicializados Then
            Call MarcarHeEditado()
        End If
    End Sub

#End Region

#Region "CONFIG.GRID IVAS"
    ''' <summary>
    ''' Binding an empty List(Of InfoConfiguracionIVA) makes the grid generate one column per
    ''' property. That lets the code find the columns by name, hide them all and show only code,
    ''' percentage and exemption, followed by a button column.
    ''' </summary>
    Private Sub InicializaGridIVAS()


        _ConfigurandoGridIVAS = True

        DataGridViewIVAS.Columns.Clear()
        ' Both clears run while _ConfigurandoGridIVAS is True.
        DataGridViewIVAS.Columns.Clear()

        DataGridViewIVAS.DataSource = New Generic.List(Of InfoConfiguracionIVA)

        DataGridViewIVAS.SelectionMode = DataGridViewSelectionMode.CellSelect
        DataGridViewIVAS.EditMode = DataGridViewEditMode.EditProgrammatically

        'Ocultamos todas las columnas
        For Each Columna As DataGridViewColumn In DataGridViewIVAS.Columns
            Columna.Visible = False
        Next


        Dim ColumnCodIVA As DataGridViewColumn = DataGridViewIVAS.Columns("CodigoIVA")
        ' The code column is renamed here, so DataGridViewIVAS_CellClick must read the cell
        ' "CodIVA", not "CodigoIVA".
        ColumnCodIVA.Name = "CodIVA"
        ColumnCodIVA.HeaderText = "Cód."
        ColumnCodIVA.Width = 50
        ColumnCodIVA.Visible = True
        ColumnCodIVA.DisplayIndex = 0
        ColumnCodIVA = Nothing


        Dim ColumnPorcIVA As DataGridViewColumn = DataGridViewIVAS.Columns("PorcentajeIVA")
        ColumnPorcIVA.HeaderText = "%IVA"
        ColumnPorcIVA.Width = 50
        ColumnPorcIVA.Visible = True
        ColumnPorcIVA.DisplayIndex = 1
        ColumnPorcIVA = Nothing

        Dim ColumnDescrip As DataGridViewColumn = DataGridViewIVAS.Columns("ExencionDescrip")
        ColumnDescrip.HeaderText = "Exención"
        ColumnDescrip.Width = 400
        ColumnDescrip.Visible = True
        ColumnDescrip.DisplayIndex = 2
        ColumnDescrip = Nothing

        Dim ColumnButton As New DataGridViewButtonColumn
        ColumnButton.Width = 50
        ColumnButton.Text = "..."
        ColumnButton.HeaderText = ""
        ColumnButton.UseColumnTextForButtonValue = True
        ColumnButton.Name = "btn"
        ColumnButton.DisplayIndex = 99
        DataGridViewIVAS.Columns.Add(ColumnButton)

        If DataGridViewIVAS.SelectedRows.Count > 0 Then
            DataGridViewIVAS.ClearSelection()
        End If

        _ConfigurandoGridIVAS = False

    End Sub

    ''' <summary>
    ''' Binds the grid to the configuration's own IVA list, so any change that
    ''' FormSeleccionExencionIVA makes to those objects appears after a Refresh. A missing list
    ''' shows as an empty grid and is not created.
    ''' </summary>
    Private Sub SincronizaGridIVAS()

        If _Config.ListaConfigIVA Is Nothing Then
            Me.DataGridViewIVAS.DataSource = New Generic.List(Of InfoConfiguracionIVA)
        Else
            Me.DataGridViewIVAS.DataSource = _Config.ListaConfigIVA
        End If

    End Sub


    Private Sub DataGridViewIVAS_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewIVAS.CellClick

        Try


            ' Clicks on headers give index -1 and are ignored. Only the "btn" column opens the
            ' exemption selector.
            If e.ColumnIndex < 0 OrElse e.RowIndex < 0 Then Exit Sub

            Select Case DataGridViewIVAS.Columns(e.ColumnIndex).Name
                Case "btn"

                    Dim CodigoIVA As Integer = CInt(DataGridViewIVAS.Rows(e.RowIndex).Cells("CodIVA").Value)
                    Using Formulario As New FormSeleccionExencionIVA

                        ' Seleccionar receives the whole configuration and the row's VAT code, and
                        ' returns True when it changed something.
                        If Formulario.Seleccionar(_Config, CodigoIVA) Then
                            Me.MarcarHeEditado()
                            DataGridViewIVAS.Refresh()
                        End If

                    End Using

            End Select

        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "CONFIG.GRID TERMINALES"
    ''' <summary>
    ''' The grid binds to _ConfigPorTerminalVisual, so its columns come from the properties of
    ''' InfoVisualConfigTERMINAL. The ConfigTerm column stays hidden but still carries the
    ''' underlying object, which the delete and cell-click handlers read.
    ''' </summary>
    Private Sub InicializaGridTerminales()

        _ConfigurandoGridTERMS = True

        GridTerminales.Columns.Clear()

        ' With AllowEdit and AllowNew off, the bound list neither accepts user edits nor offers a
        ' new-row line; rows change only when SincronizaInfoTerminales rebuilds them.
        _ConfigPorTerminalVisual.AllowEdit = False
        _ConfigPorTerminalVisual.AllowNew = False

        GridTerminales.Columns.Clear()

        GridTerminales.DataSource = _ConfigPorTerminalVisual

        GridTerminales.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        GridTerminales.EditMode = DataGridViewEditMode.EditProgrammatically

        'Ocultamos todas las columnas
        For Each Columna As DataGridViewColumn In GridTerminales.Columns
            Columna.Visible = False
        Next

        Dim ColumnCodigoTERM As DataGridViewColumn = GridTerminales.Columns("CodigoTERM")
        ColumnCodigoTERM.HeaderText = "Terminal"
        ColumnCodigoTERM.Width = 65
        ColumnCodigoTERM.Visible = True
        ColumnCodigoTERM.DisplayIndex = 0
        ColumnCodigoTERM = Nothing

        Dim ColumnInfoCertificado As DataGridViewColumn = GridTerminales.Columns("InfoCertificado")
        ColumnInfoCertificado.HeaderText = "Certificado"
        ColumnInfoCertificado.Width = 500
        ColumnInfoCertificado.Visible = True
        ColumnInfoCertificado.DisplayIndex = 1
        ColumnInfoCertificado = Nothing

        Dim ColButtonCert As New DataGridViewButtonColumn
        ColButtonCert.Width = 50
        ColButtonCert.Text = "..."
        ColButtonCert.HeaderText = ""
        ColButtonCert.UseColumnTextForButtonValue = True
        ColButtonCert.Name = "btnCert"
        ColButtonCert.DisplayIndex = 2
        GridTerminales.Columns.Add(ColButtonCert)

        Dim ColumnInfoSerieDisp As DataGridViewColumn = GridTerminales.Columns("InfoNumSerieDispositivo")
        ColumnInfoSerieDisp.HeaderText = "Nº serie dispositivo"
        ColumnInfoSerieDisp.Width = 250
        ColumnInfoSerieDisp.Visible = True
        ColumnInfoSerieDisp.DisplayIndex = 3
        ColumnInfoSerieDisp = Nothing

        Dim ColButtonDisp As New DataGridViewButtonColumn
        ColButtonDisp.Width = 50
        ColButtonDisp.Text = "..."
        ColButtonDisp.HeaderText = ""
        ColButtonDisp.UseColumnTextForButtonValue = True
        ColButtonDisp.Name = "btnDisp"
        ColButtonDisp.DisplayIndex = 4
        GridTerminales.Columns.Add(ColButtonDisp)

        _ConfigurandoGridTERMS = False

    End Sub

    ''' <summary>
    ''' Rebuilds every visual row from _Config.ListaConfigTERMINAL. Each row shows descriptions
    ''' looked up in the certificate and device lists of the current platform, so it must run after
    ''' those lists are loaded.
    ''' </summary>
    Public Sub SincronizaInfoTerminales()

        _ConfigPorTerminalVisual.Clear()
        If _Config.ListaConfigTERMINAL Is Nothing OrElse _Config.ListaConfigTERMINAL.Count = 0 Then Return

        For Each ConfigTERMINAL In _Config.ListaConfigTERMINAL
            _ConfigPorTerminalVisual.Add(New InfoVisualConfigTERMINAL With
                {
                    .CodigoTERM = ConfigTERMINAL.CodigoTERM,
                     .InfoCertificado = CertificadoDescripcion(ConfigTERMINAL.TipoCertificado, ConfigTERMINAL.ID_Certificado),
                     .InfoNumSerieDispositivo = NumSerieDispositivoDescripcion(ConfigTERMINAL.NumSerieDispositivo),
                     .ConfigTerm = ConfigTERMINAL
                 })
        Next

        If GridTerminales.SelectedRows.Count > 0 Then
            GridTerminales.ClearSelection()
        End If


    End Sub

    Private Sub cmdTerminalADD_Click(sender As Object, e As EventArgs) Handles cmdTerminalADD.Click

        ' Only the terminal the form runs on can be added, and only if the check does not report
        ' it as already present.
        If ConfigUsuarioUtils.ConfigTerminalYaExiste(_Config, _TerminalPropio) Then
            Dim dialogResult As DialogResult = FormMensaje.MostrarMensaje($"EL TERMINAL {_TerminalPropio} YA EXISTE Y NO SE PUEDE VOLVER A AGREGAR", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
        Else
            If _Config.ListaConfigTERMINAL Is Nothing Then _Config.ListaConfigTERMINAL = New Generic.List(Of InfoConfiguracionTERMINAL)
            ' The new entry starts with the configuration's own certificate and the default device
            ' serial number.
            _Config.ListaConfigTERMINAL.Add(New InfoConfiguracionTERMINAL(_TerminalPropio, _Config.TipoCertificado, _Config.ID_Certificado, NumSerieDispositivoValorPorDefecto))
            Call SincronizaInfoTerminales()
            Me.MarcarHeEditado()
        End If

    End Sub

    Private Sub cmdTerminalDelete_Click(sender As Object, e As EventArgs) Handles cmdTerminalDelete.Click

        If GridTerminales.SelectedRows.Count = 0 Then Exit Sub

        ' With FullRowSelect, the first selected row is the chosen terminal. Its hidden ConfigTerm
        ' cell holds the same object that is in the list, so Remove finds it.
        Dim FilaSeleccionada = GridTerminales.SelectedRows(0)
        Dim ConfigTerm As InfoConfiguracionTERMINAL = CType(FilaSeleccionada.Cells("ConfigTerm").Value, InfoConfiguracionTERMINAL)

        If ConfigTerm Is Nothing Then Exit Sub
        Dim RespuestBorrado As DialogResult = FormMensaje.MostrarMensaje($"¿DESEA BORRA LA CONFIGURACIÓN DEL TERMINAL {ConfigTerm.CodigoTERM}?", "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, Nothing)
        If Not RespuestBorrado = Windows.Forms.DialogResult.Yes Then Exit Sub
        _Config.ListaConfigTERMINAL.Remove(ConfigTerm)
        Me.SincronizaInfoTerminales()
        Me.MarcarHeEditado()

    End Sub


    Private Sub GridTerminales_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles GridTerminales.CellClick

        Try
            If e.ColumnIndex < 0 OrElse e.RowIndex < 0 Then Exit Sub


            Select Case GridTerminales.Columns(e.ColumnIndex).Name
                Case "btnCert"
                    Dim ConfigTerm As InfoConfiguracionTERMINAL = CType(GridTerminales.Rows(e.RowIndex).Cells("ConfigTerm").Value, InfoConfiguracionTERMINAL)
                    If ConfigTerm Is Nothing Then Exit Sub
                    ' Rows for other terminals are shown but cannot be changed from here. Only
                    ' rows with CodigoTERM equal to _TerminalPropio open a selector.
                    If Not ConfigTerm.CodigoTERM = _TerminalPropio Then
                        Dim Rta0 As DialogResult = FormMensaje.MostrarMensaje($"LA LÍNEA SOLO SE PUEDE EDITAR DESDE EL TERMINAL PROPIO {_TerminalPropio}", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
                        Exit Sub
                    End If

                    Using Formulario As New ControlFiscal.UserInterface.FormSeleccionCertificado

                        Dim CertificadoSeleccionado As SelectorCertificado
                        ' The selector starts from the row's own certificate, but the choice is
                        ' limited to the certificates loaded for the current platform.
                        CertificadoSeleccionado = Formulario.Seleccionar(ListaCertificadoDisponibles, ConfigTerm.TipoCertificado, ConfigTerm.ID_Certificado)

                        If CertificadoSeleccionado IsNot Nothing Then
                            ConfigTerm.TipoCertificado = CertificadoSeleccionado.TipoCertificado
                            ConfigTerm.ID_Certificado = CertificadoSeleccionado.Identificador
                            ' The row object is changed in place, and the grid is then rebuilt so
                            ' its description text matches.
                            SincronizaInfoTerminales()
                            MarcarHeEditado()

                        End If

                    End Using


                Case "btnDisp"
                    Dim ConfigTerm As InfoConfiguracionTERMINAL = CType(GridTerminales.Rows(e.RowIndex).Cells("ConfigTerm").Value, InfoConfiguracionTERMINAL)
                    If ConfigTerm Is Nothing Then Exit Sub
                    If Not ConfigTerm.CodigoTERM = _TerminalPropio Then
                        Dim Rta0 As DialogResult = FormMensaje.MostrarMensaje($"LA LÍNEA SOLO SE PUEDE EDITAR DESDE EL TERMINAL PROPIO {_TerminalPropio}", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
                        Exit Sub
                    End If


                    Using FormSeleccionDispositivo As New FormSeleccionNumSerieDispositivo
                        ' As with the main device button, an empty result means cancel and leaves
                        ' the row unchanged.
                        Dim CodigoSeleccionado As String = FormSeleccionDispositivo.Seleccionar(_ListaDispositivosDisponibles, ConfigTerm.NumSerieDispositivo)
                        If Not String.IsNullOrEmpty(CodigoSeleccionado) Then
                            ConfigTerm.NumSerieDispositivo = CodigoSeleccionado
                            SincronizaInfoTerminales()
                            MarcarHeEditado()
                        End If
                    End Using

            End Select


        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
