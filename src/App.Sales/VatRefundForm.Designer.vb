<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VatRefundForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar mediante el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.VatRefundGroupBox = New System.Windows.Forms.GroupBox()
        Me.VatRefundValueLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ClearVatRefundButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectVatRefundButton = New CapaUtil.TellaNoBotonClick()
        Me.TicketGroupBox = New System.Windows.Forms.GroupBox()
        Me.SearchTicketButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TotalValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DateValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DateCaptionLabel = New System.Windows.Forms.Label()
        Me.TotalCaptionLabel = New System.Windows.Forms.Label()
        Me.NumberValueLabel = New System.Windows.Forms.Label()
        Me.NumberCaptionLabel = New System.Windows.Forms.Label()
        Me.TerminalCaptionLabel = New System.Windows.Forms.Label()
        Me.TerminalValueLabel = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.VatRefundGroupBox.SuspendLayout()
        Me.TicketGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 321)
        Me.PanelPie.Size = New System.Drawing.Size(569, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(569, 390)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.VatRefundGroupBox)
        Me.ContentPanel.Controls.Add(Me.TicketGroupBox)
        Me.ContentPanel.Location = New System.Drawing.Point(9, 3)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(550, 313)
        Me.ContentPanel.TabIndex = 23
        '
        'VatRefundGroupBox
        '
        Me.VatRefundGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VatRefundGroupBox.Controls.Add(Me.VatRefundValueLabel)
        Me.VatRefundGroupBox.Controls.Add(Me.Label3)
        Me.VatRefundGroupBox.Controls.Add(Me.ClearVatRefundButton)
        Me.VatRefundGroupBox.Controls.Add(Me.SelectVatRefundButton)
        Me.VatRefundGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatRefundGroupBox.Location = New System.Drawing.Point(28, 195)
        Me.VatRefundGroupBox.Name = "GroupBox2"
        Me.VatRefundGroupBox.Size = New System.Drawing.Size(493, 89)
        Me.VatRefundGroupBox.TabIndex = 22
        Me.VatRefundGroupBox.TabStop = False
        Me.VatRefundGroupBox.Text = "DevoluIVA-BAVEL"
        '
        'VatRefundValueLabel
        '
        Me.VatRefundValueLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VatRefundValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatRefundValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatRefundValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatRefundValueLabel.Location = New System.Drawing.Point(189, 37)
        Me.VatRefundValueLabel.Name = "LblDevoluIVA"
        Me.VatRefundValueLabel.Size = New System.Drawing.Size(147, 22)
        Me.VatRefundValueLabel.TabIndex = 99
        Me.VatRefundValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(57, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 22)
        Me.Label3.TabIndex = 98
        Me.Label3.Text = "Cliente"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClearVatRefundButton
        '
        Me.ClearVatRefundButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClearVatRefundButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearVatRefundButton.CausesValidation = False
        Me.ClearVatRefundButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearVatRefundButton.Location = New System.Drawing.Point(408, 37)
        Me.ClearVatRefundButton.Name = "BtnDevoluIVABorrar"
        Me.ClearVatRefundButton.Size = New System.Drawing.Size(52, 22)
        Me.ClearVatRefundButton.TabIndex = 97
        Me.ClearVatRefundButton.TabStop = False
        Me.ClearVatRefundButton.Text = "X"
        Me.ClearVatRefundButton.UseVisualStyleBackColor = False
        '
        'SelectVatRefundButton
        '
        Me.SelectVatRefundButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectVatRefundButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectVatRefundButton.CausesValidation = False
        Me.SelectVatRefundButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectVatRefundButton.Location = New System.Drawing.Point(347, 37)
        Me.SelectVatRefundButton.Name = "BtnDevoluIVA"
        Me.SelectVatRefundButton.Size = New System.Drawing.Size(50, 22)
        Me.SelectVatRefundButton.TabIndex = 95
        Me.SelectVatRefundButton.TabStop = False
        Me.SelectVatRefundButton.Text = ". . ."
        Me.SelectVatRefundButton.UseVisualStyleBackColor = False
        '
        'TicketGroupBox
        '
        Me.TicketGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TicketGroupBox.Controls.Add(Me.SearchTicketButton)
        Me.TicketGroupBox.Controls.Add(Me.TotalValueLabel)
        Me.TicketGroupBox.Controls.Add(Me.DateValueLabel)
        Me.TicketGroupBox.Controls.Add(Me.DateCaptionLabel)
        Me.TicketGroupBox.Controls.Add(Me.TotalCaptionLabel)
        Me.TicketGroupBox.Controls.Add(Me.NumberValueLabel)
        Me.TicketGroupBox.Controls.Add(Me.NumberCaptionLabel)
        Me.TicketGroupBox.Controls.Add(Me.TerminalCaptionLabel)
        Me.TicketGroupBox.Controls.Add(Me.TerminalValueLabel)
        Me.TicketGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicketGroupBox.Location = New System.Drawing.Point(28, 20)
        Me.TicketGroupBox.Name = "GroupBoxTicket"
        Me.TicketGroupBox.Size = New System.Drawing.Size(493, 154)
        Me.TicketGroupBox.TabIndex = 21
        Me.TicketGroupBox.TabStop = False
        Me.TicketGroupBox.Text = "Ticket"
        '
        'SearchTicketButton
        '
        Me.SearchTicketButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchTicketButton.Appearance = Appearance1
        Me.SearchTicketButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchTicketButton.ConHover = True
        Me.SearchTicketButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchTicketButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.SearchTicketButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTicketButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.SearchTicketButton.Image = Nothing
        Me.SearchTicketButton.Location = New System.Drawing.Point(347, 26)
        Me.SearchTicketButton.Name = "BtnTicket"
        Me.SearchTicketButton.PressedAppearance = Appearance1
        Me.SearchTicketButton.Size = New System.Drawing.Size(98, 35)
        Me.SearchTicketButton.TabIndex = 52
        Me.SearchTicketButton.Text = "Buscar Ticket"
        Me.SearchTicketButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchTicketButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TotalValueLabel
        '
        Me.TotalValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalValueLabel.Location = New System.Drawing.Point(189, 117)
        Me.TotalValueLabel.Name = "LblTotal"
        Me.TotalValueLabel.Size = New System.Drawing.Size(147, 22)
        Me.TotalValueLabel.TabIndex = 24
        Me.TotalValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalValueLabel.Value = Nothing
        Me.TotalValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.TotalValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DateValueLabel
        '
        Me.DateValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateValueLabel.Location = New System.Drawing.Point(189, 86)
        Me.DateValueLabel.Name = "LblFecha"
        Me.DateValueLabel.Size = New System.Drawing.Size(147, 22)
        Me.DateValueLabel.TabIndex = 23
        Me.DateValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateValueLabel.Value = Nothing
        Me.DateValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DateCaptionLabel
        '
        Me.DateCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaptionLabel.Location = New System.Drawing.Point(57, 86)
        Me.DateCaptionLabel.Name = "Label7"
        Me.DateCaptionLabel.Size = New System.Drawing.Size(121, 22)
        Me.DateCaptionLabel.TabIndex = 21
        Me.DateCaptionLabel.Text = "Fecha"
        Me.DateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalCaptionLabel
        '
        Me.TotalCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCaptionLabel.Location = New System.Drawing.Point(57, 117)
        Me.TotalCaptionLabel.Name = "Label16"
        Me.TotalCaptionLabel.Size = New System.Drawing.Size(121, 22)
        Me.TotalCaptionLabel.TabIndex = 19
        Me.TotalCaptionLabel.Text = "Total"
        Me.TotalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumberValueLabel
        '
        Me.NumberValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NumberValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberValueLabel.Location = New System.Drawing.Point(189, 56)
        Me.NumberValueLabel.Name = "LblNumero"
        Me.NumberValueLabel.Size = New System.Drawing.Size(147, 22)
        Me.NumberValueLabel.TabIndex = 18
        Me.NumberValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberCaptionLabel
        '
        Me.NumberCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NumberCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberCaptionLabel.Location = New System.Drawing.Point(57, 56)
        Me.NumberCaptionLabel.Name = "Label14"
        Me.NumberCaptionLabel.Size = New System.Drawing.Size(121, 22)
        Me.NumberCaptionLabel.TabIndex = 17
        Me.NumberCaptionLabel.Text = "Número"
        Me.NumberCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TerminalCaptionLabel
        '
        Me.TerminalCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalCaptionLabel.Location = New System.Drawing.Point(57, 26)
        Me.TerminalCaptionLabel.Name = "Label10"
        Me.TerminalCaptionLabel.Size = New System.Drawing.Size(121, 22)
        Me.TerminalCaptionLabel.TabIndex = 13
        Me.TerminalCaptionLabel.Text = "Terminal"
        Me.TerminalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TerminalValueLabel
        '
        Me.TerminalValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalValueLabel.Location = New System.Drawing.Point(189, 26)
        Me.TerminalValueLabel.Name = "LblTerminal"
        Me.TerminalValueLabel.Size = New System.Drawing.Size(147, 22)
        Me.TerminalValueLabel.TabIndex = 14
        Me.TerminalValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(213, 16)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(140, 35)
        Me.ExitButton.TabIndex = 50
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'FormTpvDevoluIVA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(569, 390)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormTpvDevoluIVA"
        Me.ShowInTaskbar = False
        Me.Text = "ASIGNACIÓN DE CLIENTES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.VatRefundGroupBox.ResumeLayout(False)
        Me.TicketGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchTicketButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TicketGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TotalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents NumberValueLabel As System.Windows.Forms.Label
    Friend WithEvents NumberCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalValueLabel As System.Windows.Forms.Label
    Friend WithEvents VatRefundGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatRefundValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ClearVatRefundButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectVatRefundButton As CapaUtil.TellaNoBotonClick
End Class
