<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConfigTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

#Region "Código generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.CompaniesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyDataSet = New CapaUtil.DsMultiempresa()
        Me.BackupFolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.BackupFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ProgramsCheckList = New System.Windows.Forms.CheckedListBox()
        Me.NoticeLabel = New System.Windows.Forms.Label()
        Me.ProcessLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BackupButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BackupPathEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.BrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.InitialSizePanel = New System.Windows.Forms.Panel()
        Me.IncludeTpvSeriesCheckBox = New System.Windows.Forms.CheckBox()
        Me.DirectoryPanel = New System.Windows.Forms.Panel()
        Me.IncludeManagementSeriesCheckBox = New System.Windows.Forms.CheckBox()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.CompaniesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackupPathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.InitialSizePanel.SuspendLayout()
        Me.DirectoryPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.BackupButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 163)
        Me.PanelPie.Size = New System.Drawing.Size(610, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(610, 232)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'BindingSource1
        '
        Me.CompaniesBindingSource.DataMember = ("Empresas")
        Me.CompaniesBindingSource.DataSource = Me.CompanyDataSet
        '
        'DsMultiempresa1
        '
        Me.CompanyDataSet.DataSetName = ("DsMultiempresa")
        Me.CompanyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OpenFileDialog1
        '
        Me.BackupFileDialog.Filter = ("Copias (*.bak)|*.bak")
        '
        'chk_progamas
        '
        Me.ProgramsCheckList.CheckOnClick = True
        Me.ProgramsCheckList.FormattingEnabled = True
        Me.ProgramsCheckList.Location = New System.Drawing.Point(8, 17)
        Me.ProgramsCheckList.Name = "chk_progamas"
        Me.ProgramsCheckList.Size = New System.Drawing.Size(212, 244)
        Me.ProgramsCheckList.TabIndex = 94
        '
        'lbl_aviso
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
        'lbl_proceso
        '
        appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        appearance1.BackColor2 = System.Drawing.Color.Transparent
        appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.None
        appearance1.BorderAlpha = Infragistics.Win.Alpha.Transparent
        appearance1.BorderColor = System.Drawing.Color.Transparent
        appearance1.BorderColor3DBase = System.Drawing.Color.Red
        appearance1.FontData.BoldAsString = "True"
        appearance1.FontData.Name = "Arial"
        appearance1.FontData.SizeInPoints = 12.0!
        appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessLabel.Appearance = appearance1
        Me.ProcessLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ProcessLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.ProcessLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProcessLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessLabel.Location = New System.Drawing.Point(0, 103)
        Me.ProcessLabel.Name = "lbl_proceso"
        Me.ProcessLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessLabel.Size = New System.Drawing.Size(601, 51)
        Me.ProcessLabel.TabIndex = 68
        Me.ProcessLabel.Text = "Texto de pruebas. Texto de pruebas. Texto de pruebas.  Texto de pruebas. Texto de" &
        " pruebas. "
        '
        'btn_salir
        '
        Me.ExitButton.Appearance = appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(14, 17)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = appearance2
        Me.ExitButton.Size = New System.Drawing.Size(122, 30)
        Me.ExitButton.TabIndex = 12
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'RealizarCopiaBTN
        '
        Me.BackupButton.Appearance = appearance3
        Me.BackupButton.BackColor = System.Drawing.Color.Transparent
        Me.BackupButton.ConHover = True
        Me.BackupButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BackupButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.BackupButton.Image = Nothing
        Me.BackupButton.Location = New System.Drawing.Point(417, 17)
        Me.BackupButton.Name = "RealizarCopiaBTN"
        Me.BackupButton.PressedAppearance = appearance3
        Me.BackupButton.Size = New System.Drawing.Size(178, 30)
        Me.BackupButton.TabIndex = 14
        Me.BackupButton.Text = "Realizar Copia"
        Me.BackupButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BackupButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'utxt_ruta
        '
        Me.BackupPathEditor.Location = New System.Drawing.Point(25, 21)
        Me.BackupPathEditor.Name = "utxt_ruta"
        Me.BackupPathEditor.Size = New System.Drawing.Size(477, 22)
        Me.BackupPathEditor.TabIndex = 16
        '
        'btn_directorio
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
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.InitialSizePanel)
        Me.Panel1.Controls.Add(Me.ProcessLabel)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(601, 154)
        Me.Panel1.TabIndex = 68
        '
        'PanelSizeInicial
        '
        Me.InitialSizePanel.Controls.Add(Me.IncludeManagementSeriesCheckBox)
        Me.InitialSizePanel.Controls.Add(Me.IncludeTpvSeriesCheckBox)
        Me.InitialSizePanel.Controls.Add(Me.DirectoryPanel)
        Me.InitialSizePanel.Location = New System.Drawing.Point(0, 0)
        Me.InitialSizePanel.Name = "PanelSizeInicial"
        Me.InitialSizePanel.Size = New System.Drawing.Size(601, 100)
        Me.InitialSizePanel.TabIndex = 74
        '
        'IncluirSeriesCheckBox
        '
        Me.IncludeTpvSeriesCheckBox.AutoSize = True
        Me.IncludeTpvSeriesCheckBox.Location = New System.Drawing.Point(36, 73)
        Me.IncludeTpvSeriesCheckBox.Name = "IncluirSeriesCheckBox"
        Me.IncludeTpvSeriesCheckBox.Size = New System.Drawing.Size(143, 19)
        Me.IncludeTpvSeriesCheckBox.TabIndex = 73
        Me.IncludeTpvSeriesCheckBox.Text = "Incluir Series del TPV"
        Me.IncludeTpvSeriesCheckBox.UseVisualStyleBackColor = True
        '
        'PanelDirectorioCopia
        '
        Me.DirectoryPanel.Controls.Add(Me.NoticeLabel)
        Me.DirectoryPanel.Controls.Add(Me.BackupPathEditor)
        Me.DirectoryPanel.Controls.Add(Me.BrowseButton)
        Me.DirectoryPanel.Location = New System.Drawing.Point(11, 16)
        Me.DirectoryPanel.Name = "PanelDirectorioCopia"
        Me.DirectoryPanel.Size = New System.Drawing.Size(578, 50)
        Me.DirectoryPanel.TabIndex = 72
        '
        'IncluirSeriesGestiónCheckBox
        '
        Me.IncludeManagementSeriesCheckBox.AutoSize = True
        Me.IncludeManagementSeriesCheckBox.Location = New System.Drawing.Point(370, 73)
        Me.IncludeManagementSeriesCheckBox.Name = "IncluirSeriesGestiónCheckBox"
        Me.IncludeManagementSeriesCheckBox.Size = New System.Drawing.Size(144, 19)
        Me.IncludeManagementSeriesCheckBox.TabIndex = 74
        Me.IncludeManagementSeriesCheckBox.Text = "Incluir Series Gestión"
        Me.IncludeManagementSeriesCheckBox.UseVisualStyleBackColor = True
        '
        'FormTraspasoConfiguracionDist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 232)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTraspasoConfiguracionDist"
        Me.ShowInTaskbar = False
        Me.Text = "Traspaso de Configuración"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.CompaniesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackupPathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.InitialSizePanel.ResumeLayout(False)
        Me.InitialSizePanel.PerformLayout()
        Me.DirectoryPanel.ResumeLayout(False)
        Me.DirectoryPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region

    Friend WithEvents BackupFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BackupFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProgramsCheckList As System.Windows.Forms.CheckedListBox
    Friend WithEvents CompaniesBindingSource As BindingSource
    Friend WithEvents CompanyDataSet As CapaUtil.DsMultiempresa
    Friend WithEvents BrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BackupPathEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents BackupButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ProcessLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents NoticeLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents DirectoryPanel As Panel
    Friend WithEvents InitialSizePanel As Panel
    Friend WithEvents IncludeTpvSeriesCheckBox As CheckBox
    Friend WithEvents IncludeManagementSeriesCheckBox As System.Windows.Forms.CheckBox
End Class
