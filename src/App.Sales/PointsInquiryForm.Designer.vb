<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PointsInquiryForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim BtnCliente_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BtnSalir_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BtnImprimir_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ClienteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SalirButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InfoPanel = New System.Windows.Forms.Panel()
        Me.TotalOrderLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EquivalenceLabel = New System.Windows.Forms.Label()
        Me.PointsAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.EquivalentAmountCaptionLabel = New System.Windows.Forms.Label()
        Me.PointsLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CustomerCodeLabel = New System.Windows.Forms.Label()
        Me.CustomerNameLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.InfoPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.SalirButton)
        Me.PanelPie.Controls.Add(Me.ClienteButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 153)
        Me.PanelPie.Size = New System.Drawing.Size(536, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.InfoPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(536, 222)
        Me.PanelPpal.Controls.SetChildIndex(Me.InfoPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ClienteButton
        '
        Me.ClienteButton.Appearance = BtnCliente_Appearance
        Me.ClienteButton.BackColor = System.Drawing.Color.Transparent
        Me.ClienteButton.ConHover = True
        Me.ClienteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClienteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClienteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClienteButton.Image = Nothing
        Me.ClienteButton.Location = New System.Drawing.Point(208, 16)
        Me.ClienteButton.Name = "BtnCliente"
        Me.ClienteButton.PressedAppearance = BtnCliente_Appearance
        Me.ClienteButton.Size = New System.Drawing.Size(120, 35)
        Me.ClienteButton.TabIndex = 56
        Me.ClienteButton.Text = "Buscar Cliente"
        Me.ClienteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClienteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SalirButton
        '
        Me.SalirButton.Appearance = BtnSalir_Appearance
        Me.SalirButton.BackColor = System.Drawing.Color.Transparent
        Me.SalirButton.ConHover = True
        Me.SalirButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SalirButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.SalirButton.Image = Nothing
        Me.SalirButton.Location = New System.Drawing.Point(387, 16)
        Me.SalirButton.Name = "BtnSalir"
        Me.SalirButton.PressedAppearance = BtnSalir_Appearance
        Me.SalirButton.Size = New System.Drawing.Size(120, 35)
        Me.SalirButton.TabIndex = 55
        Me.SalirButton.Text = "Salir"
        Me.SalirButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SalirButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = BtnImprimir_Appearance
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(28, 16)
        Me.PrintButton.Name = "BtnImprimir"
        Me.PrintButton.PressedAppearance = BtnImprimir_Appearance
        Me.PrintButton.Size = New System.Drawing.Size(120, 35)
        Me.PrintButton.TabIndex = 57
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'InfoPanel
        '
        Me.InfoPanel.BackColor = System.Drawing.Color.White
        Me.InfoPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPanel.Controls.Add(Me.TotalOrderLabel)
        Me.InfoPanel.Controls.Add(Me.Label2)
        Me.InfoPanel.Controls.Add(Me.EquivalenceLabel)
        Me.InfoPanel.Controls.Add(Me.PointsAmountLabel)
        Me.InfoPanel.Controls.Add(Me.EquivalentAmountCaptionLabel)
        Me.InfoPanel.Controls.Add(Me.PointsLabel)
        Me.InfoPanel.Controls.Add(Me.Label4)
        Me.InfoPanel.Controls.Add(Me.CustomerCodeLabel)
        Me.InfoPanel.Controls.Add(Me.CustomerNameLabel)
        Me.InfoPanel.Location = New System.Drawing.Point(6, 3)
        Me.InfoPanel.Name = "Panel1"
        Me.InfoPanel.Size = New System.Drawing.Size(524, 145)
        Me.InfoPanel.TabIndex = 58
        '
        'TotalOrderLabel
        '
        Me.TotalOrderLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalOrderLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalOrderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalOrderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TotalOrderLabel.Location = New System.Drawing.Point(266, 111)
        Me.TotalOrderLabel.Name = "LblTotalComanda"
        Me.TotalOrderLabel.Size = New System.Drawing.Size(107, 22)
        Me.TotalOrderLabel.TabIndex = 38
        Me.TotalOrderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalOrderLabel.Value = Nothing
        Me.TotalOrderLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.TotalOrderLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalOrderLabel.VerMoneda = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(120, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 22)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "TOTAL COMANDA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EquivalenceLabel
        '
        Me.EquivalenceLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EquivalenceLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EquivalenceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EquivalenceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquivalenceLabel.Location = New System.Drawing.Point(8, 80)
        Me.EquivalenceLabel.Name = "LblEquivalencia"
        Me.EquivalenceLabel.Size = New System.Drawing.Size(506, 22)
        Me.EquivalenceLabel.TabIndex = 36
        Me.EquivalenceLabel.Text = "1 gallifante equivale a 22.50 euros"
        Me.EquivalenceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PointsAmountLabel
        '
        Me.PointsAmountLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PointsAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PointsAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PointsAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PointsAmountLabel.Location = New System.Drawing.Point(408, 49)
        Me.PointsAmountLabel.Name = "LblImportePuntos"
        Me.PointsAmountLabel.Size = New System.Drawing.Size(106, 22)
        Me.PointsAmountLabel.TabIndex = 35
        Me.PointsAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PointsAmountLabel.Value = Nothing
        Me.PointsAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.PointsAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PointsAmountLabel.VerMoneda = True
        '
        'EquivalentAmountCaptionLabel
        '
        Me.EquivalentAmountCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EquivalentAmountCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EquivalentAmountCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquivalentAmountCaptionLabel.Location = New System.Drawing.Point(266, 49)
        Me.EquivalentAmountCaptionLabel.Name = "Label5"
        Me.EquivalentAmountCaptionLabel.Size = New System.Drawing.Size(137, 22)
        Me.EquivalentAmountCaptionLabel.TabIndex = 34
        Me.EquivalentAmountCaptionLabel.Text = "Importe equivalente"
        Me.EquivalentAmountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PointsLabel
        '
        Me.PointsLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PointsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PointsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PointsLabel.Location = New System.Drawing.Point(150, 49)
        Me.PointsLabel.Name = "LblPuntos"
        Me.PointsLabel.Size = New System.Drawing.Size(107, 22)
        Me.PointsLabel.TabIndex = 33
        Me.PointsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PointsLabel.Value = Nothing
        Me.PointsLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.PointsLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 22)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Puntos disponibles"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CustomerCodeLabel
        '
        Me.CustomerCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCodeLabel.Location = New System.Drawing.Point(8, 14)
        Me.CustomerCodeLabel.Name = "LblCodCliente"
        Me.CustomerCodeLabel.Size = New System.Drawing.Size(137, 22)
        Me.CustomerCodeLabel.TabIndex = 28
        Me.CustomerCodeLabel.Text = "Cliente"
        Me.CustomerCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CustomerNameLabel
        '
        Me.CustomerNameLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomerNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameLabel.Location = New System.Drawing.Point(150, 14)
        Me.CustomerNameLabel.Name = "LblNomCliente"
        Me.CustomerNameLabel.Size = New System.Drawing.Size(364, 22)
        Me.CustomerNameLabel.TabIndex = 12
        Me.CustomerNameLabel.Text = "TARJETA ANÓNIMA / FULANITO DE TAL"
        Me.CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PointsInquiryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(536, 222)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormTpvConsultaPuntos_SDO"
        Me.ShowInTaskbar = False
        Me.Text = "INTRODUZCA TARJETA CLIENTE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.InfoPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ClienteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SalirButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InfoPanel As System.Windows.Forms.Panel
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerCodeLabel As System.Windows.Forms.Label
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EquivalenceLabel As System.Windows.Forms.Label
    Friend WithEvents PointsAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EquivalentAmountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PointsLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As Label
    Friend WithEvents TotalOrderLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As Label
End Class
