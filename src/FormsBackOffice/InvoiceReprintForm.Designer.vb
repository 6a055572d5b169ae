<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class InvoiceReprintForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.EndInvoiceEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.InitialInvoiceEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialInvoiceLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.InitialDateLabel = New System.Windows.Forms.Label()
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.EndClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EndClientNameLabel = New CapaUtil.TellaNoLabelFormat()
        Me.EndClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.InitialClientNameLabel = New CapaUtil.TellaNoLabelFormat()
        Me.InitialClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Serie = New CapaUtil.TellaNoLabelFormat()
        Me.SeriesSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PrintButton = New CapaRecursos.BotonNaranja()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PrintSetupDialog = New System.Windows.Forms.PrintDialog()
        Me.SendPdfButton = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.EndInvoiceEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialInvoiceEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SendPdfButton)
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 276)
        Me.PanelPie.Size = New System.Drawing.Size(587, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(587, 345)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.EndInvoiceEditor)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.InitialInvoiceEditor)
        Me.GroupBox1.Controls.Add(Me.InitialInvoiceLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.EndDateEditor)
        Me.GroupBox1.Controls.Add(Me.InitialDateLabel)
        Me.GroupBox1.Controls.Add(Me.InitialDateEditor)
        Me.GroupBox1.Controls.Add(Me.EndClientEditor)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.EndClientNameLabel)
        Me.GroupBox1.Controls.Add(Me.EndClientSearchButton)
        Me.GroupBox1.Controls.Add(Me.InitialClientEditor)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.InitialClientNameLabel)
        Me.GroupBox1.Controls.Add(Me.InitialClientSearchButton)
        Me.GroupBox1.Controls.Add(Me.Serie)
        Me.GroupBox1.Controls.Add(Me.SeriesSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(559, 255)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'EndInvoiceEditor
        '
        Me.EndInvoiceEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndInvoiceEditor.Location = New System.Drawing.Point(441, 203)
        Me.EndInvoiceEditor.Name = "FacturaFin"
        Me.EndInvoiceEditor.Size = New System.Drawing.Size(91, 22)
        Me.EndInvoiceEditor.TabIndex = 450
        Me.EndInvoiceEditor.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(346, 207)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 15)
        Me.Label5.TabIndex = 449
        Me.Label5.Text = "Factura Final"
        '
        'InitialInvoiceEditor
        '
        Me.InitialInvoiceEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialInvoiceEditor.Location = New System.Drawing.Point(441, 167)
        Me.InitialInvoiceEditor.Name = "FacturaIni"
        Me.InitialInvoiceEditor.Size = New System.Drawing.Size(91, 22)
        Me.InitialInvoiceEditor.TabIndex = 448
        Me.InitialInvoiceEditor.Value = Nothing
        '
        'InitialInvoiceLabel
        '
        Me.InitialInvoiceLabel.AutoSize = True
        Me.InitialInvoiceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialInvoiceLabel.Location = New System.Drawing.Point(346, 171)
        Me.InitialInvoiceLabel.Name = "Label6"
        Me.InitialInvoiceLabel.Size = New System.Drawing.Size(86, 15)
        Me.InitialInvoiceLabel.TabIndex = 447
        Me.InitialInvoiceLabel.Text = "Factura Inicial"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 207)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 15)
        Me.Label1.TabIndex = 446
        Me.Label1.Text = "Fecha Final"
        '
        'EndDateEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance1
        Me.EndDateEditor.DataFilter = zFiltroGridFecha1
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateEditor.Location = New System.Drawing.Point(121, 203)
        Me.EndDateEditor.Name = "FechaFin"
        Me.EndDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.EndDateEditor.TabIndex = 445
        '
        'InitialDateLabel
        '
        Me.InitialDateLabel.AutoSize = True
        Me.InitialDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateLabel.Location = New System.Drawing.Point(26, 171)
        Me.InitialDateLabel.Name = "Label7"
        Me.InitialDateLabel.Size = New System.Drawing.Size(77, 15)
        Me.InitialDateLabel.TabIndex = 444
        Me.InitialDateLabel.Text = "Fecha Inicial"
        '
        'InitialDateEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = Appearance2
        Me.InitialDateEditor.DataFilter = zFiltroGridFecha2
        Me.InitialDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateEditor.Location = New System.Drawing.Point(121, 167)
        Me.InitialDateEditor.Name = "FechaIni"
        Me.InitialDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.InitialDateEditor.TabIndex = 443
        '
        'EndClientEditor
        '
        Me.EndClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndClientEditor.Location = New System.Drawing.Point(121, 111)
        Me.EndClientEditor.Name = "ClienteFin"
        Me.EndClientEditor.Size = New System.Drawing.Size(91, 22)
        Me.EndClientEditor.TabIndex = 441
        Me.EndClientEditor.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(26, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "Cliente Final"
        '
        'EndClientNameLabel
        '
        Me.EndClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndClientNameLabel.Location = New System.Drawing.Point(268, 111)
        Me.EndClientNameLabel.Name = "DescClienteFin"
        Me.EndClientNameLabel.Size = New System.Drawing.Size(264, 22)
        Me.EndClientNameLabel.TabIndex = 439
        Me.EndClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndClientNameLabel.Value = Nothing
        Me.EndClientNameLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'EndClientSearchButton
        '
        Me.EndClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndClientSearchButton.CausesValidation = False
        Me.EndClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndClientSearchButton.Location = New System.Drawing.Point(218, 111)
        Me.EndClientSearchButton.Name = "BuscarClienteFin"
        Me.EndClientSearchButton.Size = New System.Drawing.Size(44, 22)
        Me.EndClientSearchButton.TabIndex = 438
        Me.EndClientSearchButton.TabStop = False
        Me.EndClientSearchButton.Text = "..."
        Me.EndClientSearchButton.UseVisualStyleBackColor = True
        '
        'InitialClientEditor
        '
        Me.InitialClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientEditor.Location = New System.Drawing.Point(121, 75)
        Me.InitialClientEditor.Name = "ClienteIni"
        Me.InitialClientEditor.Size = New System.Drawing.Size(91, 22)
        Me.InitialClientEditor.TabIndex = 437
        Me.InitialClientEditor.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 15)
        Me.Label3.TabIndex = 436
        Me.Label3.Text = "Cliente Inicial"
        '
        'InitialClientNameLabel
        '
        Me.InitialClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientNameLabel.Location = New System.Drawing.Point(268, 75)
        Me.InitialClientNameLabel.Name = "DescClienteIni"
        Me.InitialClientNameLabel.Size = New System.Drawing.Size(264, 22)
        Me.InitialClientNameLabel.TabIndex = 435
        Me.InitialClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialClientNameLabel.Value = Nothing
        Me.InitialClientNameLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialClientSearchButton
        '
        Me.InitialClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialClientSearchButton.CausesValidation = False
        Me.InitialClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientSearchButton.Location = New System.Drawing.Point(218, 75)
        Me.InitialClientSearchButton.Name = "BuscarClienteIni"
        Me.InitialClientSearchButton.Size = New System.Drawing.Size(44, 22)
        Me.InitialClientSearchButton.TabIndex = 434
        Me.InitialClientSearchButton.TabStop = False
        Me.InitialClientSearchButton.Text = "..."
        Me.InitialClientSearchButton.UseVisualStyleBackColor = True
        '
        'Serie
        '
        Me.Serie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Serie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serie.Location = New System.Drawing.Point(121, 29)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(91, 22)
        Me.Serie.TabIndex = 431
        Me.Serie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Serie.Value = Nothing
        Me.Serie.VerFechaLimite = New Date(CType(0, Long))
        '
        'SeriesSearchButton
        '
        Me.SeriesSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SeriesSearchButton.CausesValidation = False
        Me.SeriesSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesSearchButton.Location = New System.Drawing.Point(218, 29)
        Me.SeriesSearchButton.Name = "BuscarSerie1"
        Me.SeriesSearchButton.Size = New System.Drawing.Size(44, 21)
        Me.SeriesSearchButton.TabIndex = 430
        Me.SeriesSearchButton.TabStop = False
        Me.SeriesSearchButton.Text = "..."
        Me.SeriesSearchButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(26, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 429
        Me.Label2.Text = "Serie"
        '
        'PrintButton
        '
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(399, 11)
        Me.PrintButton.Name = "btnImprimir"
        Me.PrintButton.Size = New System.Drawing.Size(138, 49)
        Me.PrintButton.TabIndex = 2
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(49, 11)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.Size = New System.Drawing.Size(138, 49)
        Me.ExitButton.TabIndex = 1
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(574, 264)
        Me.Panel1.TabIndex = 2
        '
        'PrintSetupDialog
        '
        Me.PrintSetupDialog.UseEXDialog = True
        '
        'SendPdfButton
        '
        Me.SendPdfButton.BackColor = System.Drawing.Color.Transparent
        Me.SendPdfButton.ConHover = True
        Me.SendPdfButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendPdfButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendPdfButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.SendPdfButton.Image = Nothing
        Me.SendPdfButton.Location = New System.Drawing.Point(219, 11)
        Me.SendPdfButton.Name = "btnEnviarMail"
        Me.SendPdfButton.Size = New System.Drawing.Size(138, 49)
        Me.SendPdfButton.TabIndex = 3
        Me.SendPdfButton.Text = "Generar envíos pdf"
        Me.SendPdfButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormParametrosReImpresionFacturas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(587, 345)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormParametrosReImpresionFacturas"
        Me.ShowInTaskbar = False
        Me.Text = "REIMPRESIÓN DE FACTURAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.EndInvoiceEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialInvoiceEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PrintButton As CapaRecursos.BotonNaranja
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents EndInvoiceEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As Label
    Friend WithEvents InitialInvoiceEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialInvoiceLabel As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents InitialDateLabel As Label
    Friend WithEvents InitialDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents EndClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As Label
    Friend WithEvents EndClientNameLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EndClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As Label
    Friend WithEvents InitialClientNameLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Serie As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SeriesSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PrintSetupDialog As PrintDialog
    Friend WithEvents SendPdfButton As CapaRecursos.BotonNaranja
End Class
