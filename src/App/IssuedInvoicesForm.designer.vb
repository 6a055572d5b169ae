<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IssuedInvoicesForm

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim GridFacturas_DisplayLayout_Override_HeaderAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GridFacturas_DisplayLayout_Override_RowAlternateAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GridFacturas_DisplayLayout_Override_RowAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GridFacturas_DisplayLayout_Override_RowSelectorAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GridFacturas_DisplayLayout_Override_SummaryFooterCaptionAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SyncSiiButton = New CapaUtil.TellaNoBotonClick()
        Me.ExitButton = New CapaUtil.TellaNoBotonClick()
        Me.PrepareDatabaseButton = New CapaUtil.TellaNoBotonClick()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImportFromSiiButton = New CapaUtil.TellaNoBotonClick()
        Me.EditLineButton = New CapaUtil.TellaNoBotonClick()
        Me.ImportFirstHalf2017Button = New CapaUtil.TellaNoBotonClick()
        Me.TestModeLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ToggleColumnsButton = New CapaUtil.TellaNoBotonClick()
        Me.PresenterLabel = New System.Windows.Forms.Label()
        Me.WorkGroupBox = New System.Windows.Forms.GroupBox()
        Me.ExportCsvButton = New CapaUtil.TellaNoBotonClick()
        Me.AdvancedOptionsGroupBox = New System.Windows.Forms.GroupBox()
        Me.ExitGroupBox = New System.Windows.Forms.GroupBox()
        Me.HelpButton = New CapaUtil.TellaNoBotonClick()
        Me.AdvancedOptionsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.FechaInicial = New CapaUtil.TellaNoEditorFecha()
        Me.InvoiceGrid = New CapaUtil.TellaNoGrid()
        Me.InfoGroupBox = New System.Windows.Forms.GroupBox()
        Me.InvoiceLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CounterpartyLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SiiDataSet = New AEAT.DsSII()
        Me.PanelPpal.SuspendLayout()
        Me.WorkGroupBox.SuspendLayout()
        Me.AdvancedOptionsGroupBox.SuspendLayout()
        Me.ExitGroupBox.SuspendLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InfoGroupBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SiiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ToggleColumnsButton)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(1288, 732)
        '
        'SyncSiiButton
        '
        Me.SyncSiiButton.CausesValidation = False
        Me.SyncSiiButton.Location = New System.Drawing.Point(199, 24)
        Me.SyncSiiButton.Name = "cmdSincronizaSII"
        Me.SyncSiiButton.Size = New System.Drawing.Size(183, 48)
        Me.SyncSiiButton.TabIndex = 20
        Me.SyncSiiButton.TabStop = False
        Me.SyncSiiButton.Text = "ENVIAR FACTURAS AL SII "
        Me.SyncSiiButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        Me.ExitButton.CausesValidation = False
        Me.ExitButton.Location = New System.Drawing.Point(18, 24)
        Me.ExitButton.Name = "cmdSalir"
        Me.ExitButton.Size = New System.Drawing.Size(183, 48)
        Me.ExitButton.TabIndex = 18
        Me.ExitButton.TabStop = False
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'PrepareDatabaseButton
        '
        Me.PrepareDatabaseButton.CausesValidation = False
        Me.PrepareDatabaseButton.Location = New System.Drawing.Point(8, 24)
        Me.PrepareDatabaseButton.Name = "btnImportar"
        Me.PrepareDatabaseButton.Size = New System.Drawing.Size(183, 48)
        Me.PrepareDatabaseButton.TabIndex = 22
        Me.PrepareDatabaseButton.TabStop = False
        Me.PrepareDatabaseButton.Text = "PREPARAR BASE DE DATOS INTERMEDIA"
        Me.PrepareDatabaseButton.UseVisualStyleBackColor = True
        '
        'StartDateLabel
        '
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(1, 32)
        Me.StartDateLabel.Name = "lblFechaInicial"
        Me.StartDateLabel.Size = New System.Drawing.Size(83, 21)
        Me.StartDateLabel.TabIndex = 25
        Me.StartDateLabel.Text = "Fecha Inicial"
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(186, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 21)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Fecha Final"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImportFromSiiButton
        '
        Me.ImportFromSiiButton.CausesValidation = False
        Me.ImportFromSiiButton.Location = New System.Drawing.Point(42, 12)
        Me.ImportFromSiiButton.Name = "cmdImportarDesdeSII"
        Me.ImportFromSiiButton.Size = New System.Drawing.Size(200, 58)
        Me.ImportFromSiiButton.TabIndex = 56
        Me.ImportFromSiiButton.TabStop = False
        Me.ImportFromSiiButton.Text = "IMPORTAR DESDE EL SII A LA BASE DE DATOS INTERMEDIA"
        Me.ImportFromSiiButton.UseVisualStyleBackColor = True
        '
        'EditLineButton
        '
        Me.EditLineButton.CausesValidation = False
        Me.EditLineButton.Enabled = False
        Me.EditLineButton.Location = New System.Drawing.Point(1030, 27)
        Me.EditLineButton.Name = "btnEditar"
        Me.EditLineButton.Size = New System.Drawing.Size(132, 30)
        Me.EditLineButton.TabIndex = 58
        Me.EditLineButton.TabStop = False
        Me.EditLineButton.Text = "EDITAR LÍNEA"
        Me.EditLineButton.UseVisualStyleBackColor = True
        '
        'ImportFirstHalf2017Button
        '
        Me.ImportFirstHalf2017Button.CausesValidation = False
        Me.ImportFirstHalf2017Button.Location = New System.Drawing.Point(262, 12)
        Me.ImportFirstHalf2017Button.Name = "btnImportarPrimerSemestre2017"
        Me.ImportFirstHalf2017Button.Size = New System.Drawing.Size(200, 58)
        Me.ImportFirstHalf2017Button.TabIndex = 59
        Me.ImportFirstHalf2017Button.TabStop = False
        Me.ImportFirstHalf2017Button.Text = "IMPORTAR FACTURAS A LA BASE DE DATOS INTERMEDIA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(1r Semestre 2017)"
        Me.ImportFirstHalf2017Button.UseVisualStyleBackColor = True
        '
        'TestModeLabel
        '
        Me.TestModeLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance.BorderColor = System.Drawing.Color.Navy
        Appearance.BorderColor3DBase = System.Drawing.Color.Red
        Appearance.FontData.BoldAsString = "True"
        Appearance.FontData.Name = "Arial"
        Appearance.FontData.SizeInPoints = 14.0!
        Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.TestModeLabel.Appearance = Appearance
        Me.TestModeLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TestModeLabel.Location = New System.Drawing.Point(364, 30)
        Me.TestModeLabel.Name = "lblModoPruebas"
        Me.TestModeLabel.Padding = New System.Drawing.Size(10, 0)
        Me.TestModeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestModeLabel.Size = New System.Drawing.Size(522, 25)
        Me.TestModeLabel.TabIndex = 60
        Me.TestModeLabel.Text = "Utilidad en modo de pruebas"
        Me.TestModeLabel.Visible = False
        '
        'ToggleColumnsButton
        '
        Me.ToggleColumnsButton.CausesValidation = False
        Me.ToggleColumnsButton.Location = New System.Drawing.Point(1040, 77)
        Me.ToggleColumnsButton.Name = "btnMostrarOcultarColumnas"
        Me.ToggleColumnsButton.Size = New System.Drawing.Size(132, 30)
        Me.ToggleColumnsButton.TabIndex = 61
        Me.ToggleColumnsButton.TabStop = False
        Me.ToggleColumnsButton.Text = "MOSTRAR / OCULTAR"
        Me.ToggleColumnsButton.UseVisualStyleBackColor = True
        '
        'PresenterLabel
        '
        Me.PresenterLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PresenterLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresenterLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.PresenterLabel.Location = New System.Drawing.Point(3, 0)
        Me.PresenterLabel.Name = "lblPresentador"
        Me.PresenterLabel.Size = New System.Drawing.Size(1404, 21)
        Me.PresenterLabel.TabIndex = 62
        Me.PresenterLabel.Text = "XXX"
        Me.PresenterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WorkGroupBox
        '
        Me.WorkGroupBox.Controls.Add(Me.ExportCsvButton)
        Me.WorkGroupBox.Controls.Add(Me.PrepareDatabaseButton)
        Me.WorkGroupBox.Controls.Add(Me.SyncSiiButton)
        Me.WorkGroupBox.Location = New System.Drawing.Point(7, 612)
        Me.WorkGroupBox.Name = "GroupBoxTrabajo"
        Me.WorkGroupBox.Size = New System.Drawing.Size(537, 88)
        Me.WorkGroupBox.TabIndex = 63
        Me.WorkGroupBox.TabStop = False
        '
        'ExportCsvButton
        '
        Me.ExportCsvButton.CausesValidation = False
        Me.ExportCsvButton.Location = New System.Drawing.Point(389, 24)
        Me.ExportCsvButton.Name = "cmdExport"
        Me.ExportCsvButton.Size = New System.Drawing.Size(135, 48)
        Me.ExportCsvButton.TabIndex = 69
        Me.ExportCsvButton.TabStop = False
        Me.ExportCsvButton.Text = "EXPORT RESUMEN CSV"
        Me.ExportCsvButton.UseVisualStyleBackColor = True
        '
        'AdvancedOptionsGroupBox
        '
        Me.AdvancedOptionsGroupBox.Controls.Add(Me.ImportFromSiiButton)
        Me.AdvancedOptionsGroupBox.Controls.Add(Me.ImportFirstHalf2017Button)
        Me.AdvancedOptionsGroupBox.Location = New System.Drawing.Point(549, 623)
        Me.AdvancedOptionsGroupBox.Name = "GroupBoxOpcionesAvanzadas"
        Me.AdvancedOptionsGroupBox.Size = New System.Drawing.Size(481, 76)
        Me.AdvancedOptionsGroupBox.TabIndex = 64
        Me.AdvancedOptionsGroupBox.TabStop = False
        Me.AdvancedOptionsGroupBox.Visible = False
        '
        'ExitGroupBox
        '
        Me.ExitGroupBox.Controls.Add(Me.ExitButton)
        Me.ExitGroupBox.Location = New System.Drawing.Point(1037, 612)
        Me.ExitGroupBox.Name = "GroupBoxsalir"
        Me.ExitGroupBox.Size = New System.Drawing.Size(219, 88)
        Me.ExitGroupBox.TabIndex = 65
        Me.ExitGroupBox.TabStop = False
        '
        'HelpButton
        '
        Me.HelpButton.CausesValidation = False
        Me.HelpButton.Location = New System.Drawing.Point(891, 27)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.Size = New System.Drawing.Size(132, 30)
        Me.HelpButton.TabIndex = 67
        Me.HelpButton.TabStop = False
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.UseVisualStyleBackColor = True
        '
        'AdvancedOptionsCheck
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.AdvancedOptionsCheck.Appearance = Appearance2
        Me.AdvancedOptionsCheck.BackColor = System.Drawing.Color.Transparent
        Me.AdvancedOptionsCheck.BitAsociado = 0
        Me.AdvancedOptionsCheck.BloquearEdicion = False
        Me.AdvancedOptionsCheck.Location = New System.Drawing.Point(551, 612)
        Me.AdvancedOptionsCheck.Name = "btnOpcionesAvanzadas"
        Me.AdvancedOptionsCheck.Size = New System.Drawing.Size(285, 18)
        Me.AdvancedOptionsCheck.TabIndex = 66
        Me.AdvancedOptionsCheck.Text = "Ver opciones avanzadas"
        '
        'EndDateEditor
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance3
        Me.EndDateEditor.DataFilter = zFiltroGridFecha1
        Me.EndDateEditor.Location = New System.Drawing.Point(264, 31)
        Me.EndDateEditor.Name = "FechaFinal"
        Me.EndDateEditor.Size = New System.Drawing.Size(96, 22)
        Me.EndDateEditor.TabIndex = 24
        '
        'FechaInicial
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.FechaInicial.Appearance = Appearance4
        Me.FechaInicial.DataFilter = zFiltroGridFecha2
        Me.FechaInicial.Location = New System.Drawing.Point(85, 31)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(93, 22)
        Me.FechaInicial.TabIndex = 23
        '
        'InvoiceGrid
        '
        Me.InvoiceGrid.ArribaAbajo = False
        Me.InvoiceGrid.AsignarLayoutEdicion = False
        Me.InvoiceGrid.AsignarLayoutLectura = True
        Me.InvoiceGrid.BloquearEdicion = False
        Me.InvoiceGrid.DataSource = Me.InvoiceBindingSource
        Me.InvoiceGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        GridFacturas_DisplayLayout_Override_HeaderAppearance.BackColor = System.Drawing.Color.Lavender
        GridFacturas_DisplayLayout_Override_HeaderAppearance.BackColor2 = System.Drawing.Color.SlateGray
        GridFacturas_DisplayLayout_Override_HeaderAppearance.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        GridFacturas_DisplayLayout_Override_HeaderAppearance.FontData.BoldAsString = "True"
        GridFacturas_DisplayLayout_Override_HeaderAppearance.FontData.Name = "Arial"
        GridFacturas_DisplayLayout_Override_HeaderAppearance.FontData.SizeInPoints = 9.0!
        GridFacturas_DisplayLayout_Override_HeaderAppearance.ForeColor = System.Drawing.Color.Black
        GridFacturas_DisplayLayout_Override_HeaderAppearance.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.InvoiceGrid.DisplayLayout.Override.HeaderAppearance = GridFacturas_DisplayLayout_Override_HeaderAppearance
        Me.InvoiceGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        GridFacturas_DisplayLayout_Override_RowAlternateAppearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.InvoiceGrid.DisplayLayout.Override.RowAlternateAppearance = GridFacturas_DisplayLayout_Override_RowAlternateAppearance
        GridFacturas_DisplayLayout_Override_RowAppearance.BackColor = System.Drawing.Color.Lavender
        GridFacturas_DisplayLayout_Override_RowAppearance.ForeColor = System.Drawing.Color.Black
        Me.InvoiceGrid.DisplayLayout.Override.RowAppearance = GridFacturas_DisplayLayout_Override_RowAppearance
        GridFacturas_DisplayLayout_Override_RowSelectorAppearance.BackColor = System.Drawing.Color.Lavender
        Me.InvoiceGrid.DisplayLayout.Override.RowSelectorAppearance = GridFacturas_DisplayLayout_Override_RowSelectorAppearance
        Me.InvoiceGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        GridFacturas_DisplayLayout_Override_SummaryFooterCaptionAppearance.BackColor = System.Drawing.Color.SlateGray
        GridFacturas_DisplayLayout_Override_SummaryFooterCaptionAppearance.FontData.BoldAsString = "True"
        GridFacturas_DisplayLayout_Override_SummaryFooterCaptionAppearance.FontData.Name = "Arial"
        GridFacturas_DisplayLayout_Override_SummaryFooterCaptionAppearance.FontData.SizeInPoints = 9.0!
        GridFacturas_DisplayLayout_Override_SummaryFooterCaptionAppearance.ForeColor = System.Drawing.Color.White
        Me.InvoiceGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = GridFacturas_DisplayLayout_Override_SummaryFooterCaptionAppearance
        Me.InvoiceGrid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InvoiceGrid.Location = New System.Drawing.Point(7, 61)
        Me.InvoiceGrid.Name = "GridFacturas"
        Me.InvoiceGrid.Size = New System.Drawing.Size(1252, 454)
        Me.InvoiceGrid.TabIndex = 2
        '
        'InfoGroupBox
        '
        Me.InfoGroupBox.Controls.Add(Me.InvoiceLabel)
        Me.InfoGroupBox.Controls.Add(Me.Label5)
        Me.InfoGroupBox.Controls.Add(Me.CounterpartyLabel)
        Me.InfoGroupBox.Controls.Add(Me.Label4)
        Me.InfoGroupBox.Controls.Add(Me.ErrorLabel)
        Me.InfoGroupBox.Controls.Add(Me.Label2)
        Me.InfoGroupBox.Location = New System.Drawing.Point(1, 517)
        Me.InfoGroupBox.Name = "GroupBoxInfo"
        Me.InfoGroupBox.Size = New System.Drawing.Size(1256, 94)
        Me.InfoGroupBox.TabIndex = 68
        Me.InfoGroupBox.TabStop = False
        '
        'InvoiceLabel
        '
        Me.InvoiceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceLabel.Location = New System.Drawing.Point(100, 14)
        Me.InvoiceLabel.Name = "lblFactura"
        Me.InvoiceLabel.Size = New System.Drawing.Size(1047, 18)
        Me.InvoiceLabel.TabIndex = 31
        Me.InvoiceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 18)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Factura:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CounterpartyLabel
        '
        Me.CounterpartyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterpartyLabel.Location = New System.Drawing.Point(99, 35)
        Me.CounterpartyLabel.Name = "lblContraparte"
        Me.CounterpartyLabel.Size = New System.Drawing.Size(1047, 18)
        Me.CounterpartyLabel.TabIndex = 29
        Me.CounterpartyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 18)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Contraparte:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ErrorLabel
        '
        Me.ErrorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel.Location = New System.Drawing.Point(100, 56)
        Me.ErrorLabel.Name = "lblError"
        Me.ErrorLabel.Size = New System.Drawing.Size(1049, 31)
        Me.ErrorLabel.TabIndex = 27
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 18)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Error:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PresenterLabel)
        Me.Panel1.Controls.Add(Me.WorkGroupBox)
        Me.Panel1.Controls.Add(Me.InfoGroupBox)
        Me.Panel1.Controls.Add(Me.InvoiceGrid)
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Controls.Add(Me.AdvancedOptionsCheck)
        Me.Panel1.Controls.Add(Me.EndDateEditor)
        Me.Panel1.Controls.Add(Me.ExitGroupBox)
        Me.Panel1.Controls.Add(Me.StartDateLabel)
        Me.Panel1.Controls.Add(Me.AdvancedOptionsGroupBox)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.EditLineButton)
        Me.Panel1.Controls.Add(Me.TestModeLabel)
        Me.Panel1.Location = New System.Drawing.Point(10, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1266, 709)
        Me.Panel1.TabIndex = 69
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "SII_FacturasEmitidas"
        Me.InvoiceBindingSource.DataSource = Me.SiiDataSet
        '
        'SiiDataSet
        '
        Me.SiiDataSet.DataSetName = "DsSII"
        Me.SiiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IssuedInvoicesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1288, 732)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormSII_FacturasEmitidas"
        Me.Text = "SII - CONTROL DE FACTURAS EMITIDAS"
        Me.PanelPpal.ResumeLayout(False)
        Me.WorkGroupBox.ResumeLayout(False)
        Me.AdvancedOptionsGroupBox.ResumeLayout(False)
        Me.ExitGroupBox.ResumeLayout(False)
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InfoGroupBox.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SiiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SiiDataSet As AEAT.DsSII
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SyncSiiButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PrepareDatabaseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FechaInicial As CapaUtil.TellaNoEditorFecha
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ImportFromSiiButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EditLineButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ImportFirstHalf2017Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents TestModeLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ToggleColumnsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PresenterLabel As System.Windows.Forms.Label
    Friend WithEvents WorkGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AdvancedOptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ExitGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AdvancedOptionsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InfoGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CounterpartyLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InvoiceLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ExportCsvButton As CapaUtil.TellaNoBotonClick
End Class
