<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RequestConsoleForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RequestConsoleForm))
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraDataFilter2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraDataFilter1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.TaxRegistryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FiscalCoreDataSet = New CapaDatos.DsControlFiscalCore()
        Me.BarcodeControl = New AbcnetDualLib.AbcnetDual(Me.components)
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.RequestReferenceLabel = New System.Windows.Forms.Label()
        Me.InitialDateLabel = New System.Windows.Forms.Label()
        Me.GenerateButton = New System.Windows.Forms.Button()
        Me.NifFilterEditor = New CapaUtil.TellaNoEditorCombo()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.RequestReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.EndDateLabel = New System.Windows.Forms.Label()
        Me.GeneratePanel = New System.Windows.Forms.Panel()
        Me.GenerateHeaderLabel = New System.Windows.Forms.Label()
        Me.PendingPanel = New System.Windows.Forms.Panel()
        Me.PendingHeaderLabel = New System.Windows.Forms.Label()
        Me.PendingCountLabel = New System.Windows.Forms.Label()
        Me.SendPendingButton = New System.Windows.Forms.Button()
        Me.ModifyPanel = New System.Windows.Forms.Panel()
        Me.FinalCodeTextBox = New System.Windows.Forms.TextBox()
        Me.NewLabel = New System.Windows.Forms.Label()
        Me.InitialCodeTextBox = New System.Windows.Forms.TextBox()
        Me.InitialLabel = New System.Windows.Forms.Label()
        Me.ModifyHeaderLabel = New System.Windows.Forms.Label()
        Me.ModifyButton = New System.Windows.Forms.Button()
        Me.PanelPpal.SuspendLayout()
        CType(Me.TaxRegistryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FiscalCoreDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FooterPanel.SuspendLayout()
        CType(Me.NifFilterEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GeneratePanel.SuspendLayout()
        Me.PendingPanel.SuspendLayout()
        Me.ModifyPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ModifyPanel)
        Me.PanelPpal.Controls.Add(Me.PendingPanel)
        Me.PanelPpal.Controls.Add(Me.GeneratePanel)
        Me.PanelPpal.Controls.Add(Me.FooterPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(539, 519)
        '
        'TaxRegistryBindingSource
        '
        Me.TaxRegistryBindingSource.DataMember = "CFCoreTaxRegistry"
        Me.TaxRegistryBindingSource.DataSource = Me.FiscalCoreDataSet
        '
        'FiscalCoreDataSet
        '
        Me.FiscalCoreDataSet.DataSetName = "DsControlFiscalCore"
        Me.FiscalCoreDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarcodeControl
        '
        Me.BarcodeControl.AspectFlag = 0
        Me.BarcodeControl.AutoCheckdigit = False
        Me.BarcodeControl.AzFlag = False
        Me.BarcodeControl.AzMenu = False
        Me.BarcodeControl.AzRvideo = False
        Me.BarcodeControl.BackColor = System.Drawing.Color.White
        Me.BarcodeControl.BarcodeHeight = 16.0!
        Me.BarcodeControl.BarcodeWidth = 36.0!
        Me.BarcodeControl.BarRatio = 2.5!
        Me.BarcodeControl.BearerSize = 0.0!
        Me.BarcodeControl.BorderWidth = 0.0!
        Me.BarcodeControl.BothBearers = False
        Me.BarcodeControl.ByteNumber = 0
        Me.BarcodeControl.Caption = "123"
        Me.BarcodeControl.CCData = "991234-abcd"
        Me.BarcodeControl.CodeType = AbcnetDualLib.AbcnetDual.bCode.eQRCode
        Me.BarcodeControl.CodeTypeValue = 86
        Me.BarcodeControl.Columns = 0
        Me.BarcodeControl.DefResolution = 96
        Me.BarcodeControl.DeutschePost = False
        Me.BarcodeControl.EPScorrection = 1
        Me.BarcodeControl.EPSPreview = 0
        Me.BarcodeControl.ErrorCode = 0
        Me.BarcodeControl.Esc = ""
        Me.BarcodeControl.ExtendBearers = False
        Me.BarcodeControl.Extra1 = False
        Me.BarcodeControl.Extra2 = False
        Me.BarcodeControl.Flag = False
        Me.BarcodeControl.FlagEncoding = CType(resources.GetObject("ControlQR.FlagEncoding"), System.Text.Encoding)
        Me.BarcodeControl.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.BarcodeControl.ForeColor = System.Drawing.Color.Black
        Me.BarcodeControl.GS1_Flag = False
        Me.BarcodeControl.ImageHeight = 16.0!
        Me.BarcodeControl.ImageWidth = 36.0!
        Me.BarcodeControl.Indicators = False
        Me.BarcodeControl.LinData = "3312345678903"
        Me.BarcodeControl.MarginSize = 0.0!
        Me.BarcodeControl.Mirror = False
        Me.BarcodeControl.Orientation = 0
        Me.BarcodeControl.PairsPerRow = 0
        Me.BarcodeControl.PostFlag = False
        Me.BarcodeControl.Reduction = 0.0!
        Me.BarcodeControl.SecurityLevel = 0
        Me.BarcodeControl.ShowCheckdigit = False
        Me.BarcodeControl.ShowText = True
        Me.BarcodeControl.StartMode = 0
        Me.BarcodeControl.Status = ""
        Me.BarcodeControl.String2 = ""
        Me.BarcodeControl.TextAlign = System.Drawing.StringAlignment.Center
        Me.BarcodeControl.Unit = System.Drawing.GraphicsUnit.Millimeter
        Me.BarcodeControl.Xunit = 20.0!
        Me.BarcodeControl.Ymultiplier = 3.0!
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.FooterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FooterPanel.Controls.Add(Me.ExitButton)
        Me.FooterPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FooterPanel.Location = New System.Drawing.Point(0, 449)
        Me.FooterPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.FooterPanel.Name = "PanelPie"
        Me.FooterPanel.Size = New System.Drawing.Size(539, 70)
        Me.FooterPanel.TabIndex = 1
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(382, 15)
        Me.ExitButton.Name = "BotonSalir"
        Me.ExitButton.Size = New System.Drawing.Size(133, 39)
        Me.ExitButton.TabIndex = 84
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RequestReferenceLabel
        '
        Me.RequestReferenceLabel.AutoSize = True
        Me.RequestReferenceLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequestReferenceLabel.Location = New System.Drawing.Point(16, 136)
        Me.RequestReferenceLabel.Name = "lblInfoCodigoError"
        Me.RequestReferenceLabel.Size = New System.Drawing.Size(199, 16)
        Me.RequestReferenceLabel.TabIndex = 419
        Me.RequestReferenceLabel.Text = "Referencia del Requerimiento"
        '
        'InitialDateLabel
        '
        Me.InitialDateLabel.AutoSize = True
        Me.InitialDateLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateLabel.Location = New System.Drawing.Point(16, 76)
        Me.InitialDateLabel.Name = "lblInfoDescripError"
        Me.InitialDateLabel.Size = New System.Drawing.Size(90, 16)
        Me.InitialDateLabel.TabIndex = 418
        Me.InitialDateLabel.Text = "Fecha Inicial"
        '
        'GenerateButton
        '
        Me.GenerateButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GenerateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenerateButton.Location = New System.Drawing.Point(151, 166)
        Me.GenerateButton.Name = "btnGenerarRequerimiento"
        Me.GenerateButton.Size = New System.Drawing.Size(171, 32)
        Me.GenerateButton.TabIndex = 425
        Me.GenerateButton.Text = "Generar"
        Me.GenerateButton.UseVisualStyleBackColor = True
        '
        'NifFilterEditor
        '
        Appearance34.BackColor = System.Drawing.Color.White
        Appearance34.BackColorDisabled = System.Drawing.Color.White
        Me.NifFilterEditor.Appearance = Appearance34
        Me.NifFilterEditor.BackColor = System.Drawing.Color.White
        Me.NifFilterEditor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifFilterEditor.Location = New System.Drawing.Point(16, 40)
        Me.NifFilterEditor.Name = "FiltroNIF"
        Me.NifFilterEditor.Size = New System.Drawing.Size(460, 24)
        Me.NifFilterEditor.TabIndex = 426
        '
        'EndDateEditor
        '
        Appearance35.BackColor = System.Drawing.Color.White
        Appearance35.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance35
        Me.EndDateEditor.DataFilter = UltraDataFilter2
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateEditor.Location = New System.Drawing.Point(227, 99)
        Me.EndDateEditor.Name = "SelectorFechaFin"
        Me.EndDateEditor.Size = New System.Drawing.Size(109, 24)
        Me.EndDateEditor.TabIndex = 428
        '
        'StartDateEditor
        '
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance24
        Me.StartDateEditor.DataFilter = UltraDataFilter1
        Me.StartDateEditor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateEditor.Location = New System.Drawing.Point(227, 70)
        Me.StartDateEditor.Name = "SelectorFechaIni"
        Me.StartDateEditor.Size = New System.Drawing.Size(109, 24)
        Me.StartDateEditor.TabIndex = 427
        '
        'RequestReferenceTextBox
        '
        Me.RequestReferenceTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequestReferenceTextBox.Location = New System.Drawing.Point(227, 130)
        Me.RequestReferenceTextBox.MaxLength = 18
        Me.RequestReferenceTextBox.Name = "txtReferenciaRequerimiento"
        Me.RequestReferenceTextBox.Size = New System.Drawing.Size(245, 26)
        Me.RequestReferenceTextBox.TabIndex = 430
        '
        'EndDateLabel
        '
        Me.EndDateLabel.AutoSize = True
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(16, 105)
        Me.EndDateLabel.Name = "Label1"
        Me.EndDateLabel.Size = New System.Drawing.Size(83, 16)
        Me.EndDateLabel.TabIndex = 431
        Me.EndDateLabel.Text = "Fecha Final"
        '
        'GeneratePanel
        '
        Me.GeneratePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GeneratePanel.Controls.Add(Me.GenerateHeaderLabel)
        Me.GeneratePanel.Controls.Add(Me.EndDateLabel)
        Me.GeneratePanel.Controls.Add(Me.NifFilterEditor)
        Me.GeneratePanel.Controls.Add(Me.RequestReferenceTextBox)
        Me.GeneratePanel.Controls.Add(Me.InitialDateLabel)
        Me.GeneratePanel.Controls.Add(Me.EndDateEditor)
        Me.GeneratePanel.Controls.Add(Me.RequestReferenceLabel)
        Me.GeneratePanel.Controls.Add(Me.StartDateEditor)
        Me.GeneratePanel.Controls.Add(Me.GenerateButton)
        Me.GeneratePanel.Location = New System.Drawing.Point(23, 10)
        Me.GeneratePanel.Name = "Panel1"
        Me.GeneratePanel.Size = New System.Drawing.Size(496, 206)
        Me.GeneratePanel.TabIndex = 432
        '
        'GenerateHeaderLabel
        '
        Me.GenerateHeaderLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GenerateHeaderLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.GenerateHeaderLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenerateHeaderLabel.Location = New System.Drawing.Point(0, 0)
        Me.GenerateHeaderLabel.Name = "lblcabeceraGenerarRequerimiento"
        Me.GenerateHeaderLabel.Size = New System.Drawing.Size(494, 31)
        Me.GenerateHeaderLabel.TabIndex = 2
        Me.GenerateHeaderLabel.Text = "Generar Requerimiento"
        Me.GenerateHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PendingPanel
        '
        Me.PendingPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PendingPanel.Controls.Add(Me.PendingHeaderLabel)
        Me.PendingPanel.Controls.Add(Me.PendingCountLabel)
        Me.PendingPanel.Controls.Add(Me.SendPendingButton)
        Me.PendingPanel.Location = New System.Drawing.Point(23, 221)
        Me.PendingPanel.Name = "Panel2"
        Me.PendingPanel.Size = New System.Drawing.Size(496, 95)
        Me.PendingPanel.TabIndex = 433
        '
        'PendingHeaderLabel
        '
        Me.PendingHeaderLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PendingHeaderLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PendingHeaderLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingHeaderLabel.Location = New System.Drawing.Point(0, 0)
        Me.PendingHeaderLabel.Name = "Label2"
        Me.PendingHeaderLabel.Size = New System.Drawing.Size(494, 31)
        Me.PendingHeaderLabel.TabIndex = 2
        Me.PendingHeaderLabel.Text = "Pendientes de enviar"
        Me.PendingHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PendingCountLabel
        '
        Me.PendingCountLabel.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingCountLabel.Location = New System.Drawing.Point(26, 42)
        Me.PendingCountLabel.Name = "lblPendientesEnviar"
        Me.PendingCountLabel.Size = New System.Drawing.Size(186, 40)
        Me.PendingCountLabel.TabIndex = 418
        Me.PendingCountLabel.Text = "0"
        Me.PendingCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SendPendingButton
        '
        Me.SendPendingButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SendPendingButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendPendingButton.Location = New System.Drawing.Point(230, 47)
        Me.SendPendingButton.Name = "cmdEnviarPendientes"
        Me.SendPendingButton.Size = New System.Drawing.Size(171, 30)
        Me.SendPendingButton.TabIndex = 425
        Me.SendPendingButton.Text = "Enviar Pendientes"
        Me.SendPendingButton.UseVisualStyleBackColor = True
        '
        'ModifyPanel
        '
        Me.ModifyPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModifyPanel.Controls.Add(Me.FinalCodeTextBox)
        Me.ModifyPanel.Controls.Add(Me.NewLabel)
        Me.ModifyPanel.Controls.Add(Me.InitialCodeTextBox)
        Me.ModifyPanel.Controls.Add(Me.InitialLabel)
        Me.ModifyPanel.Controls.Add(Me.ModifyHeaderLabel)
        Me.ModifyPanel.Controls.Add(Me.ModifyButton)
        Me.ModifyPanel.Location = New System.Drawing.Point(22, 322)
        Me.ModifyPanel.Name = "Panel3"
        Me.ModifyPanel.Size = New System.Drawing.Size(496, 118)
        Me.ModifyPanel.TabIndex = 434
        '
        'FinalCodeTextBox
        '
        Me.FinalCodeTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalCodeTextBox.Location = New System.Drawing.Point(90, 74)
        Me.FinalCodeTextBox.MaxLength = 18
        Me.FinalCodeTextBox.Name = "txtCodigoFinal"
        Me.FinalCodeTextBox.Size = New System.Drawing.Size(245, 26)
        Me.FinalCodeTextBox.TabIndex = 434
        '
        'NewLabel
        '
        Me.NewLabel.AutoSize = True
        Me.NewLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewLabel.Location = New System.Drawing.Point(18, 78)
        Me.NewLabel.Name = "Label5"
        Me.NewLabel.Size = New System.Drawing.Size(48, 16)
        Me.NewLabel.TabIndex = 433
        Me.NewLabel.Text = "Nuevo"
        '
        'InitialCodeTextBox
        '
        Me.InitialCodeTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialCodeTextBox.Location = New System.Drawing.Point(91, 40)
        Me.InitialCodeTextBox.MaxLength = 18
        Me.InitialCodeTextBox.Name = "txtCodigoInicial"
        Me.InitialCodeTextBox.Size = New System.Drawing.Size(245, 26)
        Me.InitialCodeTextBox.TabIndex = 432
        '
        'InitialLabel
        '
        Me.InitialLabel.AutoSize = True
        Me.InitialLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialLabel.Location = New System.Drawing.Point(19, 44)
        Me.InitialLabel.Name = "Label4"
        Me.InitialLabel.Size = New System.Drawing.Size(47, 16)
        Me.InitialLabel.TabIndex = 431
        Me.InitialLabel.Text = "Inicial"
        '
        'ModifyHeaderLabel
        '
        Me.ModifyHeaderLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ModifyHeaderLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ModifyHeaderLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifyHeaderLabel.Location = New System.Drawing.Point(0, 0)
        Me.ModifyHeaderLabel.Name = "Label3"
        Me.ModifyHeaderLabel.Size = New System.Drawing.Size(494, 31)
        Me.ModifyHeaderLabel.TabIndex = 2
        Me.ModifyHeaderLabel.Text = "Modificar referencia de requerimiento"
        Me.ModifyHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ModifyButton
        '
        Me.ModifyButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ModifyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifyButton.Location = New System.Drawing.Point(358, 53)
        Me.ModifyButton.Name = "cmdModificar"
        Me.ModifyButton.Size = New System.Drawing.Size(109, 30)
        Me.ModifyButton.TabIndex = 425
        Me.ModifyButton.Text = "Modificar"
        Me.ModifyButton.UseVisualStyleBackColor = True
        '
        'FormFiscalCoreVisorRequerimientos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionFont = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(539, 519)
        Me.Name = "FormFiscalCoreVisorRequerimientos"
        Me.Text = "CONSOLA DE REQUERIMIENTOS"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.TaxRegistryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FiscalCoreDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FooterPanel.ResumeLayout(False)
        CType(Me.NifFilterEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GeneratePanel.ResumeLayout(False)
        Me.GeneratePanel.PerformLayout()
        Me.PendingPanel.ResumeLayout(False)
        Me.ModifyPanel.ResumeLayout(False)
        Me.ModifyPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TaxRegistryBindingSource As BindingSource
    Friend WithEvents FiscalCoreDataSet As CapaDatos.DsControlFiscalCore
    Friend WithEvents BarcodeControl As AbcnetDualLib.AbcnetDual
    Protected Friend WithEvents FooterPanel As Panel
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents RequestReferenceLabel As Label
    Friend WithEvents InitialDateLabel As Label
    Friend WithEvents GenerateButton As Button
    Friend WithEvents NifFilterEditor As CapaUtil.TellaNoEditorCombo
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents RequestReferenceTextBox As TextBox
    Friend WithEvents EndDateLabel As Label
    Friend WithEvents GeneratePanel As Panel
    Friend WithEvents GenerateHeaderLabel As Label
    Friend WithEvents PendingPanel As Panel
    Friend WithEvents PendingHeaderLabel As Label
    Friend WithEvents PendingCountLabel As Label
    Friend WithEvents SendPendingButton As Button
    Friend WithEvents ModifyPanel As Panel
    Friend WithEvents FinalCodeTextBox As TextBox
    Friend WithEvents NewLabel As Label
    Friend WithEvents InitialCodeTextBox As TextBox
    Friend WithEvents InitialLabel As Label
    Friend WithEvents ModifyHeaderLabel As Label
    Friend WithEvents ModifyButton As Button
End Class
