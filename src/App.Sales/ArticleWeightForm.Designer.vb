<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticleWeightForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.TotalValue = New CapaUtil.TellaNoLabelFormat()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.DiscountValue = New CapaUtil.TellaNoLabelFormat()
        Me.DiscountLabel = New System.Windows.Forms.Label()
        Me.PriceValue = New CapaUtil.TellaNoLabelFormat()
        Me.WeightValue = New CapaUtil.TellaNoLabelFormat()
        Me.ArticleLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.DetailPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 259)
        Me.PanelPie.Size = New System.Drawing.Size(456, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DetailPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(456, 328)
        Me.PanelPpal.Controls.SetChildIndex(Me.DetailPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel5
        '
        Me.DetailPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DetailPanel.BackColor = System.Drawing.Color.White
        Me.DetailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailPanel.Controls.Add(Me.TotalValue)
        Me.DetailPanel.Controls.Add(Me.TotalLabel)
        Me.DetailPanel.Controls.Add(Me.DiscountValue)
        Me.DetailPanel.Controls.Add(Me.DiscountLabel)
        Me.DetailPanel.Controls.Add(Me.PriceValue)
        Me.DetailPanel.Controls.Add(Me.WeightValue)
        Me.DetailPanel.Controls.Add(Me.ArticleLabel)
        Me.DetailPanel.Controls.Add(Me.Label3)
        Me.DetailPanel.Controls.Add(Me.Label4)
        Me.DetailPanel.Location = New System.Drawing.Point(6, 6)
        Me.DetailPanel.Name = "Panel5"
        Me.DetailPanel.Size = New System.Drawing.Size(444, 243)
        Me.DetailPanel.TabIndex = 68
        '
        'LblTotal
        '
        Me.TotalValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalValue.Location = New System.Drawing.Point(222, 191)
        Me.TotalValue.Name = "LblTotal"
        Me.TotalValue.Size = New System.Drawing.Size(126, 23)
        Me.TotalValue.TabIndex = 145
        Me.TotalValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalValue.Value = Nothing
        Me.TotalValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalValue.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalValue.VerMoneda = True
        '
        'LabelTotal
        '
        Me.TotalLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(61, 191)
        Me.TotalLabel.Name = "LabelTotal"
        Me.TotalLabel.Size = New System.Drawing.Size(85, 23)
        Me.TotalLabel.TabIndex = 144
        Me.TotalLabel.Text = "TOTAL"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDescuento
        '
        Me.DiscountValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DiscountValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DiscountValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscountValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountValue.Location = New System.Drawing.Point(222, 146)
        Me.DiscountValue.Name = "LblDescuento"
        Me.DiscountValue.Size = New System.Drawing.Size(126, 23)
        Me.DiscountValue.TabIndex = 143
        Me.DiscountValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DiscountValue.Value = Nothing
        Me.DiscountValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DiscountValue.VerFechaLimite = New Date(CType(0, Long))
        Me.DiscountValue.VerMoneda = True
        '
        'LabelDto
        '
        Me.DiscountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountLabel.Location = New System.Drawing.Point(61, 146)
        Me.DiscountLabel.Name = "LabelDto"
        Me.DiscountLabel.Size = New System.Drawing.Size(85, 23)
        Me.DiscountLabel.TabIndex = 142
        Me.DiscountLabel.Text = "Descuento"
        Me.DiscountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblPrecio
        '
        Me.PriceValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PriceValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PriceValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceValue.Location = New System.Drawing.Point(222, 101)
        Me.PriceValue.Name = "LblPrecio"
        Me.PriceValue.Size = New System.Drawing.Size(126, 23)
        Me.PriceValue.TabIndex = 141
        Me.PriceValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PriceValue.Value = Nothing
        Me.PriceValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PriceValue.VerFechaLimite = New Date(CType(0, Long))
        Me.PriceValue.VerMoneda = True
        '
        'LblPeso
        '
        Me.WeightValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeightValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WeightValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WeightValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightValue.Location = New System.Drawing.Point(222, 56)
        Me.WeightValue.Name = "LblPeso"
        Me.WeightValue.Size = New System.Drawing.Size(126, 23)
        Me.WeightValue.TabIndex = 140
        Me.WeightValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.WeightValue.Value = Nothing
        Me.WeightValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.WeightValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblArticulo
        '
        Me.ArticleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArticleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ArticleLabel.Location = New System.Drawing.Point(37, 14)
        Me.ArticleLabel.Name = "LblArticulo"
        Me.ArticleLabel.Size = New System.Drawing.Size(344, 23)
        Me.ArticleLabel.TabIndex = 139
        Me.ArticleLabel.Text = "COL D'HIVERN"
        Me.ArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(61, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 23)
        Me.Label3.TabIndex = 122
        Me.Label3.Text = "Peso"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(61, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 23)
        Me.Label4.TabIndex = 125
        Me.Label4.Text = "Precio"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnCancelar
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance8
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(43, 13)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance8
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'BtnAceptar
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance9
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(280, 13)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance9
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FormTpvPesoParcial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 328)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvPesoParcial"
        Me.ShowInTaskbar = False
        Me.Text = "PESO DEL ARTÍCULO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.DetailPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DetailPanel As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticleLabel As System.Windows.Forms.Label
    Friend WithEvents WeightValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PriceValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DiscountLabel As System.Windows.Forms.Label
End Class
