' Form that exports supplier data to delimited files in a folder the user picks, optionally
' limited to a supplier range and using a chosen separator. The two search buttons fill the range
' editors and their name labels from a supplier lookup dialog, and the browse button sets the
' destination folder. On export, the form checks that a folder was chosen, locks its panels while
' ExportarDatosGrid runs, and unlocks them afterwards. ExportarDatosGrid reads the range,
' separator and path at that moment, so whatever the controls hold when the button is pressed is
' what gets exported.
Option Explicit On

Imports CapaUtil
Imports CapaNegocio

Public Class ExportSuppliersForm

    ''' <summary>
    ''' Shared focus manager. Load registers each editable control with it so the focused control is
    ''' drawn with the focus back colour and a bold font.
    ''' </summary>
    Private GestorFoco As New zClsFoco

    Private Sub FormExportarProveedores_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' CONFIGURACIÓN DE FORMULARIO
        ParaForm_FocoEnColor = True
        ParaForm_ControlFoco = GestorFoco

        ' 1.1.- FOCO ON COLOR
        GestorFoco.AñadirFoco_de_Objeto(FromSupplierEditor, FocoBackColor, Color.Black, True, FocoBackFont, FontStyle.Bold)
        GestorFoco.AñadirFoco_de_Objeto(ToSupplierEditor, FocoBackColor, Color.Black, True, FocoBackFont, FontStyle.Bold)
        GestorFoco.AñadirFoco_de_Objeto(SeparatorEditor, FocoBackColor, Color.Black, True, FocoBackFont, FontStyle.Bold)

        ' 1.2.- FOCO ON COLOR

        GestorFoco.AñadirFoco_de_Objeto(FromSupplierSearch, FocoBackColor, Color.Black, True, FocoBackFont, FontStyle.Bold)
        GestorFoco.AñadirFoco_de_Objeto(ToSupplierSearch, FocoBackColor, Color.Black, True, FocoBackFont, FontStyle.Bold)

        Me.FromSupplierLabel.Text = "Ver Todo"
        Me.ToSupplierLabel.Text = "Ver Todo"

        ' "....." is the placeholder that FormLlena checks for. Changing it here without changing
        ' FormLlena would let an export start with no folder chosen.
        Me.PathLabel.Text = "....."

        ' The separator defaults to a semicolon. ExportarDatosGrid passes this value to both
        ' export calls.
        Me.SeparatorEditor.Text = ";"

    End Sub

    ''' <summary>
    ''' Loads the supplier list, shows it in a modal lookup dialog with code and name columns, and
    ''' on OK links the search control to the From editor and shows the chosen name.
    ''' </summary>
    Private Sub FromSupplierSearch_Buscador_Clicked(sender As Object, e As SmartForm.BuscadorAmpliadoEventArgs) Handles FromSupplierSearch.Buscador_Clicked

        Dim ObDevInfo As DevInfoReg = CType(GestorCapaNegocio.CN_Compras.ObtenerBuscador_Proveedores(), DevInfoReg)

        Dim w_DatosTablas(0) As SmartForm.DatosTableForm
        ' Declaring the bound as -1 gives an empty array, so the lookup dialog receives one table
        ' and no relations.
        Dim w_Relaciones(-1) As DataRelation

        ' A CodInfo other than zero skips the dialog entirely, leaving the editor and label
        ' unchanged.
        If ObDevInfo.CodInfo = 0 Then

            w_DatosTablas(0) = CType(ObDevInfo.DatosDevueltos, SmartForm.DatosTableForm)

            Dim FBuscador As BuscadorForm = New BuscadorForm(w_DatosTablas, w_Relaciones)

            FBuscador.WindowState = FormWindowState.Normal
            FBuscador.StartPosition = FormStartPosition.CenterScreen
            FBuscador.ShowInTaskbar = False
            FBuscador.ShowIcon = False
            FBuscador.MinimizeBox = False
            FBuscador.MaximizeBox = False

            FBuscador.ColVisibles_TellanoCodigo = "CodProveedor"
            FBuscador.ColHeaders_TellanoCodigo = "Nº Proveedor"

            FBuscador.ColVisibles_TellanoTitulo = "NomProveedor"
            FBuscador.ColHeaders_TellanoTitulo = "Nombre Proveedor"

            If FBuscador.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                FromSupplierSearch.Cfg01_ControlEnlace = Me.FromSupplierEditor

                ' The selection is read from the first row of the table the dialog stores in its
                ' Tag.
                Me.FromSupplierLabel.Text = CType(FBuscador.Tag, SmartForm.DatosTableForm).TablaDatos.Rows(0).Item("NomProveedor").ToString

            End If

            FBuscador.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Same flow as FromSupplierSearch_Buscador_Clicked, but bound to the To editor and label.
    ''' </summary>
    Private Sub ToSupplierSearch_Buscador_Clicked(sender As Object, e As SmartForm.BuscadorAmpliadoEventArgs) Handles ToSupplierSearch.Buscador_Clicked

        Dim ObDevInfo As DevInfoReg = CType(GestorCapaNegocio.CN_Compras.ObtenerBuscador_Proveedores(), DevInfoReg)

        Dim w_DatosTablas(0) As SmartForm.DatosTableForm
        Dim w_Relaciones(-1) As DataRelation

        If ObDevInfo.CodInfo = 0 Then

            w_DatosTablas(0) = CType(ObDevInfo.DatosDevueltos, SmartForm.DatosTableForm)

            Dim FBuscador As BuscadorForm = New BuscadorForm(w_DatosTablas, w_Relaciones)

            FBuscador.WindowState = FormWindowState.Normal
            FBuscador.StartPosition = FormStartPosition.CenterScreen
            FBuscador.ShowInTaskbar = False
            FBuscador.ShowIcon = False
            FBuscador.MinimizeBox = False
            FBuscador.MaximizeBox = False

            FBuscador.ColVisibles_TellanoCodigo = "CodProveedor"
            FBuscador.ColHeaders_TellanoCodigo = "Nº Proveedor"

            FBuscador.ColVisibles_TellanoTitulo = "NomProveedor"
            FBuscador.ColHeaders_TellanoTitulo = "Nombre Proveedor"

            If FBuscador.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                ToSupplierSearch.Cfg01_ControlEnlace = Me.ToSupplierEditor

                Me.ToSupplierLabel.Text = CType(FBuscador.Tag, SmartForm.DatosTableForm).TablaDatos.Rows(0).Item("NomProveedor").ToString

            End If

            FBuscador.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Wait blocks this handler until the export task ends, so the controls are re-enabled and the
    ''' cursor restored only after the export task has ended, whether or not it succeeded.
    ''' </summary>
    Private Sub ExportButton_Click(sender As Object, e As EventArgs) Handles ExportButton.Click

        Call PintarControles(False)

        If FormLlena(True) Then

            Me.PintarControles(False)

            ' Panels are locked and the cursor is set before the task starts, because the task
            ' runs on this thread and the UI cannot repaint until it returns.
            Call ControlarEjecucion(True)
            Me.Cursor = Cursors.WaitCursor

            'lanzamos el proceso en el hilo del formulario
            Dim k As New Task(AddressOf ExportarDatosGrid)
            ' RunSynchronously runs ExportarDatosGrid on the UI thread. If it throws, the
            ' exception stays in the task and the following Wait rethrows it as an
            ' AggregateException.
            k.RunSynchronously()

            ' Esperamos a que se complete la tarea antes de continuar
            Try
                k.Wait()
            Finally
                Call ControlarEjecucion(False)
                Me.Cursor = Cursors.Arrow
            End Try

        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Exports the supplier data in two passes, first with mode 1 and then with mode 2. Both passes
    ''' use the same range, separator and destination folder.
    ''' </summary>
    Private Sub ExportarDatosGrid()

        Dim ObDevInfo As DevInfoReg

        ' Both range ends are assigned to Integer. With only Option Explicit set, the conversion
        ' happens implicitly at runtime.
        Dim w_RangoProv1 As Integer = Me.FromSupplierEditor.RecogerValor
        Dim w_RangoProv2 As Integer = Me.ToSupplierEditor.RecogerValor

        Dim w_Caracter As String = Me.SeparatorEditor.RecogerValor

        ObDevInfo = CType(GestorCapaNegocio.CN_Compras.ObtenerResultados_DatosProveedores(1, w_RangoProv1, w_RangoProv2), DevInfoReg)

        Dim w_resp As Boolean = GestorCapaNegocio.CN_Extras.ExportarFichero_Gen(CapaUtil.zProcitoFacilidades.FicheroExcelProveedores, Me.PathLabel.RecogerValor, ObDevInfo, w_Caracter)

        Dim w_CodFich As Integer = CType(ObDevInfo.DatosDevueltos, Integer)

        ' ObDevInfo is replaced by the second query's result before the second export reads it.
        ObDevInfo = CType(GestorCapaNegocio.CN_Compras.ObtenerResultados_DatosProveedores(2, w_RangoProv1, w_RangoProv2), DevInfoReg)

        w_resp = GestorCapaNegocio.CN_Extras.ExportarFichero_Gen(CapaUtil.zProcitoFacilidades.FicheroExcelProveedores, Me.PathLabel.RecogerValor, ObDevInfo, w_Caracter)

    End Sub

    Private Sub PathBrowseButton_Click(sender As Object, e As EventArgs) Handles PathBrowseButton.Click

        Dim FolderBrowserDialog As FolderBrowserDialog = New FolderBrowserDialog

        ' If the dialog is cancelled, PathLabel keeps its previous text, so the placeholder stays
        ' and FormLlena still blocks the export.
        If FolderBrowserDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Me.PathLabel.Text = FolderBrowserDialog.SelectedPath

        End If

    End Sub

#Region " Validación de Formulario "

    ''' <summary>
    ''' Returns False only while the path still holds the Load placeholder. When PBlnMensajeUsuario
    ''' is True, it also shows the error and moves focus to the browse button.
    ''' </summary>
    Private Function FormLlena(ByVal PBlnMensajeUsuario As Boolean) As Boolean

        If PathLabel.Text.Equals(".....") Then

            If PBlnMensajeUsuario Then
                Mensaje.Mostrar_Error("No ha informado la ruta de destino de la exportación.")
                PathBrowseButton.Focus()
            End If

            Return False
        End If

        Return True

    End Function

#End Region

#Region "Controlar Ejecución"

    ''' <summary>
    ''' True disables both panels and brings the "exporting" label to the front; False re-enables
    ''' the panels and hides the label.
    ''' </summary>
    Private Sub ControlarEjecucion(EnEjecucion As Boolean)

        Me.PanelPpal.Enabled = Not EnEjecucion
        Me.PanelPie.Enabled = Not EnEjecucion

        Me.ExportingLabel.Visible = EnEjecucion

        If EnEjecucion Then
            ' While the export runs, the label does not cause validation. It is set back to True
            ' when execution ends.
            Me.ExportingLabel.CausesValidation = False
            Me.ExportingLabel.BringToFront()
        Else
            Me.ExportingLabel.CausesValidation = True
        End If

    End Sub

#End Region

End Class
