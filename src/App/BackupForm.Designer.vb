<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BackupForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Empresas", -1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MultiempresaData = New CapaUtil.DsMultiempresa()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.BackupFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ProgramList = New System.Windows.Forms.CheckedListBox()
        Me.NoticeLabel = New System.Windows.Forms.Label()
        Me.ProcessLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BackupButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PathEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.BrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.BackupLocationOption = New CapaUtil.TellaNoEditorOption()
        Me.SelectCompaniesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.CompanyGrid = New CapaUtil.TellaNoGrid()
        Me.SelectAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearSelectionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ActiveCompanyLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.OptionsPanel = New System.Windows.Forms.Panel()
        Me.DirectoryPanel = New System.Windows.Forms.Panel()
        Me.CompaniesPanel = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MultiempresaData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackupLocationOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.OptionsPanel.SuspendLayout()
        Me.DirectoryPanel.SuspendLayout()
        Me.CompaniesPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.BackupButton)
        Me.PanelPie.Controls.Add(Me.ProcessLabel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 129)
        Me.PanelPie.Size = New System.Drawing.Size(610, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(610, 198)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Empresas"
        Me.CompanyBindingSource.DataSource = Me.MultiempresaData
        '
        'MultiempresaData
        '
        Me.MultiempresaData.DataSetName = "DsMultiempresa"
        Me.MultiempresaData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BackupFileDialog
        '
        Me.BackupFileDialog.Filter = "Copias (*.bak)|*.bak"
        '
        'ProgramList
        '
        Me.ProgramList.CheckOnClick = True
        Me.ProgramList.FormattingEnabled = True
        Me.ProgramList.Location = New System.Drawing.Point(8, 17)
        Me.ProgramList.Name = "chk_progamas"
        Me.ProgramList.Size = New System.Drawing.Size(212, 244)
        Me.ProgramList.TabIndex = 94
        '
        'NoticeLabel
        '
        Me.NoticeLabel.AutoSize = True
        Me.NoticeLabel.BackColor = System.Drawing.Color.Transparent
        Me.NoticeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoticeLabel.Location = New System.Drawing.Point(22, 3)
        Me.NoticeLabel.Name = "lbl_aviso"
        Me.NoticeLabel.Size = New System.Drawing.Size(127, 15)
        Me.NoticeLabel.TabIndex = 3
        Me.NoticeLabel.Text = "Directorio de la copia"
        '
        'ProcessLabel
        '
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Appearance8.BackColor2 = System.Drawing.Color.Transparent
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.BorderColor = System.Drawing.Color.Transparent
        Appearance8.BorderColor3DBase = System.Drawing.Color.Red
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 12.0!
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance8.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessLabel.Appearance = Appearance8
        Me.ProcessLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ProcessLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessLabel.Location = New System.Drawing.Point(18, 20)
        Me.ProcessLabel.Name = "lbl_proceso"
        Me.ProcessLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessLabel.Size = New System.Drawing.Size(577, 28)
        Me.ProcessLabel.TabIndex = 68
        Me.ProcessLabel.Text = "Texto de pruebas. Texto de pruebas. Texto de pruebas. "
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance9
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(14, 17)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance9
        Me.ExitButton.Size = New System.Drawing.Size(122, 30)
        Me.ExitButton.TabIndex = 12
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'BackupButton
        '
        Me.BackupButton.Appearance = Appearance19
        Me.BackupButton.BackColor = System.Drawing.Color.Transparent
        Me.BackupButton.ConHover = True
        Me.BackupButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BackupButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.BackupButton.Image = Nothing
        Me.BackupButton.Location = New System.Drawing.Point(417, 17)
        Me.BackupButton.Name = "btn_back"
        Me.BackupButton.PressedAppearance = Appearance19
        Me.BackupButton.Size = New System.Drawing.Size(178, 30)
        Me.BackupButton.TabIndex = 14
        Me.BackupButton.Text = "Realizar Copia"
        Me.BackupButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BackupButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance10
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(240, 17)
        Me.HelpButton.Name = "AYUDA"
        Me.HelpButton.PressedAppearance = Appearance10
        Me.HelpButton.Size = New System.Drawing.Size(122, 30)
        Me.HelpButton.TabIndex = 60
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'PathEditor
        '
        Me.PathEditor.Location = New System.Drawing.Point(25, 21)
        Me.PathEditor.Name = "utxt_ruta"
        Me.PathEditor.Size = New System.Drawing.Size(477, 22)
        Me.PathEditor.TabIndex = 16
        '
        'BrowseButton
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowseButton.CausesValidation = False
        Me.BrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(508, 21)
        Me.BrowseButton.Name = "btn_directorio"
        Me.BrowseButton.Size = New System.Drawing.Size(49, 21)
        Me.BrowseButton.TabIndex = 15
        Me.BrowseButton.TabStop = False
        Me.BrowseButton.Text = "..."
        Me.BrowseButton.UseVisualStyleBackColor = False
        '
        'BackupLocationOption
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Me.BackupLocationOption.Appearance = Appearance4
        Me.BackupLocationOption.BackColor = System.Drawing.Color.Transparent
        Me.BackupLocationOption.BloquearEdicion = False
        Me.BackupLocationOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.BackupLocationOption.CheckedIndex = 0
        Me.BackupLocationOption.ItemAppearance = Appearance12
        Me.BackupLocationOption.ItemOrigin = New System.Drawing.Point(0, 3)
        ValueListItem3.DataValue = CType(0, Short)
        ValueListItem3.DisplayText = "Realizar Copia en Carpeta"
        ValueListItem4.DataValue = CType(1, Short)
        ValueListItem4.DisplayText = "Mantener Copia en Servidor"
        Me.BackupLocationOption.Items.Add(ValueListItem3)
        Me.BackupLocationOption.Items.Add(ValueListItem4)
        Me.BackupLocationOption.ItemSpacingHorizontal = 50
        Me.BackupLocationOption.Location = New System.Drawing.Point(79, 9)
        Me.BackupLocationOption.Name = "opt_servidor"
        Me.BackupLocationOption.Size = New System.Drawing.Size(437, 22)
        Me.BackupLocationOption.TabIndex = 18
        Me.BackupLocationOption.Text = "Realizar Copia en Carpeta"
        Me.BackupLocationOption.TextIndentation = 5
        '
        'SelectCompaniesCheck
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance20.FontData.BoldAsString = "True"
        Me.SelectCompaniesCheck.Appearance = Appearance20
        Me.SelectCompaniesCheck.BackColor = System.Drawing.Color.Transparent
        Me.SelectCompaniesCheck.BitAsociado = 0
        Me.SelectCompaniesCheck.BloquearEdicion = False
        Me.SelectCompaniesCheck.Location = New System.Drawing.Point(21, 88)
        Me.SelectCompaniesCheck.Name = "chk_seleccionar_empresa"
        Me.SelectCompaniesCheck.Size = New System.Drawing.Size(167, 24)
        Me.SelectCompaniesCheck.TabIndex = 21
        Me.SelectCompaniesCheck.Text = "Seleccionar Empresas"
        '
        'CompanyGrid
        '
        Me.CompanyGrid.ArribaAbajo = False
        Me.CompanyGrid.AsignarLayoutEdicion = False
        Me.CompanyGrid.AsignarLayoutLectura = False
        Me.CompanyGrid.BloquearEdicion = False
        Me.CompanyGrid.DataSource = Me.CompanyBindingSource
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn9.Width = 90
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.Width = 362
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn10})
        Me.CompanyGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.CompanyGrid.Location = New System.Drawing.Point(21, 3)
        Me.CompanyGrid.Name = "ug_empresas"
        Me.CompanyGrid.Size = New System.Drawing.Size(533, 166)
        Me.CompanyGrid.TabIndex = 68
        '
        'SelectAllButton
        '
        Me.SelectAllButton.Appearance = Appearance6
        Me.SelectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllButton.ConHover = True
        Me.SelectAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.SelectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SelectAllButton.Image = Nothing
        Me.SelectAllButton.Location = New System.Drawing.Point(483, 175)
        Me.SelectAllButton.Name = "btn_todos"
        Me.SelectAllButton.PressedAppearance = Appearance6
        Me.SelectAllButton.Size = New System.Drawing.Size(33, 30)
        Me.SelectAllButton.TabIndex = 69
        Me.SelectAllButton.Text = "T"
        Me.SelectAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ClearSelectionButton
        '
        Me.ClearSelectionButton.Appearance = Appearance18
        Me.ClearSelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearSelectionButton.ConHover = True
        Me.ClearSelectionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearSelectionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ClearSelectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearSelectionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearSelectionButton.Image = Nothing
        Me.ClearSelectionButton.Location = New System.Drawing.Point(522, 175)
        Me.ClearSelectionButton.Name = "btn_ninguno"
        Me.ClearSelectionButton.PressedAppearance = Appearance18
        Me.ClearSelectionButton.Size = New System.Drawing.Size(33, 30)
        Me.ClearSelectionButton.TabIndex = 70
        Me.ClearSelectionButton.Text = "N"
        Me.ClearSelectionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearSelectionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ActiveCompanyLabel
        '
        Me.ActiveCompanyLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActiveCompanyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActiveCompanyLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveCompanyLabel.ForeColor = System.Drawing.Color.Black
        Me.ActiveCompanyLabel.Location = New System.Drawing.Point(20, 177)
        Me.ActiveCompanyLabel.Name = "lblEmpresaActiva"
        Me.ActiveCompanyLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ActiveCompanyLabel.Size = New System.Drawing.Size(457, 26)
        Me.ActiveCompanyLabel.TabIndex = 71
        Me.ActiveCompanyLabel.Text = "Empresa Activa"
        Me.ActiveCompanyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.OptionsPanel)
        Me.Panel1.Controls.Add(Me.CompaniesPanel)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(601, 120)
        Me.Panel1.TabIndex = 68
        '
        'OptionsPanel
        '
        Me.OptionsPanel.Controls.Add(Me.BackupLocationOption)
        Me.OptionsPanel.Controls.Add(Me.DirectoryPanel)
        Me.OptionsPanel.Controls.Add(Me.SelectCompaniesCheck)
        Me.OptionsPanel.Location = New System.Drawing.Point(0, 0)
        Me.OptionsPanel.Name = "PanelSizeInicial"
        Me.OptionsPanel.Size = New System.Drawing.Size(601, 120)
        Me.OptionsPanel.TabIndex = 74
        '
        'DirectoryPanel
        '
        Me.DirectoryPanel.Controls.Add(Me.NoticeLabel)
        Me.DirectoryPanel.Controls.Add(Me.PathEditor)
        Me.DirectoryPanel.Controls.Add(Me.BrowseButton)
        Me.DirectoryPanel.Location = New System.Drawing.Point(11, 32)
        Me.DirectoryPanel.Name = "PanelDirectorioCopia"
        Me.DirectoryPanel.Size = New System.Drawing.Size(578, 50)
        Me.DirectoryPanel.TabIndex = 72
        '
        'CompaniesPanel
        '
        Me.CompaniesPanel.Controls.Add(Me.CompanyGrid)
        Me.CompaniesPanel.Controls.Add(Me.SelectAllButton)
        Me.CompaniesPanel.Controls.Add(Me.ActiveCompanyLabel)
        Me.CompaniesPanel.Controls.Add(Me.ClearSelectionButton)
        Me.CompaniesPanel.Location = New System.Drawing.Point(12, 122)
        Me.CompaniesPanel.Name = "PanelEmpresas"
        Me.CompaniesPanel.Size = New System.Drawing.Size(575, 214)
        Me.CompaniesPanel.TabIndex = 73
        '
        'BackupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 198)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormCopiaSegBackup"
        Me.ShowInTaskbar = False
        Me.Text = "REALIZAR COPIAS DE SEGURIDAD"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MultiempresaData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackupLocationOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.OptionsPanel.ResumeLayout(False)
        Me.DirectoryPanel.ResumeLayout(False)
        Me.DirectoryPanel.PerformLayout()
        Me.CompaniesPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BackupFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProgramList As System.Windows.Forms.CheckedListBox
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MultiempresaData As CapaUtil.DsMultiempresa
    Friend WithEvents ActiveCompanyLabel As System.Windows.Forms.Label
    Friend WithEvents ClearSelectionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SelectAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CompanyGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SelectCompaniesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents BackupLocationOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents BrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PathEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BackupButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ProcessLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents NoticeLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DirectoryPanel As System.Windows.Forms.Panel
    Friend WithEvents CompaniesPanel As System.Windows.Forms.Panel
    Friend WithEvents OptionsPanel As System.Windows.Forms.Panel
End Class
