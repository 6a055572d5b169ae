' Shows a modal dialog that edits a user fiscal configuration in place and writes it to the
' database only if the user confirms saving. Seleccionar stores the configuration, database and
' own terminal, may migrate the platform, builds the combos and grids, and then shows the form.
' The Shown handler loads the configuration into the controls and only then sets
' _ControlesInicializados, so change handlers ignore that loading. Picking a platform reloads the
' certificate and device lists, which give the descriptions for the main configuration and for
' each terminal row. Every change is written straight into the configuration object, so the
' caller's object keeps edits even when the dialog is cancelled.
Imports System.ComponentModel
Imports ControlFiscal

Public Class FormConfiguracionControlFiscal
    ''' <summary>
    ''' Set to True only by cmdGrabar_Click after the user confirms. Seleccionar saves and returns
    ''' True only when it is set.
    ''' </summary>
    Private _HePulsadoGrabar As Boolean
    ''' <summary>
    ''' Only ever set to True in this class, by MarcarHeEditado. Cancel reads it to decide whether
    ''' to ask before closing.
    ''' </summary>
    Private _HeEditado As Boolean

    ''' <summary>
    ''' The configuration being edited. Handlers write into it directly rather than into a copy.
    ''' </summary>
    Private _Config As IConfigUsuarioEntity
    Private _BaseDatos As IControlFiscalBaseDatos
    ''' <summary>
    ''' False until the Shown handler has loaded the controls. While False, the combo handlers exit
    ''' and the text handlers do not mark an edit, so loading values in code does not count as a
    ''' user change.
    ''' </summary>
    Private _ControlesInicializados As Boolean

    ''' <summary>
    ''' When True, the matching Sincroniza method replaces the stored value with a default instead
    ''' of selecting it. The flag is cleared again only once the default has been applied.
    ''' </summary>
    Private _ValorDefectoComboRegimenFiscal As Boolean
    Private _ValorDefectoComboPlataformaFiscal As Boolean
    Private _ValorDefectoIdentificadorDispositivo As Boolean   'Se refiere al registro que se grabará en la base de datos

    Private ListaCertificadoDisponibles As List(Of SelectorCertificado)             'Lista de todos los certificados disponibles
    Private SelectorCertificado As SelectorCertificado                              'Certificado seleccionado
    Private _ConfigurandoGridIVAS As Boolean
    Private _ConfigurandoGridTERMS As Boolean
    ''' <summary>
    ''' Maps each available device serial number to its description for the current platform. It
    ''' stays Nothing until a platform has been assigned.
    ''' </summary>
    Private _ListaDispositivosDisponibles As Dictionary(Of String, String)
    ''' <summary>
    ''' Only this terminal can be added, and only its grid row can have its certificate or device
    ''' edited.
    ''' </summary>
    Private _TerminalPropio As Integer
    ''' <summary>
    ''' Display rows rebuilt from _Config.ListaConfigTERMINAL. Each row's ConfigTerm holds the same
    ''' InfoConfiguracionTERMINAL object as the configuration list, so grid actions change the
    ''' configuration itself.
    ''' </summary>
    Private _ConfigPorTerminalVisual As New BindingList(Of InfoVisualConfigTERMINAL)

    'Comprobado: si devuelve False significa que no se ha grabado nada
    Public Function Seleccionar(Config As IConfigUsuarioEntity, BaseDatos As IControlFiscalBaseDatos, TerminalPropio As Integer) As Boolean
        ' The title and fields are set before the null check, so the form keeps them even when it
        ' returns without being shown.
        _HePulsadoGrabar = False

        Me.Titulo.Text = $"CONFIGURACIÓN CONTROL FISCAL [TERMINAL {TerminalPropio}]"

        _Config = Config
        _TerminalPropio = TerminalPropio
        _BaseDatos = BaseDatos
        ' If either argument is Nothing, it returns False without opening the dialog or saving.
        If Config Is Nothing OrElse BaseDatos Is Nothing Then Return False

        'Si la HORA ha cambiado un poco, puede ser que el sistema aun no este actualizado en la nueva versión
        'de la plataforma fiscal y haya que actualizar.
        Dim NuevoCodigoPlataforma As EnumeracionesFiscales.PlataformaFiscalID = PlataformaFiscal.PlataformaMigrada(_Config.Plataforma, _Config.LROE_Modo, _Config.LROE_FechaInicial)
        ' A migrated platform is written into the configuration before any control is built, and
        ' it counts as an edit, so Cancel will ask before discarding it.
        If NuevoCodigoPlataforma <> _Config.Plataforma Then
            _Config.Plataforma = NuevoCodigoPlataforma
            Me.MarcarHeEditado()
        End If

        ' This only binds the lists and builds the columns. The stored values are selected later,
        ' in the Shown handler, once ShowDialog is running.
        Me.InicializaControles()
        ' Blocks until Grabar or Cancel closes the form. Closing the window any other way leaves
        ' _HePulsadoGrabar False, so nothing is saved.
        Me.ShowDialog()
        If _HePulsadoGrabar AndAlso BaseDatos IsNot Nothing Then BaseDatos.ConfigUsuarioSet(Config, 0)

        Return _HePulsadoGrabar
    End Function

    ''' <summary>
    ''' The database validates a one-item list holding this configuration and returns a pair. A
    ''' non-empty first item is an error that blocks saving. A non-empty second item is a warning
    ''' that is only shown. After a Yes answer the form closes, and Seleccionar performs the actual
    ''' write.
    ''' </summary>
    Private Sub cmdGrabar_Click(sender As Object, e As EventArgs) Handles cmdGrabar.Click
        Dim ListaConfiguraciones As New List(Of IConfigUsuarioEntity)
        ListaConfiguraciones.Add(_Config)
        Dim Validacion = _BaseDatos.ValidarAntesDeGrabar(ListaConfiguraciones)
        Dim ErrorValidacion As String = Validacion.Item1
        Dim AdvertenciaValidacion As String = Validacion.Item2
        ' VB treats a Nothing string as equal to "", so a Nothing error counts as no error. On an
        ' error, the dialog stays open so the user can correct it.
        If ErrorValidacion <> "" Then
            FormMensaje.MostrarMensaje(ErrorValidacion, "¡ATENCIÓN!", MessageBoxButtons.OK,
                                        MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
            Exit Sub
        End If

        If AdvertenciaValidacion <> "" Then
            FormMensaje.MostrarMensaje(AdvertenciaValidacion, "¡ATENCIÓN!", MessageBoxButtons.OK,
                                        MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, Nothing)
        End If

        Dim Resultado = FormMensaje.MostrarMensaje("¿DESEA GRABAR LOS CAMBIOS REALIZADOS?", "¡ATENCIÓN!", MessageBoxButtons.YesNo,
                                                    MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, Nothing)
        If Resultado <> DialogResult.Yes Then Exit Sub
        _HePulsadoGrabar = True
        Me.Close()
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        ' Confirmation is asked only after some edit. A No answer keeps the dialog open.
        ' Cancelling does not undo values already written into _Config.
        If _HeEditado = True Then
            Dim Resultado = FormMensaje.MostrarMensaje("¿DESEA CANCELAR LOS CAMBIOS REALIZADOS?", "¡ATENCIÓN!", MessageBoxButtons.YesNo,
                                                        MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, Nothing)
            If Resultado <> DialogResult.Yes Then Exit Sub
        End If
        _HePulsadoGrabar = False
        Me.Close()
    End Sub

    Private Sub MarcarHeEditado()
        _HeEditado = True
    End Sub

    Private Sub InicializaControles()
        ' Only a configuration with status Created has its default flags cleared here. Any other
        ' status keeps whatever values the flags already hold.
        If _Config.Status = EntityStatus.Created Then
            _ValorDefectoComboRegimenFiscal = False
            _ValorDefectoComboPlataformaFiscal = False
            _ValorDefectoIdentificadorDispositivo = False
        End If

        Me.InicializaComboRegimenIVA()
        InicializaComboPlataformaFiscal()

        ' The IVA grid is bound straight to the configuration's list, so exemption edits made
        ' through it show up after a refresh.
        Me.InicializaGridIVAS()
        Me.InicializaGridTerminales()
    End Sub

    ''' <summary>
    ''' The order matters. The platform sync loads the certificate and device lists, and the
    ''' certificate label and terminal rows then look their descriptions up in those lists.
    ''' </summary>
    Private Sub TraspasaDatosAControles()
        ' Setting Text raises TextChanged when the value differs, which writes the same value back
        ' into _Config. It is not marked as an edit because _ControlesInicializados is still
        ' False.
        Me.txtPresentadorNIF.Text = _Config.NIF
        Me.txtPresentadorRazonSocial.Text = _Config.Razon

        Me.SincronizaComboRegimenIVA()
        Me.SincronizaComboPlataformaFiscal()

        Me.SincronizaVisualizacionCertificado()
        Me.SincronizaInfoNumSerieDispositivo()

        Me.SincronizaInfoTerminales()
    End Sub

    Private Sub FormConfiguracionControlFiscal_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.TraspasaDatosAControles()

        Me.DataGridViewIVAS.ClearSelection()

        ' Set last, so that the SelectedValue changes made during the sync are ignored by the
        ' combo handlers.
        _ControlesInicializados = True
    End Sub

    Private Sub InicializaComboRegimenIVA()
        ' Adding to the dictionary throws if two entries share a regime. Bound through a
        ' BindingSource, each combo item is a KeyValuePair that shows Value and returns Key as
        ' SelectedValue.
        Dim DescripcionRegimenIVA As New Dictionary(Of EnumeracionesFiscales.TipoRegimenIVA, String)
        For Each InfoRegimen As InfoRegimenIVA In EnumeracionesFiscales.ListaInfoRegimenIVA
            DescripcionRegimenIVA.Add(InfoRegimen.RegimenIVA, InfoRegimen.Descripcion)
        Next

        Me.ComboPresentadorRegimenIVA.DataSource = New BindingSource(DescripcionRegimenIVA, Nothing)
        Me.ComboPresentadorRegimenIVA.DisplayMember = "Value"
        Me.ComboPresentadorRegimenIVA.ValueMember = "Key"
    End Sub

    Private Sub ComboPresentadorRegimenIVA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPresentadorRegimenIVA.SelectedIndexChanged
        If Not _ControlesInicializados Then Exit Sub

        Try
            ' Any failure in the cast or assignment is swallowed, which leaves the configuration
            ' unchanged and not marked as edited.
            Dim RegimenIVA = DirectCast(ComboPresentadorRegimenIVA.SelectedItem, KeyValuePair(Of EnumeracionesFiscales.TipoRegimenIVA, String))

            _Config.RegimenIVA = RegimenIVA.Key
            MarcarHeEditado()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub SincronizaComboRegimenIVA()
        ' Comparing an enum with Nothing compares it with zero, so a regime stored as 0 is treated
        ' as unset and gets the default.
        If _Config.RegimenIVA = Nothing Then _ValorDefectoComboRegimenFiscal = True

        If Not _ValorDefectoComboRegimenFiscal Then
            Try
                Me.ComboPresentadorRegimenIVA.SelectedValue = _Config.RegimenIVA
            Catch ex As Exception
                _ValorDefectoComboRegimenFiscal = True
            End Try
        End If

        ' The default is T999_NoSeleccionado. The flag is reset only if selecting it succeeds, and
        ' the configuration is marked as edited either way.
        If _ValorDefectoComboRegimenFiscal Then
            'Si esta usando un valor por defecto, asigna el primero
            Try
                _Config.RegimenIVA = EnumeracionesFiscales.TipoRegimenIVA.T999_NoSeleccionado
                Me.ComboPresentadorRegimenIVA.SelectedValue = _Config.RegimenIVA
                _ValorDefectoComboRegimenFiscal = False
            Catch ex As Exception
            End Try

            MarcarHeEditado()
        End If
    End Sub

    Private Sub InicializaComboPlataformaFiscal()
        ' The handler below casts each item to KeyValuePair(Of PlataformaFiscalID, String), so
        ' PlataformasDisponibles must supply pairs of that shape.
        Me.ComboPlataformaFiscal.DataSource = New BindingSource(PlataformaFiscal.PlataformasDisponibles(), Nothing)
        Me.ComboPlataformaFiscal.DisplayMember = "Value"
        Me.ComboPlataformaFiscal.ValueMember = "Key"
    End Sub

    Private Sub ComboPlataformaFiscal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPlataformaFiscal.SelectedIndexChanged
        If Not _ControlesInicializados Then Exit Sub

        Try
            Dim InfoPlataforma = DirectCast(ComboPlataformaFiscal.SelectedItem, KeyValuePair(Of EnumeracionesFiscales.PlataformaFiscalID, String))

            ' A new platform reloads the certificate and device lists and refreshes their labels
            ' before the edit is marked.
            AsignaPlataformaFiscal(InfoPlataforma.Key)
            Me.MarcarHeEditado()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SincronizaComboPlataformaFiscal()
        ' As with the regime, a zero platform id counts as unset. Selecting a stored id that fails
        ' sends it to the default, the most recent platform.
        If _Config.Plataforma = Nothing Then _ValorDefectoComboPlataformaFiscal = True

        If Not _ValorDefectoComboPlataformaFiscal Then
            If _Config.Plataforma <> Nothing Then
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
                ' If even the default cannot be applied, the flag stays True. The configuration is
                ' still marked as edited below.
                _ValorDefectoComboPlataformaFiscal = True
            End Try

            MarcarHeEditado()
        End If

    End Sub

    ''' <summary>
    ''' The platform object is built from the configuration's LROE mode and start date. With a zero
    ''' id it stays Nothing, so both Inicializa calls exit early and keep the previous lists, and
    ''' the labels are recomputed from those lists.
    ''' </summary>
    Private Sub AsignaPlataformaFiscal(Valor As EnumeracionesFiscales.PlataformaFiscalID)
        _Config.Plataforma = Valor
        Dim InfoPlataforma As PlataformaFiscal = Nothing
        If Valor <> Nothing Then
            InfoPlataforma = PlataformaFiscal.Factory(Valor, _Config.LROE_Modo, _Config.LROE_FechaInicial)
        End If

        Me.InicializaInfoCertificados(InfoPlataforma)
        Me.SincronizaVisualizacionCertificado()
        Me.InicializaInfoNumSerieDispositivo(InfoPlataforma)
        Me.SincronizaInfoNumSerieDispositivo()
    End Sub

    ''' <summary>
    ''' Returns "" for an empty serial, a missing list or an unknown serial, so an unlisted serial
    ''' shows a blank label instead of failing.
    ''' </summary>
    Private Function NumSerieDispositivoDescripcion(NumSerieDispositivo As String) As String
        If String.IsNullOrEmpty(NumSerieDispositivo) Then Return ""
        If _ListaDispositivosDisponibles Is Nothing Then Return ""
        If Not _ListaDispositivosDisponibles.ContainsKey(NumSerieDispositivo) Then Return ""

        Return _ListaDispositivosDisponibles(NumSerieDispositivo)
    End Function

    ''' <summary>
    ''' Returns the first key in the dictionary's enumeration order, or "" when there are no
    ''' devices.
    ''' </summary>
    Private Function NumSerieDispositivoValorPorDefecto() As String
        If _ListaDispositivosDisponibles Is Nothing Then Return ""
        If _ListaDispositivosDisponibles.Count = 0 Then Return ""

        Return _ListaDispositivosDisponibles.Keys.First
    End Function

    Private Sub InicializaInfoNumSerieDispositivo(Plataforma As PlataformaFiscal)
        If Plataforma Is Nothing Then Exit Sub

        Dim NumerosSerieDebug = UtilsHardware.ListaNumSerieDebug()
        ' The debug serial numbers are handed to the platform, and the list it returns replaces
        ' the previous one.
        _ListaDispositivosDisponibles = Plataforma.NumerosSerieDispositivoDisponibles(NumerosSerieDebug)

        ' A serial that is already set is kept even if the new platform does not offer it. Its
        ' label then shows empty.
        If String.IsNullOrEmpty(_Config.NumSerieDispositivo) Then
            _Config.NumSerieDispositivo = NumSerieDispositivoValorPorDefecto()

        End If
    End Sub

    Private Sub cmdSelectorID_Dispositivo_Click(sender As Object, e As EventArgs) Handles cmdSelectorID_Dispositivo.Click
        Using SelectorDispositivo As New FormSeleccionNumSerieDispositivo
            Dim NumSerieDispositivoNuevo = SelectorDispositivo.Seleccionar(_ListaDispositivosDisponibles, _Config.NumSerieDispositivo)
            ' An empty or Nothing result is taken as no choice, and the configuration is left
            ' untouched.
            If Not String.IsNullOrEmpty(NumSerieDispositivoNuevo) Then
                _Config.NumSerieDispositivo = NumSerieDispositivoNuevo
                Me.lblDispositivo.Text = NumSerieDispositivoDescripcion(NumSerieDispositivoNuevo)
                MarcarHeEditado()
            End If
        End Using
    End Sub

    Private Sub SincronizaInfoNumSerieDispositivo()
        Me.lblDispositivo.Text = NumSerieDispositivoDescripcion(_Config.NumSerieDispositivo)
    End Sub

    ''' <summary>
    ''' Expects ListaCertificadoDisponibles to have been loaded by InicializaInfoCertificados. For
    ''' example, a stored ID "ABC" that matches an entry gives "[ABC / type description] - entry
    ''' description". With no match it returns "".
    ''' </summary>
    Private Function CertificadoDescripcion(TipoCertificado As EnumeracionesFiscales.TipoCertificado, ID_Certificado As String) As String
        For Each Entrada As SelectorCertificado In ListaCertificadoDisponibles
            ' The identifier must equal the stored ID exactly, except that a device certificate
            ' stored by its 17-character serial matches as a prefix, as UtilsCertificados does.
            ' The first entry of the same type wins.
            If Entrada.TipoCertificado = TipoCertificado AndAlso (Entrada.Identificador = ID_Certificado OrElse
               (TipoCertificado = EnumeracionesFiscales.TipoCertificado.Dispositivo AndAlso Len(ID_Certificado) = 17 AndAlso Entrada.Identificador.StartsWith(ID_Certificado))) Then
                ' The text shows the stored ID rather than the entry's identifier, so a prefix
                ' match displays the 17-character serial.
                Return $"[{ID_Certificado} / {Entrada.TipoCertificadoDescripcion}] - {Entrada.Descripcion}"
            End If
        Next

        Return ""
    End Function

    ''' <summary>
    ''' Returns the type and identifier of the first available certificate, or the zero type and ""
    ''' when the list is empty.
    ''' </summary>
    Private Function CertificadoPorDefecto() As (EnumeracionesFiscales.TipoCertificado, String)
        For Each Entrada As SelectorCertificado In ListaCertificadoDisponibles
            Return (Entrada.TipoCertificado, Entrada.Identificador)
        Next

        Return (Nothing, "")
    End Function

    Private Sub InicializaInfoCertificados(Plataforma As PlataformaFiscal)
        If Plataforma Is Nothing Then Exit Sub

        ListaCertificadoDisponibles = UtilsCertificados.ListaSeleccionCertificados(Plataforma)
        ' When no certificates are found, the empty list is kept and the configuration's
        ' certificate is left as it was.
        If ListaCertificadoDisponibles.Count = 0 Then Exit Sub

        'Elimina los saltos de línea
        Dim Indice As Integer
        For Each Entrada As SelectorCertificado In ListaCertificadoDisponibles
            ' This changes the shared entries themselves, so every label, grid row and selector
            ' that shows them gets single-line descriptions.
            Entrada.Descripcion = Entrada.Descripcion.Replace(vbCrLf, " / ")
            Indice += 1
        Next

        ' A certificate that is already configured is kept. Only an empty ID takes the first
        ' available certificate.
        If String.IsNullOrEmpty(_Config.ID_Certificado) Then
            'Si existe uno predefinido, usar ese.
            Dim InfoCertificado = CertificadoPorDefecto()

            _Config.TipoCertificado = InfoCertificado.Item1
            _Config.ID_Certificado = InfoCertificado.Item2
        End If
    End Sub

    Private Sub SincronizaVisualizacionCertificado()
        Me.lblCertificado.Text = CertificadoDescripcion(_Config.TipoCertificado, _Config.ID_Certificado)
    End Sub

    Private Sub cmdSelectorCertificado_Click(sender As Object, e As EventArgs) Handles cmdSelectorCertificado.Click
        Using SelectorCertificado As New FormSeleccionCertificado
            Dim CertificadoSeleccionado As SelectorCertificado = SelectorCertificado.Seleccionar(ListaCertificadoDisponibles, _Config.TipoCertificado, _Config.ID_Certificado)
            ' Nothing means the selector was closed without a choice.
            If Not CertificadoSeleccionado Is Nothing Then
                _Config.TipoCertificado = CertificadoSeleccionado.TipoCertificado
                _Config.ID_Certificado = CertificadoSeleccionado.Identificador
                Me.lblCertificado.Text = CertificadoDescripcion(_Config.TipoCertificado, _Config.ID_Certificado)
                MarcarHeEditado()
            End If
        End Using
    End Sub

    Private Sub txtPresentadorNIF_TextChanged(sender As Object, e As EventArgs) Handles txtPresentadorNIF.TextChanged
        ' Every keystroke is copied into the configuration, including before initialisation, when
        ' the value being copied is the one just loaded.
        _Config.NIF = Me.txtPresentadorNIF.Text
        If _ControlesInicializados Then MarcarHeEditado()
    End Sub

    Private Sub txtPresentadorRazonSocial_TextChanged(sender As Object, e As EventArgs) Handles txtPresentadorRazonSocial.TextChanged
        _Config.Razon = Me.txtPresentadorRazonSocial.Text
        If _ControlesInicializados Then
            MarcarHeEditado()
        End If
    End Sub

    Private Sub InicializaGridIVAS()
        _ConfigurandoGridIVAS = True

        Me.DataGridViewIVAS.Columns.Clear()
        ' With no IVA entries, the grid is left without columns and without the button column.
        If _Config.ListaConfigIVA Is Nothing OrElse _Config.ListaConfigIVA.Count = 0 Then Exit Sub

        Me.DataGridViewIVAS.Columns.Clear()
        ' Binding generates one column per property of the IVA entries. All of them are hidden,
        ' then three are shown by property name.
        Me.DataGridViewIVAS.DataSource = _Config.ListaConfigIVA
        Me.DataGridViewIVAS.SelectionMode = DataGridViewSelectionMode.CellSelect
        Me.DataGridViewIVAS.EditMode = DataGridViewEditMode.EditProgrammatically      'No se puede editar

        'Oculta todas las columnas
        For Each Columna As DataGridViewColumn In Me.DataGridViewIVAS.Columns
            Columna.Visible = False
        Next

        With Me.DataGridViewIVAS.Columns("CodigoIVA")
            ' The column is renamed because DataGridViewIVAS_CellClick reads the code from the
            ' cell named "CodIVA".
            .Name = "CodIVA"
            .HeaderText = "Cód."
            .Width = 50
            .Visible = True
            .DisplayIndex = 0
        End With

        With Me.DataGridViewIVAS.Columns("PorcentajeIVA")
            .HeaderText = "%IVA"
            .Width = 50
            .Visible = True
            .DisplayIndex = 1
        End With

        With Me.DataGridViewIVAS.Columns("ExencionDescrip")
            .HeaderText = "Exención"
            .Width = 400
            .Visible = True
            .DisplayIndex = 2
        End With

        Dim Btn As New DataGridViewButtonColumn
        Btn.Width = 50
        Btn.Text = "..."
        Btn.HeaderText = ""
        Btn.UseColumnTextForButtonValue = True
        ' DataGridViewIVAS_CellClick recognises this column by the name "btn".
        Btn.Name = "btn"
        Btn.DisplayIndex = 99
        Me.DataGridViewIVAS.Columns.Add(Btn)

        If Me.DataGridViewIVAS.SelectedRows.Count > 0 Then Me.DataGridViewIVAS.ClearSelection()
        _ConfigurandoGridIVAS = False
    End Sub

    Private Sub DataGridViewIVAS_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewIVAS.CellClick
        Try
            ' Negative indexes mean a header cell was clicked, so those clicks are ignored.
            If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 AndAlso DataGridViewIVAS.Columns(e.ColumnIndex).Name = "btn" Then
                Dim CodigoIVA As Integer = CInt(DataGridViewIVAS.Rows(e.RowIndex).Cells("CodIVA").Value)

                Using SelectorExencion As New FormSeleccionExencionIVA
                    ' The selector receives the whole configuration and the IVA code and edits the
                    ' configuration itself. When it returns True, refreshing the grid shows the
                    ' new exemption.
                    Dim Resultado = SelectorExencion.Seleccionar(_Config, CodigoIVA)
                    If Resultado Then
                        MarcarHeEditado()
                        Me.DataGridViewIVAS.Refresh()
                    End If
                End Using
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub InicializaGridTerminales()
        _ConfigurandoGridTERMS = True

        Me.GridTerminales.Columns.Clear()

        ' The rows are read-only and cannot be added from the grid. They change only through the
        ' buttons, which edit the configuration and then rebuild the list.
        _ConfigPorTerminalVisual.AllowEdit = False
        _ConfigPorTerminalVisual.AllowNew = False
        Me.GridTerminales.Columns.Clear()
        Me.GridTerminales.DataSource = _ConfigPorTerminalVisual
        Me.GridTerminales.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.GridTerminales.EditMode = DataGridViewEditMode.EditProgrammatically      'No se puede editar

        'Oculta todas las columnas
        For Each Columna As DataGridViewColumn In Me.GridTerminales.Columns
            Columna.Visible = False
        Next

        With Me.GridTerminales.Columns("CodigoTERM")
            .HeaderText = "Terminal"
            .Width = 65
            .Visible = True
            .DisplayIndex = 0
        End With

        With Me.GridTerminales.Columns("InfoCertificado")
            .HeaderText = "Certificado"
            .Width = 500
            .Visible = True
            .DisplayIndex = 1
        End With

        Dim BtnCert As New DataGridViewButtonColumn
        BtnCert.Width = 50
        BtnCert.Text = "..."
        BtnCert.HeaderText = ""
        BtnCert.UseColumnTextForButtonValue = True
        ' GridTerminales_CellClick matches the names "btnCert" and "btnDisp" to decide which
        ' selector to open.
        BtnCert.Name = "btnCert"
        BtnCert.DisplayIndex = 2
        Me.GridTerminales.Columns.Add(BtnCert)

        With Me.GridTerminales.Columns("InfoNumSerieDispositivo")
            .HeaderText = "Nº serie dispositivo"
            .Width = 250
            .Visible = True
            .DisplayIndex = 3
        End With

        Dim BtnDispositivo As New DataGridViewButtonColumn
        BtnDispositivo.Width = 50
        BtnDispositivo.Text = "..."
        BtnDispositivo.HeaderText = ""
        BtnDispositivo.UseColumnTextForButtonValue = True
        BtnDispositivo.Name = "btnDisp"
        BtnDispositivo.DisplayIndex = 4
        Me.GridTerminales.Columns.Add(BtnDispositivo)

        _ConfigurandoGridTERMS = False
    End Sub

    Public Sub SincronizaInfoTerminales()
        ' The display list is rebuilt from scratch on each call. For example, terminals 1 and 2 in
        ' the configuration give two rows, with descriptions looked up in the current certificate
        ' and device lists.
        _ConfigPorTerminalVisual.Clear()

        If _Config.ListaConfigTERMINAL Is Nothing OrElse _Config.ListaConfigTERMINAL.Count = 0 Then Exit Sub

        For Each InfoTerminal As InfoConfiguracionTERMINAL In _Config.ListaConfigTERMINAL
            Dim NuevaEntrada As New InfoVisualConfigTERMINAL With {
                .CodigoTERM = InfoTerminal.CodigoTERM,
                .InfoCertificado = CertificadoDescripcion(InfoTerminal.TipoCertificado, InfoTerminal.ID_Certificado),
                .InfoNumSerieDispositivo = NumSerieDispositivoDescripcion(InfoTerminal.NumSerieDispositivo),
                .ConfigTerm = InfoTerminal
                }
            _ConfigPorTerminalVisual.Add(NuevaEntrada)
        Next

        If Me.GridTerminales.SelectedRows.Count > 0 Then Me.GridTerminales.ClearSelection()
    End Sub

    Private Sub cmdTerminalADD_Click(sender As Object, e As EventArgs) Handles cmdTerminalADD.Click
        ' Only the own terminal can be added, and only once.
        If ConfigUsuarioUtils.ConfigTerminalYaExiste(_Config, _TerminalPropio) Then
            Dim Resultado2 = FormMensaje.MostrarMensaje($"EL TERMINAL {_TerminalPropio} YA EXISTE Y NO SE PUEDE VOLVER A AGREGAR", "¡ATENCIÓN!", MessageBoxButtons.OK,
                                                        MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
            Exit Sub
        End If

        If _Config.ListaConfigTERMINAL Is Nothing Then _Config.ListaConfigTERMINAL = New List(Of InfoConfiguracionTERMINAL)
        ' The new terminal copies the main certificate, but takes the first available device
        ' serial instead of the main configuration's serial.
        _Config.ListaConfigTERMINAL.Add(New InfoConfiguracionTERMINAL(_TerminalPropio, _Config.TipoCertificado, _Config.ID_Certificado, NumSerieDispositivoValorPorDefecto))
        SincronizaInfoTerminales()
        MarcarHeEditado()
    End Sub

    Private Sub cmdTerminalDelete_Click(sender As Object, e As EventArgs) Handles cmdTerminalDelete.Click
        If Me.GridTerminales.SelectedRows.Count = 0 Then Exit Sub

        ' With full-row selection, the first selected row is the one deleted. Unlike the edit
        ' buttons, deleting has no own-terminal check.
        Dim FilaBorrar As DataGridViewRow = Me.GridTerminales.SelectedRows(0)
        Dim DataConfigTerminal = DirectCast(FilaBorrar.Cells("ConfigTerm").Value, InfoConfiguracionTERMINAL)
        If DataConfigTerminal Is Nothing Then Exit Sub

        Dim Resultado2 = FormMensaje.MostrarMensaje($"¿DESEA BORRA LA CONFIGURACIÓN DEL TERMINAL {DataConfigTerminal.CodigoTERM}?", "¡ATENCIÓN!", MessageBoxButtons.YesNo,
                                                MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, Nothing)
        If Resultado2 <> DialogResult.Yes Then Exit Sub

        ' The row's ConfigTerm is the same object that sits in the configuration list, so it is
        ' removed from that list before the rows are rebuilt.
        _Config.ListaConfigTERMINAL.Remove(DataConfigTerminal)

        SincronizaInfoTerminales()
        MarcarHeEditado()
    End Sub

    Private Sub GridTerminales_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles GridTerminales.CellClick
        Try
            If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 AndAlso GridTerminales.Columns(e.ColumnIndex).Name = "btnCert" Then
                Dim DataConfigTerminal = DirectCast(GridTerminales.Rows(e.RowIndex).Cells("ConfigTerm").Value, InfoConfiguracionTERMINAL)
                If DataConfigTerminal IsNot Nothing Then

                    ' Rows for other terminals can be viewed here but not edited.
                    If DataConfigTerminal.CodigoTERM <> _TerminalPropio Then
                        Dim Resultado = FormMensaje.MostrarMensaje($"LA LÍNEA SOLO SE PUEDE EDITAR DESDE EL TERMINAL PROPIO {_TerminalPropio}", "¡ATENCIÓN!", MessageBoxButtons.OK,
                                                                MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
                        Exit Sub
                    End If

                    Using SelectorCertificado As New FormSeleccionCertificado
                        Dim CertificadoSeleccionado As SelectorCertificado = SelectorCertificado.Seleccionar(ListaCertificadoDisponibles, DataConfigTerminal.TipoCertificado, DataConfigTerminal.ID_Certificado)
                        If Not CertificadoSeleccionado Is Nothing Then
                            ' The edit changes the terminal entry inside the configuration, and
                            ' the rows are rebuilt so the new description appears.
                            DataConfigTerminal.TipoCertificado = CertificadoSeleccionado.TipoCertificado
                            DataConfigTerminal.ID_Certificado = CertificadoSeleccionado.Identificador
                            SincronizaInfoTerminales()
                            MarcarHeEditado()
                        End If
                    End Using
                End If
            End If

            If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 AndAlso GridTerminales.Columns(e.ColumnIndex).Name = "btnDisp" Then
                Dim DataConfigTerminal = DirectCast(GridTerminales.Rows(e.RowIndex).Cells("ConfigTerm").Value, InfoConfiguracionTERMINAL)
                If DataConfigTerminal IsNot Nothing Then

                    If DataConfigTerminal.CodigoTERM <> _TerminalPropio Then
                        Dim Resultado = FormMensaje.MostrarMensaje($"LA LÍNEA SOLO SE PUEDE EDITAR DESDE EL TERMINAL PROPIO {_TerminalPropio}", "¡ATENCIÓN!", MessageBoxButtons.OK,
                                                                MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Nothing)
                        Exit Sub
                    End If

                    Using SelectorDispositivo As New FormSeleccionNumSerieDispositivo
                        ' As with the main device, an empty result means no choice, and the
                        ' terminal keeps its serial. Any exception in either branch is swallowed
                        ' by the outer Catch.
                        Dim NumSerieDispositivoNuevo = SelectorDispositivo.Seleccionar(_ListaDispositivosDisponibles, DataConfigTerminal.NumSerieDispositivo)
                        If Not String.IsNullOrEmpty(NumSerieDispositivoNuevo) Then
                            DataConfigTerminal.NumSerieDispositivo = NumSerieDispositivoNuevo
                            SincronizaInfoTerminales()
                            MarcarHeEditado()
                        End If
                    End Using
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
