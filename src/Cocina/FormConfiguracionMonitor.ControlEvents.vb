' Event handlers for the kitchen-monitor configuration form. When the form is shown, the
' sound-file labels and tooltips are filled from mConfiguracion.C and the level grid is prepared.
' The three sound buttons let the user pick a file, load it into the media player, and write the
' path back into the same configuration object that OnShown reads. Checkbox handlers keep
' dependent controls enabled or hidden to match. The test buttons commit pending binding edits
' before querying table Lin(2), and the InitializeRow handlers stamp a connection type on each
' grid's new rows.
Imports CapaDatosCocina
Imports CapaUtil

Partial Public Class FormConfiguracionMonitor
    Inherits zFormBase

#Region "Declaraciones"

#End Region

#Region "Propiedades"

#End Region

#Region "Métodos Private"
    ''' <summary>
    ''' Each label shows only the text after the last backslash, while its tooltip keeps the full
    ''' path. For "C:\Sonidos\nueva.wav", LastIndexOf returns 10 and Substring(11) gives
    ''' "nueva.wav". A path with no backslash gives -1 + 1 = 0, so the whole string is shown. Empty
    ''' or null paths leave the label as designed.
    ''' </summary>
    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        MyBase.OnShown(e)
        If Not String.IsNullOrEmpty(mConfiguracion.C.RutaSonidoNuevaComanda) Then
            RutaSonidoNuevaComandaLabel.Text = mConfiguracion.C.RutaSonidoNuevaComanda.Substring( _
                mConfiguracion.C.RutaSonidoNuevaComanda.LastIndexOf("\") + 1)
            ToolTipSonidos.SetToolTip(RutaSonidoNuevaComandaLabel, mConfiguracion.C.RutaSonidoNuevaComanda)
        End If

        If Not String.IsNullOrEmpty(mConfiguracion.C.RutaSonidoModificacionComanda) Then
            ToolTipSonidos.SetToolTip(RutaSonidoModificacionComandaLabel, mConfiguracion.C.RutaSonidoModificacionComanda)
            RutaSonidoModificacionComandaLabel.Text = mConfiguracion.C.RutaSonidoModificacionComanda.Substring( _
                mConfiguracion.C.RutaSonidoModificacionComanda.LastIndexOf("\") + 1)
        End If

        If Not String.IsNullOrEmpty(mConfiguracion.C.RutaSonidoAviso) Then
            ToolTipSonidos.SetToolTip(RutaSonidoAvisoLabel, mConfiguracion.C.RutaSonidoAviso)
            RutaSonidoAvisoLabel.Text = mConfiguracion.C.RutaSonidoAviso.Substring(mConfiguracion.C.RutaSonidoAviso.LastIndexOf("\") + 1)
        End If

        ' The grid setup below repeats the one in TellaNoPestanya1_SelectedTabChanged. Color
        ' columns follow the stored ColorPorNivel flag, and Codigo becomes read-only.
        mConfiguracion.LeerSublineas(True, True)
        NivelPlatosTellaNoGrid.AsignarFiltroSelectorColor("ColorFondo", 0)
        NivelPlatosTellaNoGrid.AsignarFiltroSelectorColor("ColorLetra", 0)
        NivelPlatosTellaNoGrid.DisplayLayout.Bands(0).Columns("ColorFondo").Hidden = Not mConfiguracion.C.ColorPorNivel
        NivelPlatosTellaNoGrid.DisplayLayout.Bands(0).Columns("ColorLetra").Hidden = Not mConfiguracion.C.ColorPorNivel
        NivelPlatosTellaNoGrid.DisplayLayout.Bands(0).Columns("Codigo").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Me.AxWindowsMediaPlayer.settings.volume = 100
        ' The sub-line color option is usable only while per-level coloring is on.
        ' ColorPorNivelTellaNoEditorCheck_CheckedChanged keeps this rule afterwards.
        ColorPorNivelEnSublineasTellaNoEditorCheck.Enabled = ColorPorNivelTellaNoEditorCheck.Checked
    End Sub

    ''' <summary>
    ''' The dialog opens in the folder of the current file, or at C:\ when no path is stored. On OK,
    ''' the file is loaded into the player for preview, stored in the configuration, and shown by
    ''' name with the full path in the tooltip. Cancel changes nothing.
    ''' </summary>
    Private Sub BotonSonidoComandaModificada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonSonidoComandaModificada.Click
        If mConfiguracion.C.RutaSonidoModificacionComanda.Length > 0 Then
            OpenFileSonido.InitialDirectory = My.Computer.FileSystem.GetFileInfo(mConfiguracion.C.RutaSonidoModificacionComanda).DirectoryName
        Else
            OpenFileSonido.InitialDirectory = "C:\"
        End If
        If OpenFileSonido.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.AxWindowsMediaPlayer.URL = OpenFileSonido.FileName
            ToolTipSonidos.SetToolTip(RutaSonidoModificacionComandaLabel, OpenFileSonido.FileName)
            mConfiguracion.C.RutaSonidoModificacionComanda = OpenFileSonido.FileName
            RutaSonidoModificacionComandaLabel.Text = OpenFileSonido.FileName.Substring(OpenFileSonido.FileName.LastIndexOf("\") + 1)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the modified-order button, but for the new-order sound path.
    ''' </summary>
    Private Sub BotonSonidoComandaNueva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonSonidoComandaNueva.Click
        If mConfiguracion.C.RutaSonidoNuevaComanda.Length > 0 Then
            OpenFileSonido.InitialDirectory = My.Computer.FileSystem.GetFileInfo(mConfiguracion.C.RutaSonidoNuevaComanda).DirectoryName
        Else
            OpenFileSonido.InitialDirectory = "C:\"
        End If
        If OpenFileSonido.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.AxWindowsMediaPlayer.URL = OpenFileSonido.FileName
            ToolTipSonidos.SetToolTip(RutaSonidoNuevaComandaLabel, OpenFileSonido.FileName)
            mConfiguracion.C.RutaSonidoNuevaComanda = OpenFileSonido.FileName
            RutaSonidoNuevaComandaLabel.Text = OpenFileSonido.FileName.Substring(OpenFileSonido.FileName.LastIndexOf("\") + 1)
        End If

    End Sub

    ''' <summary>
    ''' Same flow again for the warning sound path.
    ''' </summary>
    Private Sub BotonSonidoAviso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonSonidoAviso.Click
        If mConfiguracion.C.RutaSonidoAviso.Length > 0 Then
            OpenFileSonido.InitialDirectory = My.Computer.FileSystem.GetFileInfo(mConfiguracion.C.RutaSonidoAviso).DirectoryName
        Else
            OpenFileSonido.InitialDirectory = "C:\"
        End If
        If OpenFileSonido.ShowDialog() = Windows.Forms.DialogResult.OK Then
            AxWindowsMediaPlayer.URL = OpenFileSonido.FileName
            ToolTipSonidos.SetToolTip(RutaSonidoAvisoLabel, OpenFileSonido.FileName)
            mConfiguracion.C.RutaSonidoAviso = OpenFileSonido.FileName
            RutaSonidoAvisoLabel.Text = OpenFileSonido.FileName.Substring(OpenFileSonido.FileName.LastIndexOf("\") + 1)
        End If

    End Sub

    ''' <summary>
    ''' Enter moves to the next cell and opens it for editing, so values can be typed cell after
    ''' cell without the mouse.
    ''' </summary>
    Private Sub NivelPlatosTellaNoGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NivelPlatosTellaNoGrid.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            NivelPlatosTellaNoGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCell)
            NivelPlatosTellaNoGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode)
        End If
    End Sub

    ''' <summary>
    ''' The Nothing checks let this handler run safely if the event is raised before the grid or the
    ''' dependent checkbox exists. Turning coloring off hides both color columns and disables the
    ''' sub-line option.
    ''' </summary>
    Private Sub ColorPorNivelTellaNoEditorCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPorNivelTellaNoEditorCheck.CheckedValueChanged
        If NivelPlatosTellaNoGrid IsNot Nothing Then
            NivelPlatosTellaNoGrid.DisplayLayout.Bands(0).Columns("ColorFondo").Hidden = Not ColorPorNivelTellaNoEditorCheck.Checked
            NivelPlatosTellaNoGrid.DisplayLayout.Bands(0).Columns("ColorLetra").Hidden = Not ColorPorNivelTellaNoEditorCheck.Checked
        End If
        If ColorPorNivelEnSublineasTellaNoEditorCheck IsNot Nothing Then
            ColorPorNivelEnSublineasTellaNoEditorCheck.Enabled = ColorPorNivelTellaNoEditorCheck.Checked
        End If
    End Sub

    ''' <summary>
    ''' The summary option for lines that were not called is available only while line-state mode is
    ''' checked.
    ''' </summary>
    Private Sub EstadoLineaCheck_CheckedChanged(sender As Object, e As EventArgs) Handles EstadoLineaCheck.CheckedChanged
        MostrarNoCantadasEnResumen.Enabled = EstadoLineaCheck.Checked
    End Sub

    ''' <summary>
    ''' The level grid's color filters, column visibility, Codigo lock and player volume are
    ''' reapplied each time the NivelPlatos tab is selected.
    ''' </summary>
    Private Sub TellaNoPestanya1_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles TellaNoPestanya1.SelectedTabChanged
        If e.Tab.Key = "NivelPlatos" Then
            NivelPlatosTellaNoGrid.AsignarFiltroSelectorColor("ColorFondo", 0)
            NivelPlatosTellaNoGrid.AsignarFiltroSelectorColor("ColorLetra", 0)
            NivelPlatosTellaNoGrid.DisplayLayout.Bands(0).Columns("ColorFondo").Hidden = Not mConfiguracion.C.ColorPorNivel
            NivelPlatosTellaNoGrid.DisplayLayout.Bands(0).Columns("ColorLetra").Hidden = Not mConfiguracion.C.ColorPorNivel
            NivelPlatosTellaNoGrid.DisplayLayout.Bands(0).Columns("Codigo").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            AxWindowsMediaPlayer.settings.volume = 100
        End If
    End Sub

    ''' <summary>
    ''' EndEdit pushes any row still being edited into the data table, so the address filter below
    ''' sees it. Without it, a just-typed address would not be counted.
    ''' </summary>
    Private Sub MonitorEntregaProbarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitorEntregaProbarButton.Click
        ConexionEntregaBindingSource.EndEdit()
        ConexionesBindingSource.EndEdit()
        ' A row counts only if Direccion is a non-empty string. Null addresses also fail the <> ''
        ' comparison in a DataTable expression. With no such rows the user is warned and nothing
        ' opens.
        If CType(mConfiguracion, zMantenimiento).Lin(2).Select("Direccion <> ''").Length = 0 Then
            zInterCU.MessageBoxOk("No existen conexiones a probar", zMsgBox.EstiloBasico.Exclamation, 0, False)
            Return
        End If
        ' The whole Lin(2) table, not just the filtered rows, is passed with the MonitorEntrega
        ' type. The dialog is modal and is disposed when the Using block ends.
        Using lFormConexionesActivas As New FormConexionesActivas(CType(CType(mConfiguracion, zMantenimiento).Lin(2), DsConfigCocina.ConexionesDataTable), ClsMonitorCocina.TipoConexion.MonitorEntrega)
            lFormConexionesActivas.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Uses the row currently selected in ConexionEntregaBindingSource. The same message appears
    ''' when there is no current row and when its address is empty.
    ''' </summary>
    Private Sub MonirEntregaPruebasButton_Click(sender As Object, e As EventArgs) Handles MonirEntregaPruebasButton.Click
        If ConexionEntregaBindingSource.Current Is Nothing Then
            zInterCU.MessageBoxOk("Establezca una dirección", zMsgBox.EstiloBasico.Exclamation, 0, False)
            Return
        End If
        Dim lConexion As DsConfigCocina.ConexionesRow
        lConexion = CType(CType(ConexionEntregaBindingSource.Current, DataRowView).Row, DsConfigCocina.ConexionesRow)
        If lConexion.Direccion.Length = 0 Then
            zInterCU.MessageBoxOk("Establezca una dirección", zMsgBox.EstiloBasico.Exclamation, 0, False)
            Return
        End If
        ' The form is created only to call Seleccionar with the address and 100. It is disposed at
        ' the end of the Using block.
        Using lform As New FormGestorMonitorEntrega
            lform.Seleccionar(lConexion.Direccion, 100)
        End Using
    End Sub

    ''' <summary>
    ''' Same check as MonitorEntregaProbarButton_Click, except that it also commits pending edits in
    ''' ConexionesEstadoLineaBindingSource before filtering Lin(2).
    ''' </summary>
    Private Sub MonitorCocinaProbarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ConexionEntregaBindingSource.EndEdit()
        ConexionesBindingSource.EndEdit()
        ConexionesEstadoLineaBindingSource.EndEdit()
        If CType(mConfiguracion, zMantenimiento).Lin(2).Select("Direccion <> ''").Length = 0 Then
            zInterCU.MessageBoxOk("No existen conexiones a probar", zMsgBox.EstiloBasico.Exclamation, 0, False)
            Return
        End If
        Using lFormConexionesActivas As New FormConexionesActivas(CType(CType(mConfiguracion, zMantenimiento).Lin(2), DsConfigCocina.ConexionesDataTable), ClsMonitorCocina.TipoConexion.MonitorEntrega)
            lFormConexionesActivas.ShowDialog()
        End Using
    End Sub

#End Region

#Region "Constructores"

#End Region


    ''' <summary>
    ''' On the grid's add-row template, TipoConexion is preset so each new connection row is tagged
    ''' as MonitorCocina without user input.
    ''' </summary>
    Private Sub ConexionesTellaNoGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ConexionesTellaNoGrid.InitializeRow
        If e.Row.IsAddRow Then
            e.Row.Cells("TipoConexion").Value = ClsMonitorCocina.TipoConexion.MonitorCocina
        End If
    End Sub

    ''' <summary>
    ''' New rows in the line-state monitor grid are tagged MonitorEstadoLinea, stored as an Integer.
    ''' </summary>
    Private Sub MonitorCocinaConexionesTellaNoGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles MonitoresEstadoTellaNoGrid.InitializeRow
        If e.Row.IsAddRow Then
            e.Row.Cells("TipoConexion").Value = CInt(ClsMonitorCocina.TipoConexion.MonitorEstadoLinea)
        End If
    End Sub

    ''' <summary>
    ''' New rows in the query monitor grid are tagged MonitorConsulta, stored as an Integer.
    ''' </summary>
    Private Sub MonitoresConsultaTellaNoGridd_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles MonitoresConsultaTellaNoGrid.InitializeRow
        If e.Row.IsAddRow Then
            e.Row.Cells("TipoConexion").Value = CInt(ClsMonitorCocina.TipoConexion.MonitorConsulta)
        End If
    End Sub


End Class
