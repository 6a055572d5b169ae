<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TpvReadingsEmployeesForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LastLinePanel = New System.Windows.Forms.Panel
        Me.UnitsLabel = New System.Windows.Forms.Label
        Me.LastLineAmountLabel = New CapaUtil.TellaNoLabelFormat
        Me.LastLineUnitsLabel = New CapaUtil.TellaNoLabelFormat
        Me.LastLineDescLabel = New System.Windows.Forms.Label
        Me.LastLineCaptionLabel = New System.Windows.Forms.Label
        Me.OptionsScroller = New CapaUtil.ctrlTpvLecturasScroller
        Me.PaddingPanel = New System.Windows.Forms.Panel
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.LastLinePanel.SuspendLayout()
        Me.PaddingPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 554)
        Me.PanelPie.Size = New System.Drawing.Size(460, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PaddingPanel)
        Me.PanelPpal.Controls.Add(Me.LastLinePanel)
        Me.PanelPpal.Size = New System.Drawing.Size(460, 623)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LastLinePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaddingPanel, 0)
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(179, 11)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(101, 45)
        Me.ExitButton.TabIndex = 24
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'LastLinePanel
        '
        Me.LastLinePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LastLinePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LastLinePanel.Controls.Add(Me.UnitsLabel)
        Me.LastLinePanel.Controls.Add(Me.LastLineAmountLabel)
        Me.LastLinePanel.Controls.Add(Me.LastLineUnitsLabel)
        Me.LastLinePanel.Controls.Add(Me.LastLineDescLabel)
        Me.LastLinePanel.Controls.Add(Me.LastLineCaptionLabel)
        Me.LastLinePanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LastLinePanel.Location = New System.Drawing.Point(0, 466)
        Me.LastLinePanel.Name = "PanelUltimaLinea"
        Me.LastLinePanel.Size = New System.Drawing.Size(460, 88)
        Me.LastLinePanel.TabIndex = 54
        Me.LastLinePanel.Visible = False
        '
        'UnitsLabel
        '
        Me.UnitsLabel.AutoEllipsis = True
        Me.UnitsLabel.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel.Font = New System.Drawing.Font("Arial", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel.ForeColor = System.Drawing.Color.Black
        Me.UnitsLabel.Location = New System.Drawing.Point(261, 17)
        Me.UnitsLabel.Name = "LabelUds"
        Me.UnitsLabel.Size = New System.Drawing.Size(72, 23)
        Me.UnitsLabel.TabIndex = 39
        Me.UnitsLabel.Text = "uds"
        Me.UnitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LastLineAmountLabel
        '
        Me.LastLineAmountLabel.Font = New System.Drawing.Font("Arial", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LastLineAmountLabel.ForeColor = System.Drawing.Color.Black
        Me.LastLineAmountLabel.Location = New System.Drawing.Point(356, 17)
        Me.LastLineAmountLabel.Name = "LblUltimaLineaImporte"
        Me.LastLineAmountLabel.Size = New System.Drawing.Size(98, 23)
        Me.LastLineAmountLabel.TabIndex = 38
        Me.LastLineAmountLabel.Text = "24,99 €"
        Me.LastLineAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LastLineAmountLabel.Value = New Decimal(New Integer() {2499, 0, 0, 131072})
        Me.LastLineAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LastLineAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.LastLineAmountLabel.VerMoneda = True
        '
        'LastLineUnitsLabel
        '
        Me.LastLineUnitsLabel.Font = New System.Drawing.Font("Arial", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LastLineUnitsLabel.ForeColor = System.Drawing.Color.Black
        Me.LastLineUnitsLabel.Location = New System.Drawing.Point(164, 17)
        Me.LastLineUnitsLabel.Name = "LblUltimaLineaUds"
        Me.LastLineUnitsLabel.Size = New System.Drawing.Size(94, 23)
        Me.LastLineUnitsLabel.TabIndex = 37
        Me.LastLineUnitsLabel.Text = "5,000"
        Me.LastLineUnitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LastLineUnitsLabel.Value = New Decimal(New Integer() {5000, 0, 0, 196608})
        Me.LastLineUnitsLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LastLineUnitsLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'LastLineDescLabel
        '
        Me.LastLineDescLabel.AutoEllipsis = True
        Me.LastLineDescLabel.BackColor = System.Drawing.Color.Transparent
        Me.LastLineDescLabel.Font = New System.Drawing.Font("Arial", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastLineDescLabel.ForeColor = System.Drawing.Color.Black
        Me.LastLineDescLabel.Location = New System.Drawing.Point(12, 46)
        Me.LastLineDescLabel.Name = "LblUltimaLineaDesc"
        Me.LastLineDescLabel.Size = New System.Drawing.Size(442, 23)
        Me.LastLineDescLabel.TabIndex = 21
        Me.LastLineDescLabel.Text = "CHOCOLATE CON LECHE NESTLÉ EXTRAFINO"
        Me.LastLineDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LastLineCaptionLabel
        '
        Me.LastLineCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.LastLineCaptionLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastLineCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.LastLineCaptionLabel.Location = New System.Drawing.Point(8, 17)
        Me.LastLineCaptionLabel.Name = "Label2"
        Me.LastLineCaptionLabel.Size = New System.Drawing.Size(150, 23)
        Me.LastLineCaptionLabel.TabIndex = 20
        Me.LastLineCaptionLabel.Text = "Última línea:"
        Me.LastLineCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OptionsScroller
        '
        Me.OptionsScroller.BackColor = System.Drawing.Color.Red
        Me.OptionsScroller.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionsScroller.Location = New System.Drawing.Point(10, 10)
        Me.OptionsScroller.Margin = New System.Windows.Forms.Padding(0)
        Me.OptionsScroller.MaximumSize = New System.Drawing.Size(1000, 440)
        Me.OptionsScroller.Name = "PanelOpciones"
        Me.OptionsScroller.Size = New System.Drawing.Size(440, 440)
        Me.OptionsScroller.TabIndex = 55
        '
        'PaddingPanel
        '
        Me.PaddingPanel.Controls.Add(Me.OptionsScroller)
        Me.PaddingPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaddingPanel.Location = New System.Drawing.Point(0, 0)
        Me.PaddingPanel.Name = "PanelPadding"
        Me.PaddingPanel.Padding = New System.Windows.Forms.Padding(10)
        Me.PaddingPanel.Size = New System.Drawing.Size(460, 466)
        Me.PaddingPanel.TabIndex = 56
        '
        'TpvReadingsEmployeesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(460, 623)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(600, 180)
        Me.Name = "FormTpvLecturasEmpleadosTPV"
        Me.ShowInTaskbar = False
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.LastLinePanel.ResumeLayout(False)
        Me.PaddingPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LastLineAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LastLineUnitsLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LastLineDescLabel As System.Windows.Forms.Label
    Friend WithEvents LastLineCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel As System.Windows.Forms.Label
    Friend WithEvents OptionsScroller As CapaUtil.ctrlTpvLecturasScroller
    Friend WithEvents PaddingPanel As System.Windows.Forms.Panel
    Protected WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Protected WithEvents LastLinePanel As System.Windows.Forms.Panel
End Class
