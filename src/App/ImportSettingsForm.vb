' Lets the user pick the source files for a data import, and shows the form's captions in the
' current language. All browse buttons share one click handler. It maps the button's Name to an
' editor and, when the open-file dialog returns OK, writes the chosen path into a column of the
' first DTImport row of DsImportaciones. The dialog starts in the folder of the path already typed
' in that editor when that folder exists, and otherwise in the client data folder.
' TraducirFormulario runs the base translation first, then fills tab, group, label, check box and
' option captions from numbered texts, inserting the short tax name where a caption needs it.
Partial Class ImportSettingsForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Shared click handler for the browse buttons. The sender must be a Button, or the cast
    ''' throws. The button's Name picks both the editor whose text seeds the start folder and the
    ''' DTImport row that receives the chosen file.
    ''' </summary>
    Private Sub OnFileBrowseClick(sender As Object, e As EventArgs)

        ' The assignment narrows Object to Button without CType, which Visual Basic accepts only
        ' with Option Strict Off.
        Dim miBtn As Button = sender

        ' The default start folder is set before the editor is read, so it stays in effect
        ' whenever the editor's text gives no existing folder.
        FileOpenDialog.InitialDirectory = CapaUtil.zClsAplicacion.Rutas.DatosClientes(-1, "")

        ' Left unassigned here; every listed name assigns it, and any other name leaves through
        ' Case Else before it is read.
        Dim txt As Infragistics.Win.UltraWinEditors.TextEditorControlBase

        ' The mapping is by Name string, so renaming a button in the designer sends it to Case
        ' Else unless both Select blocks are updated.
        Select Case miBtn.Name
            Case "btn1"
                txt = ReportTextEditor
            Case "btn2"
                txt = ExportNameEditor
            Case "btn3"
                txt = ExportTextEditor
            Case "btn4"
                txt = ImportTextEditor
            Case "btn5"
                txt = ImportPathEditor
            Case "btn6"
                txt = SeparatorTextEditor
            Case "btn7"
                txt = FicheroAlbaCCMtoEditorTexto
            Case "btn8"
                txt = ReportFileEditor
            Case "btn9"
                txt = SupplierTextEditor
            Case "btn10"
                txt = ReportNameEditor
            Case "btn11"
                txt = FicheroClientesSDOCMtoEditorTexto
            Case "btn12"
                txt = ImportNameEditor
            Case "btn13"
                txt = FicheroPoblacionesTellaNoEditorTexto
            Case "btn14"
                txt = FicheroArticulosTyCTextBox
            Case "btn15"
                txt = FicheroSITyCTextBox
            Case "btn16"
                txt = txt_MinMax
            Case "btn17"
                txt = txt_Zonas
            Case "btn18"
                txt = ZonesTextEditor
            Case Else
                ' An unknown button name still restores the mode through ControlaModo(True), and
                ' no dialog is shown.
                MyBase.ControlaModo(True)
                Exit Sub
        End Select

        ' Example: "C:\Datos\art.txt" is cut at its last backslash to "C:\Datos", and "C:\Datos\"
        ' also becomes "C:\Datos". Either becomes the start folder only if it exists. A bare
        ' "art.txt" has no backslash and keeps the default folder.
        Dim dir = txt.Text.Trim()
        If dir <> "" Then
            If dir.LastIndexOf("\"c) >= 0 Then
                dir = dir.Substring(0, dir.LastIndexOf("\"c))
                If My.Computer.FileSystem.DirectoryExists(dir) Then
                    FileOpenDialog.InitialDirectory = dir
                End If
            End If
        End If
        ' Cancel leaves ImportFiles unchanged. Only the DTImport row is assigned here.
        ' This Select must list the same names as the first one, or a button opens the dialog and
        ' stores nothing.
        If FileOpenDialog.ShowDialog = DialogResult.OK Then
            ' Each branch writes only row 0, so DTImport must already hold at least one row, or
            ' the indexer throws. The editor picked in the first Select is not written by this
            ' method.
            Select Case miBtn.Name
                Case "btn1"
                    DsImportaciones.DTImport(0).FicheroRapport = FileOpenDialog.FileName
                Case "btn2"
                    DsImportaciones.DTImport(0).FicheroFamilias = FileOpenDialog.FileName
                Case "btn3"
                    DsImportaciones.DTImport(0).FicheroSubfamilias = FileOpenDialog.FileName
                Case "btn4"
                    DsImportaciones.DTImport(0).FicheroDepartamentos = FileOpenDialog.FileName
                Case "btn5"
                    DsImportaciones.DTImport(0).FicheroAlternativos = FileOpenDialog.FileName
                Case "btn6"
                    DsImportaciones.DTImport(0).FicheroArticulos = FileOpenDialog.FileName
                Case "btn7"
                    DsImportaciones.DTImport(0).FicheroAlbaC = FileOpenDialog.FileName
                Case "btn8"
                    DsImportaciones.DTImport(0).FicheroClientes = FileOpenDialog.FileName
                Case "btn9"
                    DsImportaciones.DTImport(0).FicheroProveedores = FileOpenDialog.FileName
                Case "btn10"
                    DsImportaciones.DTImport(0).FicheroCamareros = FileOpenDialog.FileName
                Case "btn11"
                    DsImportaciones.DTImport(0).FicheroClientes = FileOpenDialog.FileName
                Case "btn12"
                    DsImportaciones.DTImport(0).FicheroPuntos = FileOpenDialog.FileName
                Case "btn13"
                    DsImportaciones.DTImport(0).FicheroPoblaciones = FileOpenDialog.FileName
                Case "btn14"
                    DsImportaciones.DTImport(0).FicheroArticulosTyC = FileOpenDialog.FileName
                Case "btn15"
                    DsImportaciones.DTImport(0).FicheroSITyC = FileOpenDialog.FileName
                Case "btn16"
                    DsImportaciones.DTImport(0).FicheroMinMax = FileOpenDialog.FileName
                Case "btn17"
                    DsImportaciones.DTImport(0).FicheroZonas = FileOpenDialog.FileName
                Case "btn18"
                    DsImportaciones.DTImport(0).FicheroCalles = FileOpenDialog.FileName
            End Select
        End If

        ' Reached after both OK and Cancel, so the mode is restored whichever way the dialog
        ' closed.
        MyBase.ControlaModo(True)
    End Sub

    ''' <summary>
    ''' Base translation runs first, so these assignments for this form's own controls come after it
    ''' and take effect. Several controls share one text number. For example, 975 captions
    ''' CodeHintLabel, CliCrearCPLabel, Label2, ValueHintLabel and Label13.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        MyBase.TraducirFormulario()

        ' Tabs are indexed 0 to 2, so MainTabControl must have at least three tabs, or this
        ' throws.
        MainTabControl.Tabs(0).Text = Traducs.Traducs.Traduc(965)
        MainTabControl.Tabs(1).Text = Traducs.Traducs.Traduc(966)
        MainTabControl.Tabs(2).Text = Traducs.Traducs.Traduc(20243)

        GroupBox7.Text = Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(17))

        GroupBox6.Text = Traducs.Traducs.Traduc(229)
        AlbaCUdSupLabel.Text = Traducs.Traducs.Traduc(970)

        GroupBox9.Text = Traducs.Traducs.Traduc(237)
        GroupBox12.Text = Traducs.Traducs.Traduc(971)
        GroupBox5.Text = Traducs.Traducs.Traduc(240)

        AlbaCCrearAlmacenLabel.Text = Traducs.Traducs.Traduc(973)
        Label3.Text = Traducs.Traducs.Traduc(974)
        CodeHintLabel.Text = Traducs.Traducs.Traduc(975)
        CliCrearCPLabel.Text = Traducs.Traducs.Traduc(975)
        Label2.Text = Traducs.Traducs.Traduc(975)
        ValueHintLabel.Text = Traducs.Traducs.Traduc(975)
        ArtCrearDepartamentoLabel.Text = Traducs.Traducs.Traduc(976)
        ArtCrearDescrAbrevLabel.Text = Traducs.Traducs.Traduc(977)
        ArtCrearDescrGrafLabel.Text = Traducs.Traducs.Traduc(978)
        ArtCrearFamiliaLabel.Text = Traducs.Traducs.Traduc(979)
        CliCrearFPLabel.Text = Traducs.Traducs.Traduc(980)
        ProviderHintLabel.Text = Traducs.Traducs.Traduc(980)
        ' String.Format puts the short tax name into the {0} slot of texts 981, 982 and 983. A
        ' text without a placeholder comes through unchanged, and one that uses {1} or higher
        ' makes Format throw FormatException.
        ArtCrearIVALabel.Text = String.Format(Traducs.Traducs.Traduc(981), AppState.GeneralParams.Nombre_Impuesto_Corto)
        ArtCrearIVAVLabel.Text = String.Format(Traducs.Traducs.Traduc(982), AppState.GeneralParams.Nombre_Impuesto_Corto)
        AlbaCCrearIVALabel.Text = String.Format(Traducs.Traducs.Traduc(983), AppState.GeneralParams.Nombre_Impuesto_Corto)
        ArtCrearProveedorLabel.Text = Traducs.Traducs.Traduc(984)
        RapportLabel.Text = Traducs.Traducs.Traduc(985)
        TopHintLabel.Text = Traducs.Traducs.Traduc(986)
        GroupBox4.Text = Traducs.Traducs.Traduc(242)
        Label5.Text = Traducs.Traducs.Traduc(987)
        SupplierGroupBox.Text = Traducs.Traducs.Traduc(988)
        GroupBox2.Text = Traducs.Traducs.Traduc(245)
        FicheroAlbaCLabel.Text = Traducs.Traducs.Traduc(989)
        FicheroArticulosLabel.Text = Traducs.Traducs.Traduc(990)
        FicheroClientesLabel.Text = Traducs.Traducs.Traduc(991)
        Label1.Text = Traducs.Traducs.Traduc(991)
        FicheroAlternativosLabel.Text = Traducs.Traducs.Traduc(992)
        FicheroDepartamentosLabel.Text = Traducs.Traducs.Traduc(993)
        FicheroCamarerosLabel.Text = Traducs.Traducs.Traduc(994)
        FicheroFamiliasLabel.Text = Traducs.Traducs.Traduc(995)
        FicheroProveedoresLabel.Text = Traducs.Traducs.Traduc(996)
        Label7.Text = Traducs.Traducs.Traduc(997)
        FicheroRapportLabel.Text = Traducs.Traducs.Traduc(998)
        FicheroSubfamiliasLabel.Text = Traducs.Traducs.Traduc(999)
        ImportOptionsGroupBox.Text = Traducs.Traducs.Traduc(255)
        AlbaCPedirConfirmLabel.Text = Traducs.Traducs.Traduc(14543)

        GroupBox10.Text = Traducs.Traducs.Traduc(266)
        ImportPanelGroupBox.Text = Traducs.Traducs.Traduc(267)

        GroupBox1.Text = Traducs.Traducs.Traduc(1002)
        SeparadorLabel.Text = Traducs.Traducs.Traduc(1003)
        Label4.Text = Traducs.Traducs.Traduc(1005)
        SobreClientesLabel.Text = Traducs.Traducs.Traduc(1005)
        DepartmentLabel.Text = Traducs.Traducs.Traduc(1006)
        FileHintLabel.Text = Traducs.Traducs.Traduc(1007)
        SobreFamiliasLabel.Text = Traducs.Traducs.Traduc(1008)
        SectionHintLabel.Text = Traducs.Traducs.Traduc(1009)
        ImportFlagCheck.Text = Traducs.Traducs.Traduc(1010)
        SubfamilyLabel.Text = Traducs.Traducs.Traduc(1011)

        GroupBox3.Text = Traducs.Traducs.Traduc(269)
        TipoArticulosLabel.Text = Traducs.Traducs.Traduc(1012)
        ' Assumes ImportModeOption has at least two items and AlbaCTipoActualizTellaNoEditorOption
        ' has at least four.
        ImportModeOption.Items(0).DisplayText = Traducs.Traducs.Traduc(1004)
        ImportModeOption.Items(1).DisplayText = Traducs.Traducs.Traduc(972)
        AlbaCTipoActualizTellaNoEditorOption.Items(0).DisplayText = Traducs.Traducs.Traduc(1000)
        AlbaCTipoActualizTellaNoEditorOption.Items(1).DisplayText = Traducs.Traducs.Traduc(969)
        AlbaCTipoActualizTellaNoEditorOption.Items(2).DisplayText = Traducs.Traducs.Traduc(968)
        AlbaCTipoActualizTellaNoEditorOption.Items(3).DisplayText = Traducs.Traducs.Traduc(967)

        GroupBox13.Text = Traducs.Traducs.Traduc(1901)
        StockCheckBox.Text = Traducs.Traducs.Traduc(13439)
        Label6.Text = Traducs.Traducs.Traduc(13440)

        ArtInventariableLabel.Text = Traducs.Traducs.Traduc(13811)

        AlbaCCambioUPCLabel.Text = Traducs.Traducs.Traduc(14544)

        ' The browse handler reads this box's text as a path for btn14. A caption with no
        ' backslash leaves the dialog at the default folder. The caption is only set while the
        ' box is empty, so a path already shown is kept.
        If FicheroArticulosTyCTextBox.Text.Trim() = "" Then
            FicheroArticulosTyCTextBox.Text = Traducs.Traducs.Traduc(14622)
        End If
        ' Reuses text 981 with the tax name, the same call that captions ArtCrearIVALabel, so both
        ' show the same caption.
        VatCheckBox.Text = String.Format(Traducs.Traducs.Traduc(981), AppState.GeneralParams.Nombre_Impuesto_Corto)
        ' Text 982 with the tax name, shared with ArtCrearIVAVLabel.
        ArtTyCCrearIVAVCheckBox.Text = String.Format(Traducs.Traducs.Traduc(982), AppState.GeneralParams.Nombre_Impuesto_Corto)
        ArtTyCCrearProveedorCheckBox.Text = Traducs.Traducs.Traduc(984)
        ArtTyCCrearFamiliaCheckBox.Text = Traducs.Traducs.Traduc(979)
        ArtTyCCrearSubfamiliaCheckBox.Text = Traducs.Traducs.Traduc(986)
        ArtTyCCrearDepartamentoCheckBox.Text = Traducs.Traducs.Traduc(976)

        ' The two texts are joined with + and nothing between them, so any space must come from
        ' the texts themselves.
        GroupBox14.Text = Traducs.Traducs.Traduc(14764) + Traducs.Traducs.Traduc(15360)
        SICrearAlmacenTyCLabel.Text = Traducs.Traducs.Traduc(973)
        Label8.Text = Traducs.Traducs.Traduc(14765)

        ArtArticuloTPVLabel.Text = Traducs.Traducs.Traduc(15664)
        ArtPrecioModifLabel.Text = Traducs.Traducs.Traduc(15665)
        ArtVendibleLabel.Text = Traducs.Traducs.Traduc(15666)
        MinMaxGroupBox.Text = Traducs.Traducs.Traduc(20244)
        lblCrearMinMax.Text = Traducs.Traducs.Traduc(20442)
        ZoneLabel.Text = Traducs.Traducs.Traduc(20246)

        ZoneGroupBox.Text = Traducs.Traducs.Traduc(1915)

        Label9.Text = Traducs.Traducs.Traduc(21776)
        Label10.Text = Traducs.Traducs.Traduc(21777)
        ClientGroupBox.Text = Traducs.Traducs.Traduc(1840)

        Label11.Text = Traducs.Traducs.Traduc(21778)
        Label13.Text = Traducs.Traducs.Traduc(975)
        Label12.Text = Traducs.Traducs.Traduc(21779)

        ' Label14 is the last caption set here. Each new control on the form needs its own line in
        ' this method to be translated.
        Label14.Text = Traducs.Traducs.Traduc(21780)
    End Sub
End Class
