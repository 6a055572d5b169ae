<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabelPrintForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PrinterCombo = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.PrinterLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelCountDisplay = New System.Windows.Forms.Label()
        Me.RowLabel = New System.Windows.Forms.Label()
        Me.StartPositionGroup = New System.Windows.Forms.GroupBox()
        Me.StartColumnEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.StartRowEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PageLayoutGroup = New System.Windows.Forms.GroupBox()
        Me.ColumnsPerPageLabel = New System.Windows.Forms.Label()
        Me.RowsPerPageLabel = New System.Windows.Forms.Label()
        Me.ColumnsPerPageCaption = New System.Windows.Forms.Label()
        Me.RowsPerPageCaption = New System.Windows.Forms.Label()
        Me.PrinterDialog = New System.Windows.Forms.PrintDialog()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrinterBrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.PreviewButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PagesToPrintCaption = New System.Windows.Forms.Label()
        Me.PagesToPrintLabel = New System.Windows.Forms.Label()
        Me.DemoBanner = New System.Windows.Forms.Label()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.PrinterCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartPositionGroup.SuspendLayout()
        CType(Me.StartColumnEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartRowEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageLayoutGroup.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.PreviewButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 239)
        Me.PanelPie.Size = New System.Drawing.Size(429, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Controls.Add(Me.DemoBanner)
        Me.PanelPpal.Size = New System.Drawing.Size(429, 308)
        Me.PanelPpal.Controls.SetChildIndex(Me.DemoBanner, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        '
        'PrinterCombo
        '
        Me.PrinterCombo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.PrinterCombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterCombo.Location = New System.Drawing.Point(97, 15)
        Me.PrinterCombo.Name = "UltraComboImpresora"
        Me.PrinterCombo.Size = New System.Drawing.Size(235, 22)
        Me.PrinterCombo.TabIndex = 0
        '
        'PrinterLabel
        '
        Me.PrinterLabel.AutoSize = True
        Me.PrinterLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterLabel.Location = New System.Drawing.Point(12, 18)
        Me.PrinterLabel.Name = "Label1"
        Me.PrinterLabel.Size = New System.Drawing.Size(66, 15)
        Me.PrinterLabel.TabIndex = 1
        Me.PrinterLabel.Text = "Impresora"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Etiquetas a imprimir"
        '
        'LabelCountDisplay
        '
        Me.LabelCountDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelCountDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCountDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCountDisplay.Location = New System.Drawing.Point(142, 53)
        Me.LabelCountDisplay.Name = "LabelNumEti"
        Me.LabelCountDisplay.Size = New System.Drawing.Size(52, 22)
        Me.LabelCountDisplay.TabIndex = 3
        Me.LabelCountDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowLabel
        '
        Me.RowLabel.AutoSize = True
        Me.RowLabel.Location = New System.Drawing.Point(21, 31)
        Me.RowLabel.Name = "Label3"
        Me.RowLabel.Size = New System.Drawing.Size(26, 15)
        Me.RowLabel.TabIndex = 4
        Me.RowLabel.Text = "Fila"
        '
        'StartPositionGroup
        '
        Me.StartPositionGroup.Controls.Add(Me.StartColumnEditor)
        Me.StartPositionGroup.Controls.Add(Me.StartRowEditor)
        Me.StartPositionGroup.Controls.Add(Me.Label4)
        Me.StartPositionGroup.Controls.Add(Me.RowLabel)
        Me.StartPositionGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartPositionGroup.Location = New System.Drawing.Point(228, 94)
        Me.StartPositionGroup.Name = "GroupBox1"
        Me.StartPositionGroup.Size = New System.Drawing.Size(172, 92)
        Me.StartPositionGroup.TabIndex = 5
        Me.StartPositionGroup.TabStop = False
        Me.StartPositionGroup.Text = "Etiqueta inicial"
        '
        'StartColumnEditor
        '
        Me.StartColumnEditor.Location = New System.Drawing.Point(98, 54)
        Me.StartColumnEditor.MaskInput = "nnn"
        Me.StartColumnEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.StartColumnEditor.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StartColumnEditor.Name = "TellaNoEditorNumericoColumnaInicial"
        Me.StartColumnEditor.Size = New System.Drawing.Size(53, 22)
        Me.StartColumnEditor.TabIndex = 7
        Me.StartColumnEditor.Value = Nothing
        '
        'StartRowEditor
        '
        Me.StartRowEditor.Location = New System.Drawing.Point(98, 27)
        Me.StartRowEditor.MaskInput = "nnn"
        Me.StartRowEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.StartRowEditor.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StartRowEditor.Name = "TellaNoEditorNumericoFilaInicial"
        Me.StartRowEditor.Size = New System.Drawing.Size(53, 22)
        Me.StartRowEditor.TabIndex = 6
        Me.StartRowEditor.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(21, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Columna"
        '
        'PageLayoutGroup
        '
        Me.PageLayoutGroup.Controls.Add(Me.ColumnsPerPageLabel)
        Me.PageLayoutGroup.Controls.Add(Me.RowsPerPageLabel)
        Me.PageLayoutGroup.Controls.Add(Me.ColumnsPerPageCaption)
        Me.PageLayoutGroup.Controls.Add(Me.RowsPerPageCaption)
        Me.PageLayoutGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageLayoutGroup.Location = New System.Drawing.Point(12, 94)
        Me.PageLayoutGroup.Name = "GroupBox2"
        Me.PageLayoutGroup.Size = New System.Drawing.Size(182, 92)
        Me.PageLayoutGroup.TabIndex = 8
        Me.PageLayoutGroup.TabStop = False
        Me.PageLayoutGroup.Text = "Etiquetas por página"
        '
        'ColumnsPerPageLabel
        '
        Me.ColumnsPerPageLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ColumnsPerPageLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColumnsPerPageLabel.Location = New System.Drawing.Point(110, 54)
        Me.ColumnsPerPageLabel.Name = "LabelColumnasXPagina"
        Me.ColumnsPerPageLabel.Size = New System.Drawing.Size(57, 22)
        Me.ColumnsPerPageLabel.TabIndex = 7
        Me.ColumnsPerPageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowsPerPageLabel
        '
        Me.RowsPerPageLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RowsPerPageLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RowsPerPageLabel.Location = New System.Drawing.Point(110, 27)
        Me.RowsPerPageLabel.Name = "LabelFilasXPagina"
        Me.RowsPerPageLabel.Size = New System.Drawing.Size(57, 22)
        Me.RowsPerPageLabel.TabIndex = 6
        Me.RowsPerPageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ColumnsPerPageCaption
        '
        Me.ColumnsPerPageCaption.AutoSize = True
        Me.ColumnsPerPageCaption.Location = New System.Drawing.Point(21, 58)
        Me.ColumnsPerPageCaption.Name = "Label5"
        Me.ColumnsPerPageCaption.Size = New System.Drawing.Size(64, 15)
        Me.ColumnsPerPageCaption.TabIndex = 5
        Me.ColumnsPerPageCaption.Text = "Columnas"
        '
        'RowsPerPageCaption
        '
        Me.RowsPerPageCaption.AutoSize = True
        Me.RowsPerPageCaption.Location = New System.Drawing.Point(21, 31)
        Me.RowsPerPageCaption.Name = "Label6"
        Me.RowsPerPageCaption.Size = New System.Drawing.Size(33, 15)
        Me.RowsPerPageCaption.TabIndex = 4
        Me.RowsPerPageCaption.Text = "Filas"
        '
        'PrinterDialog
        '
        Me.PrinterDialog.UseEXDialog = True
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(28, 14)
        Me.CancelButton.Name = "TellaNoBotonCancelar"
        Me.CancelButton.PressedAppearance = appearance1
        Me.CancelButton.Size = New System.Drawing.Size(101, 39)
        Me.CancelButton.TabIndex = 11
        Me.CancelButton.Text = "Salir"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = appearance2
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(298, 14)
        Me.PrintButton.Name = "TellaNoBotonImprimir"
        Me.PrintButton.PressedAppearance = appearance2
        Me.PrintButton.Size = New System.Drawing.Size(101, 39)
        Me.PrintButton.TabIndex = 10
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'PrinterBrowseButton
        '
        Me.PrinterBrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.PrinterBrowseButton.CausesValidation = False
        Me.PrinterBrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterBrowseButton.Location = New System.Drawing.Point(348, 15)
        Me.PrinterBrowseButton.Name = "TellaNoBotonImpresora"
        Me.PrinterBrowseButton.Size = New System.Drawing.Size(52, 22)
        Me.PrinterBrowseButton.TabIndex = 9
        Me.PrinterBrowseButton.TabStop = False
        Me.PrinterBrowseButton.Text = ". . ."
        Me.PrinterBrowseButton.UseVisualStyleBackColor = True
        '
        'PreviewButton
        '
        Me.PreviewButton.Appearance = appearance3
        Me.PreviewButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviewButton.ConHover = True
        Me.PreviewButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviewButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.VistaPrevia
        Me.PreviewButton.Image = Nothing
        Me.PreviewButton.Location = New System.Drawing.Point(163, 14)
        Me.PreviewButton.Name = "TellaNoBotonVistaPrevia"
        Me.PreviewButton.PressedAppearance = appearance3
        Me.PreviewButton.Size = New System.Drawing.Size(101, 39)
        Me.PreviewButton.TabIndex = 12
        Me.PreviewButton.Text = "Vista Previa"
        Me.PreviewButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviewButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.VistaPrevia
        '
        'PagesToPrintCaption
        '
        Me.PagesToPrintCaption.AutoSize = True
        Me.PagesToPrintCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PagesToPrintCaption.Location = New System.Drawing.Point(228, 57)
        Me.PagesToPrintCaption.Name = "Label8"
        Me.PagesToPrintCaption.Size = New System.Drawing.Size(114, 15)
        Me.PagesToPrintCaption.TabIndex = 13
        Me.PagesToPrintCaption.Text = "Páginas a imprimir"
        '
        'PagesToPrintLabel
        '
        Me.PagesToPrintLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PagesToPrintLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PagesToPrintLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PagesToPrintLabel.Location = New System.Drawing.Point(348, 53)
        Me.PagesToPrintLabel.Name = "LabelPaginasAImprimir"
        Me.PagesToPrintLabel.Size = New System.Drawing.Size(52, 22)
        Me.PagesToPrintLabel.TabIndex = 14
        Me.PagesToPrintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DemoBanner
        '
        Me.DemoBanner.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DemoBanner.Dock = System.Windows.Forms.DockStyle.Top
        Me.DemoBanner.ForeColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.DemoBanner.Location = New System.Drawing.Point(0, 0)
        Me.DemoBanner.Name = "LabelDemo"
        Me.DemoBanner.Size = New System.Drawing.Size(429, 26)
        Me.DemoBanner.TabIndex = 15
        Me.DemoBanner.Text = "Versión Demo: Máximo 3 etiquetas"
        Me.DemoBanner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.Controls.Add(Me.PrinterBrowseButton)
        Me.ContentPanel.Controls.Add(Me.PrinterCombo)
        Me.ContentPanel.Controls.Add(Me.PrinterLabel)
        Me.ContentPanel.Controls.Add(Me.PagesToPrintLabel)
        Me.ContentPanel.Controls.Add(Me.Label2)
        Me.ContentPanel.Controls.Add(Me.PagesToPrintCaption)
        Me.ContentPanel.Controls.Add(Me.LabelCountDisplay)
        Me.ContentPanel.Controls.Add(Me.StartPositionGroup)
        Me.ContentPanel.Controls.Add(Me.PageLayoutGroup)
        Me.ContentPanel.Location = New System.Drawing.Point(8, 32)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(413, 200)
        Me.ContentPanel.TabIndex = 16
        '
        'LabelPrintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(429, 308)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(440, 300)
        Me.Name = "FormEtiquetasImpresion"
        Me.ShowInTaskbar = False
        Me.Text = "IMPRESIÓN DE ETIQUETAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.PrinterCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StartPositionGroup.ResumeLayout(False)
        Me.StartPositionGroup.PerformLayout()
        CType(Me.StartColumnEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartRowEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageLayoutGroup.ResumeLayout(False)
        Me.PageLayoutGroup.PerformLayout()
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PrinterCombo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents LabelCountDisplay As System.Windows.Forms.Label
    Friend WithEvents StartPositionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StartColumnEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents StartRowEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PageLayoutGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnsPerPageLabel As System.Windows.Forms.Label
    Friend WithEvents RowsPerPageLabel As System.Windows.Forms.Label
    Friend WithEvents PrinterBrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PrinterDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviewButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PagesToPrintLabel As System.Windows.Forms.Label
    Friend WithEvents PrinterLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RowLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ColumnsPerPageCaption As System.Windows.Forms.Label
    Friend WithEvents RowsPerPageCaption As System.Windows.Forms.Label
    Friend WithEvents PagesToPrintCaption As System.Windows.Forms.Label
    Friend WithEvents DemoBanner As System.Windows.Forms.Label
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
End Class
