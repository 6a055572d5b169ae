<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CorrectionsViewerForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CorrectionsViewerForm))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TaxRegistryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FiscalCoreDataSet = New CapaDatos.DsControlFiscalCore()
        Me.BarcodeControl = New AbcnetDualLib.AbcnetDual(Me.components)
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.ReportBrowser = New System.Windows.Forms.WebBrowser()
        Me.CorrectionSelector = New CapaUtil.TellaNoEditorCombo()
        Me.ErrorCodeLabel = New System.Windows.Forms.Label()
        Me.ErrorDescriptionLabel = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        CType(Me.TaxRegistryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FiscalCoreDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FooterPanel.SuspendLayout()
        CType(Me.CorrectionSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ErrorCodeLabel)
        Me.PanelPpal.Controls.Add(Me.ErrorDescriptionLabel)
        Me.PanelPpal.Controls.Add(Me.CorrectionSelector)
        Me.PanelPpal.Controls.Add(Me.ReportBrowser)
        Me.PanelPpal.Controls.Add(Me.FooterPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(894, 519)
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
        Me.BarcodeControl.BearerSize = 0!
        Me.BarcodeControl.BorderWidth = 0!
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
        Me.BarcodeControl.MarginSize = 0!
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
        Me.FooterPanel.Size = New System.Drawing.Size(894, 70)
        Me.FooterPanel.TabIndex = 1
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(747, 15)
        Me.ExitButton.Name = "BotonSalir"
        Me.ExitButton.Size = New System.Drawing.Size(133, 39)
        Me.ExitButton.TabIndex = 84
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReportBrowser
        '
        Me.ReportBrowser.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportBrowser.Location = New System.Drawing.Point(12, 38)
        Me.ReportBrowser.Margin = New System.Windows.Forms.Padding(4)
        Me.ReportBrowser.MinimumSize = New System.Drawing.Size(27, 26)
        Me.ReportBrowser.Name = "WebBrowser1"
        Me.ReportBrowser.Size = New System.Drawing.Size(871, 400)
        Me.ReportBrowser.TabIndex = 3
        '
        'CorrectionSelector
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.CorrectionSelector.Appearance = Appearance1
        Me.CorrectionSelector.BackColor = System.Drawing.Color.White
        Me.CorrectionSelector.Location = New System.Drawing.Point(12, 7)
        Me.CorrectionSelector.Name = "SelectorCorreccion"
        Me.CorrectionSelector.Size = New System.Drawing.Size(205, 22)
        Me.CorrectionSelector.TabIndex = 4
        '
        'ErrorCodeLabel
        '
        Me.ErrorCodeLabel.AutoSize = True
        Me.ErrorCodeLabel.Location = New System.Drawing.Point(230, 11)
        Me.ErrorCodeLabel.Name = "lblInfoCodigoError"
        Me.ErrorCodeLabel.Size = New System.Drawing.Size(79, 15)
        Me.ErrorCodeLabel.TabIndex = 419
        Me.ErrorCodeLabel.Text = "xCodigoError"
        '
        'ErrorDescriptionLabel
        '
        Me.ErrorDescriptionLabel.AutoSize = True
        Me.ErrorDescriptionLabel.Location = New System.Drawing.Point(334, 11)
        Me.ErrorDescriptionLabel.Name = "lblInfoDescripError"
        Me.ErrorDescriptionLabel.Size = New System.Drawing.Size(82, 15)
        Me.ErrorDescriptionLabel.TabIndex = 418
        Me.ErrorDescriptionLabel.Text = "xDescripError"
        '
        'CorrectionsViewerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionFont = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(894, 519)
        Me.Name = "FormFiscalCoreVisorCorrecciones"
        Me.Text = "VISOR DE CORRECCIONES REALIZADAS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.TaxRegistryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FiscalCoreDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FooterPanel.ResumeLayout(False)
        CType(Me.CorrectionSelector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TaxRegistryBindingSource As BindingSource
    Friend WithEvents FiscalCoreDataSet As CapaDatos.DsControlFiscalCore
    Friend WithEvents BarcodeControl As AbcnetDualLib.AbcnetDual
    Protected Friend WithEvents FooterPanel As Panel
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents ReportBrowser As WebBrowser
    Friend WithEvents CorrectionSelector As CapaUtil.TellaNoEditorCombo
    Friend WithEvents ErrorCodeLabel As Label
    Friend WithEvents ErrorDescriptionLabel As Label
End Class
