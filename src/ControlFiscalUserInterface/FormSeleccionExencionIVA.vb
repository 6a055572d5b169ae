''' <summary>
''' Shows a modal list of VAT operation types for one configured VAT code. If the user accepts, it
''' writes the chosen type and its description back into that code's configuration. Seleccionar
''' finds the configuration entry, builds a filtered list from
''' EnumeracionesFiscales.ListaInfoOperacionIVA, and records the row matching the current
''' ExencionTipo in _SeleccionInicial. It then binds the grid and blocks in ShowDialog. The Shown
''' handler preselects that row, the Aceptar and Cancelar handlers set _HePulsadoAceptar before
''' closing, and Seleccionar then maps the selected row back into the same filtered list.
''' </summary>
Public Class FormSeleccionExencionIVA
    Inherits System.Windows.Forms.Form

#Region "Propiedades locales"
    ''' <summary>
    ''' Only cmdAceptar_Click sets this to True, and each Seleccionar call resets it first, so
    ''' closing the window any other way counts as cancelling.
    ''' </summary>
    Private _HePulsadoAceptar As Boolean

    Private _ConfigurandoGridIVAS As Boolean
    ''' <summary>
    ''' Index in the filtered list of the row whose TipoOperacionIVA equals the configuration's
    ''' ExencionTipo, which the Shown handler uses to preselect that row.
    ''' </summary>
    Private _SeleccionInicial As Integer

#End Region
#Region "Gestión de formularios"
    ''' <summary>
    ''' Returns False without showing anything when the code has no configuration entry or the
    ''' filtered list is empty; otherwise it returns whether Aceptar was pressed.
    ''' </summary>
    Public Function Seleccionar(Config As IConfigUsuarioEntity, CodigoIVA As Integer) As Boolean

        _HePulsadoAceptar = False

        'Busca la configuración de IVA asociada al código del IVA. 
        Dim infoConfiguracionIVA As InfoConfiguracionIVA = Nothing
        ' The first entry with a matching CodigoIVA wins, so later duplicates are ignored.
        For Each _InfoConfiguracionIVA As InfoConfiguracionIVA In Config.ListaConfigIVA
            If CodigoIVA = _InfoConfiguracionIVA.CodigoIVA Then
                infoConfiguracionIVA = _InfoConfiguracionIVA
                Exit For
            End If
        Next

        If infoConfiguracionIVA Is Nothing Then
            Return False
        End If

        'Con el código de IVA, determina todos los InfoOperacionIVA existentes de ese tipo de IVA 
        Dim _ListaFiltada = New List(Of InfoOperacionIVA)()

        'Filtra la lista principal según el PorcentajeIVA
        If infoConfiguracionIVA.PorcentajeIVA <> 0D Then
            ' A nonzero percentage offers only SujetaNoExenta types. A zero percentage offers
            ' NoSujeta, then SujetaNoExenta, then SujetaExenta, and this order fixes the row
            ' indices.
            AddCamposSeleccionModoOperacionIVA(_ListaFiltada, EnumeracionesFiscales.ModoOperacionIVA.SujetaNoExenta)
        Else
            AddCamposSeleccionModoOperacionIVA(_ListaFiltada, EnumeracionesFiscales.ModoOperacionIVA.NoSujeta)
            AddCamposSeleccionModoOperacionIVA(_ListaFiltada, EnumeracionesFiscales.ModoOperacionIVA.SujetaNoExenta)
            AddCamposSeleccionModoOperacionIVA(_ListaFiltada, EnumeracionesFiscales.ModoOperacionIVA.SujetaExenta)
        End If

        If _ListaFiltada.Count = 0 Then
            ' No hace nada
            Return False
        End If

        ' Calcula la fila inicial que
        ' está asociada con el código de IVA
        Dim _FilaInicial As Integer = -1
        ' _FilaInicial starts at -1 and is incremented before the test, so a match on the third
        ' item gives index 2.
        For Each InfoExencion As InfoOperacionIVA In _ListaFiltada
            _FilaInicial = _FilaInicial + 1
            If InfoExencion.TipoOperacionIVA = infoConfiguracionIVA.ExencionTipo Then
                _SeleccionInicial = _FilaInicial
                Exit For
            End If
        Next

        ' Inicializacion del Grid
        InicializaGridIVAS(_ListaFiltada)
        ' Blocks until a button handler or the window itself closes the form.
        Me.ShowDialog()

        If _HePulsadoAceptar Then
            ' Actualizar el infoConfiguracionIVA
            Try
                If Me.DataGridViewIVAS.SelectedRows.Count > 0 Then
                    ' The grid is bound directly to _ListaFiltada, so a grid row index is also an
                    ' index into that list.
                    Dim _iNdIce = Me.DataGridViewIVAS.SelectedRows(0).Index
                    Dim _InfoExencion As InfoOperacionIVA = _ListaFiltada(_iNdIce)
                    infoConfiguracionIVA.ExencionTipo = _InfoExencion.TipoOperacionIVA
                    infoConfiguracionIVA.ExencionDescrip = _InfoExencion.Descripcion
                End If
            Catch ex As Exception

            End Try
        End If
        Return _HePulsadoAceptar
    End Function
    Private Sub AddCamposSeleccionModoOperacionIVA(ListaFiltrada As List(Of InfoOperacionIVA), modoOperacionIVA As EnumeracionesFiscales.ModoOperacionIVA)
        ' Keeps the source list's order within one mode.
        For Each InfoExencion As InfoOperacionIVA In EnumeracionesFiscales.ListaInfoOperacionIVA
            If (InfoExencion.ModoOperacionIVA = modoOperacionIVA) Then
                ListaFiltrada.Add(InfoExencion)
            End If
        Next
    End Sub
    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        _HePulsadoAceptar = True
        Me.Close()
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        _HePulsadoAceptar = False
        Me.Close()
    End Sub
    Private Sub InicializaGridIVAS(ListaFiltada As List(Of InfoOperacionIVA))
        _ConfigurandoGridIVAS = True

        ' Cuando actualiza el origen de datos, estas columnas se eliminan
        ' y ahí se pierde el Selected
        Me.DataGridViewIVAS.Columns.Clear()

        Me.DataGridViewIVAS.Columns.Clear()
        ' Binding generates the columns from InfoOperacionIVA. The lines below address them by
        ' position and name the third one Exencion, which the Shown handler looks up by name.
        Me.DataGridViewIVAS.DataSource = ListaFiltada
        Me.DataGridViewIVAS.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewIVAS.EditMode = DataGridViewEditMode.EditProgrammatically

        Dim colTipo As DataGridViewColumn = Me.DataGridViewIVAS.Columns(0)
        colTipo.Name = "Tipo"
        colTipo.Visible = False

        Dim colModoOperacionIVA As DataGridViewColumn = Me.DataGridViewIVAS.Columns(1)
        colModoOperacionIVA.Name = "ModoOperacionIVA"
        colModoOperacionIVA.Visible = False

        Dim colExencion As DataGridViewColumn = Me.DataGridViewIVAS.Columns(2)
        colExencion.Name = "Exencion"
        colExencion.HeaderText = "Exención"
        colExencion.Width = 550


        ' Drops any selection made during binding, so the Shown handler's preselection is the only
        ' one.
        If Me.DataGridViewIVAS.SelectedRows.Count > 0 Then
            Me.DataGridViewIVAS.ClearSelection()
        End If

        _ConfigurandoGridIVAS = False
    End Sub
#End Region

    Private Sub FormSeleccionExencionIVA_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            Me.DataGridViewIVAS.ClearSelection()
            ' An out-of-range _SeleccionInicial throws here and falls into the catch, leaving no
            ' row selected after the ClearSelection above.
            Me.DataGridViewIVAS.Rows(_SeleccionInicial).Selected = True
            ' Pointing CurrentCell at the visible Exencion column moves the grid's current
            ' position to the preselected row.
            Me.DataGridViewIVAS.CurrentCell = Me.DataGridViewIVAS.Rows(_SeleccionInicial).Cells("Exencion")
        Catch ex As Exception

        End Try
    End Sub
End Class
