<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InvoiceParametersForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InvoiceDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label2 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OperationDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.SeriesLabel = New System.Windows.Forms.Label()
        Me.PrintInvoicesCheckBox = New System.Windows.Forms.CheckBox()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.InvoiceDateLabel = New System.Windows.Forms.Label()
        Me.InvoiceDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.AcceptInvoiceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelInvoiceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.OperationDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptInvoiceButton)
        Me.PanelPie.Controls.Add(Me.CancelInvoiceButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 140)
        Me.PanelPie.Size = New System.Drawing.Size(578, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(578, 209)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.OperationDateEditor)
        Me.GroupBox1.Controls.Add(Me.SeriesLabel)
        Me.GroupBox1.Controls.Add(Me.PrintInvoicesCheckBox)
        Me.GroupBox1.Controls.Add(Me.BuscarSerie)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.InvoiceDateLabel)
        Me.GroupBox1.Controls.Add(Me.InvoiceDateEditor)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(548, 116)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(275, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 15)
        Me.Label1.TabIndex = 412
        Me.Label1.Text = "Fecha Operación"
        '
        'OperationDateEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.OperationDateEditor.Appearance = Appearance1
        Me.OperationDateEditor.DataFilter = ZFiltroGridFecha1
        Me.OperationDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperationDateEditor.Location = New System.Drawing.Point(388, 75)
        Me.OperationDateEditor.Name = "FechaOperacion"
        Me.OperationDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.OperationDateEditor.TabIndex = 411
        '
        'SeriesLabel
        '
        Me.SeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesLabel.Location = New System.Drawing.Point(122, 25)
        Me.SeriesLabel.Name = "SerieFra"
        Me.SeriesLabel.Size = New System.Drawing.Size(91, 22)
        Me.SeriesLabel.TabIndex = 22
        Me.SeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintInvoicesCheckBox
        '
        Me.PrintInvoicesCheckBox.AutoSize = True
        Me.PrintInvoicesCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintInvoicesCheckBox.Checked = True
        Me.PrintInvoicesCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PrintInvoicesCheckBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintInvoicesCheckBox.Location = New System.Drawing.Point(16, 75)
        Me.PrintInvoicesCheckBox.Name = "Imprimir"
        Me.PrintInvoicesCheckBox.Size = New System.Drawing.Size(149, 22)
        Me.PrintInvoicesCheckBox.TabIndex = 410
        Me.PrintInvoicesCheckBox.Text = "Imprimir Facturas"
        Me.PrintInvoicesCheckBox.UseVisualStyleBackColor = True
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(219, 25)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(38, 22)
        Me.BuscarSerie.TabIndex = 408
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Serie Factura"
        '
        'InvoiceDateLabel
        '
        Me.InvoiceDateLabel.AutoSize = True
        Me.InvoiceDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDateLabel.Location = New System.Drawing.Point(275, 29)
        Me.InvoiceDateLabel.Name = "Label7"
        Me.InvoiceDateLabel.Size = New System.Drawing.Size(87, 15)
        Me.InvoiceDateLabel.TabIndex = 7
        Me.InvoiceDateLabel.Text = "Fecha Factura"
        '
        'InvoiceDateEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.InvoiceDateEditor.Appearance = Appearance2
        Me.InvoiceDateEditor.DataFilter = ZFiltroGridFecha2
        Me.InvoiceDateEditor.Enabled = False
        Me.InvoiceDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDateEditor.Location = New System.Drawing.Point(388, 25)
        Me.InvoiceDateEditor.Name = "FechaExpedicion"
        Me.InvoiceDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.InvoiceDateEditor.TabIndex = 3
        '
        'AcceptInvoiceButton
        '
        Me.AcceptInvoiceButton.Appearance = Appearance3
        Me.AcceptInvoiceButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptInvoiceButton.ConHover = True
        Me.AcceptInvoiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptInvoiceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptInvoiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptInvoiceButton.Image = Nothing
        Me.AcceptInvoiceButton.Location = New System.Drawing.Point(383, 15)
        Me.AcceptInvoiceButton.Name = "btnAceptar"
        Me.AcceptInvoiceButton.PressedAppearance = Appearance3
        Me.AcceptInvoiceButton.Size = New System.Drawing.Size(169, 36)
        Me.AcceptInvoiceButton.TabIndex = 2
        Me.AcceptInvoiceButton.Text = "ACEPTAR"
        Me.AcceptInvoiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptInvoiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelInvoiceButton
        '
        Me.CancelInvoiceButton.Appearance = Appearance4
        Me.CancelInvoiceButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelInvoiceButton.ConHover = True
        Me.CancelInvoiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelInvoiceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelInvoiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelInvoiceButton.Image = Nothing
        Me.CancelInvoiceButton.Location = New System.Drawing.Point(20, 15)
        Me.CancelInvoiceButton.Name = "btnCancelar"
        Me.CancelInvoiceButton.PressedAppearance = Appearance4
        Me.CancelInvoiceButton.Size = New System.Drawing.Size(169, 36)
        Me.CancelInvoiceButton.TabIndex = 1
        Me.CancelInvoiceButton.Text = "CANCELAR"
        Me.CancelInvoiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelInvoiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(565, 127)
        Me.Panel1.TabIndex = 2
        '
        'FormParametrosFacturacionGestion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(578, 209)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormParametrosFacturacionGestion"
        Me.ShowInTaskbar = False
        Me.Text = "PARÁMETROS FACTURACIÓN"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.OperationDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AcceptInvoiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelInvoiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InvoiceDateLabel As System.Windows.Forms.Label
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents PrintInvoicesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SeriesLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OperationDateEditor As CapaUtil.TellaNoEditorFecha
End Class
