<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReprintInvoicesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraDataFilter1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraDataFilter2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SeriesDescription = New CapaUtil.TellaNoLabelFormat()
        Me.SeriesLabel = New System.Windows.Forms.Label()
        Me.Serie = New CapaUtil.TellaNoLabelFormat()
        Me.TerminalDescription = New CapaUtil.TellaNoLabelFormat()
        Me.InvoiceEndEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.EndInvoiceLabel = New System.Windows.Forms.Label()
        Me.InvoiceStartEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.StartInvoiceLabel = New System.Windows.Forms.Label()
        Me.EndDateLabel = New System.Windows.Forms.Label()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.EndClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.EndClientLabel = New System.Windows.Forms.Label()
        Me.EndClientDescription = New CapaUtil.TellaNoLabelFormat()
        Me.EndClientSearch = New CapaUtil.TellaNoBotonClick()
        Me.StartClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.StartClientLabel = New System.Windows.Forms.Label()
        Me.StartClientDescription = New CapaUtil.TellaNoLabelFormat()
        Me.StartClientSearch = New CapaUtil.TellaNoBotonClick()
        Me.Terminal = New CapaUtil.TellaNoLabelFormat()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.InvoiceEndEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceStartEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 292)
        Me.PanelPie.Size = New System.Drawing.Size(618, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(618, 361)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BuscarSerie)
        Me.GroupBox1.Controls.Add(Me.SeriesDescription)
        Me.GroupBox1.Controls.Add(Me.SeriesLabel)
        Me.GroupBox1.Controls.Add(Me.Serie)
        Me.GroupBox1.Controls.Add(Me.TerminalDescription)
        Me.GroupBox1.Controls.Add(Me.InvoiceEndEditor)
        Me.GroupBox1.Controls.Add(Me.EndInvoiceLabel)
        Me.GroupBox1.Controls.Add(Me.InvoiceStartEditor)
        Me.GroupBox1.Controls.Add(Me.StartInvoiceLabel)
        Me.GroupBox1.Controls.Add(Me.EndDateLabel)
        Me.GroupBox1.Controls.Add(Me.EndDateEditor)
        Me.GroupBox1.Controls.Add(Me.StartDateLabel)
        Me.GroupBox1.Controls.Add(Me.StartDateEditor)
        Me.GroupBox1.Controls.Add(Me.EndClientEditor)
        Me.GroupBox1.Controls.Add(Me.EndClientLabel)
        Me.GroupBox1.Controls.Add(Me.EndClientDescription)
        Me.GroupBox1.Controls.Add(Me.EndClientSearch)
        Me.GroupBox1.Controls.Add(Me.StartClientEditor)
        Me.GroupBox1.Controls.Add(Me.StartClientLabel)
        Me.GroupBox1.Controls.Add(Me.StartClientDescription)
        Me.GroupBox1.Controls.Add(Me.StartClientSearch)
        Me.GroupBox1.Controls.Add(Me.Terminal)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(588, 271)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'SeriesDescription
        '
        Me.SeriesDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesDescription.Location = New System.Drawing.Point(277, 62)
        Me.SeriesDescription.Name = "DescSerie"
        Me.SeriesDescription.Size = New System.Drawing.Size(264, 22)
        Me.SeriesDescription.TabIndex = 454
        Me.SeriesDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesDescription.Value = Nothing
        Me.SeriesDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'SeriesLabel
        '
        Me.SeriesLabel.AutoSize = True
        Me.SeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesLabel.Location = New System.Drawing.Point(35, 66)
        Me.SeriesLabel.Name = "LabelSerie"
        Me.SeriesLabel.Size = New System.Drawing.Size(37, 15)
        Me.SeriesLabel.TabIndex = 453
        Me.SeriesLabel.Text = "Serie"
        '
        'Serie
        '
        Me.Serie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Serie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serie.Location = New System.Drawing.Point(130, 62)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(91, 22)
        Me.Serie.TabIndex = 452
        Me.Serie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Serie.Value = Nothing
        Me.Serie.VerFechaLimite = New Date(CType(0, Long))
        '
        'TerminalDescription
        '
        Me.TerminalDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalDescription.Location = New System.Drawing.Point(277, 34)
        Me.TerminalDescription.Name = "DescTerminal"
        Me.TerminalDescription.Size = New System.Drawing.Size(264, 21)
        Me.TerminalDescription.TabIndex = 451
        Me.TerminalDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TerminalDescription.Value = Nothing
        Me.TerminalDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'InvoiceEndEditor
        '
        Me.InvoiceEndEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceEndEditor.Location = New System.Drawing.Point(450, 220)
        Me.InvoiceEndEditor.Name = "FacturaFin"
        Me.InvoiceEndEditor.Size = New System.Drawing.Size(91, 22)
        Me.InvoiceEndEditor.TabIndex = 450
        Me.InvoiceEndEditor.Value = Nothing
        '
        'EndInvoiceLabel
        '
        Me.EndInvoiceLabel.AutoSize = True
        Me.EndInvoiceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndInvoiceLabel.Location = New System.Drawing.Point(355, 223)
        Me.EndInvoiceLabel.Name = "LabelNumFin"
        Me.EndInvoiceLabel.Size = New System.Drawing.Size(79, 15)
        Me.EndInvoiceLabel.TabIndex = 449
        Me.EndInvoiceLabel.Text = "Factura Final"
        '
        'InvoiceStartEditor
        '
        Me.InvoiceStartEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceStartEditor.Location = New System.Drawing.Point(450, 184)
        Me.InvoiceStartEditor.Name = "FacturaIni"
        Me.InvoiceStartEditor.Size = New System.Drawing.Size(91, 22)
        Me.InvoiceStartEditor.TabIndex = 448
        Me.InvoiceStartEditor.Value = Nothing
        '
        'StartInvoiceLabel
        '
        Me.StartInvoiceLabel.AutoSize = True
        Me.StartInvoiceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartInvoiceLabel.Location = New System.Drawing.Point(355, 187)
        Me.StartInvoiceLabel.Name = "LabelNumIni"
        Me.StartInvoiceLabel.Size = New System.Drawing.Size(86, 15)
        Me.StartInvoiceLabel.TabIndex = 447
        Me.StartInvoiceLabel.Text = "Factura Inicial"
        '
        'EndDateLabel
        '
        Me.EndDateLabel.AutoSize = True
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(35, 224)
        Me.EndDateLabel.Name = "LabelFechaFin"
        Me.EndDateLabel.Size = New System.Drawing.Size(70, 15)
        Me.EndDateLabel.TabIndex = 446
        Me.EndDateLabel.Text = "Fecha Final"
        '
        'EndDateEditor
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance9
        Me.EndDateEditor.DataFilter = UltraDataFilter1
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateEditor.Location = New System.Drawing.Point(130, 220)
        Me.EndDateEditor.Name = "FechaFin"
        Me.EndDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.EndDateEditor.TabIndex = 445
        '
        'StartDateLabel
        '
        Me.StartDateLabel.AutoSize = True
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(35, 184)
        Me.StartDateLabel.Name = "LabelFechaIni"
        Me.StartDateLabel.Size = New System.Drawing.Size(77, 15)
        Me.StartDateLabel.TabIndex = 444
        Me.StartDateLabel.Text = "Fecha Inicial"
        '
        'StartDateEditor
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance10
        Me.StartDateEditor.DataFilter = UltraDataFilter2
        Me.StartDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateEditor.Location = New System.Drawing.Point(130, 180)
        Me.StartDateEditor.Name = "FechaIni"
        Me.StartDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.StartDateEditor.TabIndex = 443
        '
        'EndClientEditor
        '
        Me.EndClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndClientEditor.Location = New System.Drawing.Point(130, 128)
        Me.EndClientEditor.Name = "ClienteFin"
        Me.EndClientEditor.Size = New System.Drawing.Size(91, 22)
        Me.EndClientEditor.TabIndex = 441
        Me.EndClientEditor.Value = Nothing
        '
        'EndClientLabel
        '
        Me.EndClientLabel.AutoSize = True
        Me.EndClientLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndClientLabel.Location = New System.Drawing.Point(35, 131)
        Me.EndClientLabel.Name = "LabelClienteFin"
        Me.EndClientLabel.Size = New System.Drawing.Size(75, 15)
        Me.EndClientLabel.TabIndex = 440
        Me.EndClientLabel.Text = "Cliente Final"
        '
        'EndClientDescription
        '
        Me.EndClientDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndClientDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndClientDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndClientDescription.Location = New System.Drawing.Point(277, 130)
        Me.EndClientDescription.Name = "DescClienteFin"
        Me.EndClientDescription.Size = New System.Drawing.Size(264, 21)
        Me.EndClientDescription.TabIndex = 439
        Me.EndClientDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndClientDescription.Value = Nothing
        Me.EndClientDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'EndClientSearch
        '
        Me.EndClientSearch.BackColor = System.Drawing.Color.Transparent
        Me.EndClientSearch.CausesValidation = False
        Me.EndClientSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndClientSearch.Location = New System.Drawing.Point(233, 129)
        Me.EndClientSearch.Name = "BuscarClienteFin"
        Me.EndClientSearch.Size = New System.Drawing.Size(38, 21)
        Me.EndClientSearch.TabIndex = 438
        Me.EndClientSearch.TabStop = False
        Me.EndClientSearch.Text = "..."
        Me.EndClientSearch.UseVisualStyleBackColor = False
        '
        'StartClientEditor
        '
        Me.StartClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartClientEditor.Location = New System.Drawing.Point(130, 92)
        Me.StartClientEditor.Name = "ClienteIni"
        Me.StartClientEditor.Size = New System.Drawing.Size(91, 22)
        Me.StartClientEditor.TabIndex = 437
        Me.StartClientEditor.Value = Nothing
        '
        'StartClientLabel
        '
        Me.StartClientLabel.AutoSize = True
        Me.StartClientLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartClientLabel.Location = New System.Drawing.Point(35, 95)
        Me.StartClientLabel.Name = "LabelClienteIni"
        Me.StartClientLabel.Size = New System.Drawing.Size(82, 15)
        Me.StartClientLabel.TabIndex = 436
        Me.StartClientLabel.Text = "Cliente Inicial"
        '
        'StartClientDescription
        '
        Me.StartClientDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartClientDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartClientDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartClientDescription.Location = New System.Drawing.Point(277, 94)
        Me.StartClientDescription.Name = "DescClienteIni"
        Me.StartClientDescription.Size = New System.Drawing.Size(264, 21)
        Me.StartClientDescription.TabIndex = 435
        Me.StartClientDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartClientDescription.Value = Nothing
        Me.StartClientDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartClientSearch
        '
        Me.StartClientSearch.BackColor = System.Drawing.Color.Transparent
        Me.StartClientSearch.CausesValidation = False
        Me.StartClientSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartClientSearch.Location = New System.Drawing.Point(233, 93)
        Me.StartClientSearch.Name = "BuscarClienteIni"
        Me.StartClientSearch.Size = New System.Drawing.Size(38, 21)
        Me.StartClientSearch.TabIndex = 434
        Me.StartClientSearch.TabStop = False
        Me.StartClientSearch.Text = "..."
        Me.StartClientSearch.UseVisualStyleBackColor = False
        '
        'Terminal
        '
        Me.Terminal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Terminal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Terminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terminal.Location = New System.Drawing.Point(130, 34)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(91, 22)
        Me.Terminal.TabIndex = 431
        Me.Terminal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Terminal.Value = Nothing
        Me.Terminal.VerFechaLimite = New Date(CType(0, Long))
        '
        'BuscarTerminal
        '
        Me.BuscarTerminal.BackColor = System.Drawing.Color.Transparent
        Me.BuscarTerminal.CausesValidation = False
        Me.BuscarTerminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTerminal.Location = New System.Drawing.Point(233, 34)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(38, 21)
        Me.BuscarTerminal.TabIndex = 430
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 15)
        Me.Label2.TabIndex = 429
        Me.Label2.Text = "Terminal"
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance5
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(407, 15)
        Me.PrintButton.Name = "btnImprimir"
        Me.PrintButton.PressedAppearance = Appearance5
        Me.PrintButton.Size = New System.Drawing.Size(138, 36)
        Me.PrintButton.TabIndex = 2
        Me.PrintButton.Text = "IMPRIMIR"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance6
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(57, 15)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance6
        Me.ExitButton.Size = New System.Drawing.Size(138, 36)
        Me.ExitButton.TabIndex = 1
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(603, 278)
        Me.Panel1.TabIndex = 452
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(233, 63)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(38, 21)
        Me.BuscarSerie.TabIndex = 455
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.UseVisualStyleBackColor = False
        '
        'ReprintInvoicesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(618, 361)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormReImpresionFacturasHos"
        Me.ShowInTaskbar = False
        Me.Text = "REIMPRESIÓN DE FACTURAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.InvoiceEndEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceStartEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InvoiceEndEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EndInvoiceLabel As System.Windows.Forms.Label
    Friend WithEvents InvoiceStartEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents StartInvoiceLabel As System.Windows.Forms.Label
    Friend WithEvents EndDateLabel As System.Windows.Forms.Label
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents EndClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EndClientLabel As System.Windows.Forms.Label
    Friend WithEvents EndClientDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EndClientSearch As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents StartClientLabel As System.Windows.Forms.Label
    Friend WithEvents StartClientDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartClientSearch As CapaUtil.TellaNoBotonClick
    Friend WithEvents Terminal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TerminalDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SeriesLabel As System.Windows.Forms.Label
    Friend WithEvents Serie As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SeriesDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
End Class
