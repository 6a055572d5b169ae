<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CopyPricesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BuscarIva = New CapaUtil.TellaNoBotonClick()
        Me.RateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PluLabel = New CapaUtil.TellaNoLabelFormat()
        Me.UpdatePriceCheckBox = New System.Windows.Forms.CheckBox()
        Me.VatEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.VatDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.VatTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.VatIncludedOption = New CapaUtil.TellaNoEditorOption()
        Me.PriceTypeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RateEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RateDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.NoDiscountCheckBox = New System.Windows.Forms.CheckBox()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.VatEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VatTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VatIncludedOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceTypeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 299)
        Me.PanelPie.Size = New System.Drawing.Size(699, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(699, 368)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NoDiscountCheckBox)
        Me.GroupBox1.Controls.Add(Me.BuscarIva)
        Me.GroupBox1.Controls.Add(Me.RateSearchButton)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.UpdatePriceCheckBox)
        Me.GroupBox1.Controls.Add(Me.VatEditor)
        Me.GroupBox1.Controls.Add(Me.VatDescriptionLabel)
        Me.GroupBox1.Controls.Add(Me.VatTypeOption)
        Me.GroupBox1.Controls.Add(Me.VatIncludedOption)
        Me.GroupBox1.Controls.Add(Me.PriceTypeEditor)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.RateEditor)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RateDescriptionLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(666, 274)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'BuscarIva
        '
        Me.BuscarIva.BackColor = System.Drawing.Color.Transparent
        Me.BuscarIva.CausesValidation = False
        Me.BuscarIva.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarIva.Location = New System.Drawing.Point(469, 145)
        Me.BuscarIva.Name = "BuscarIva"
        Me.BuscarIva.Size = New System.Drawing.Size(38, 22)
        Me.BuscarIva.TabIndex = 461
        Me.BuscarIva.TabStop = False
        Me.BuscarIva.Text = ". . ."
        Me.BuscarIva.UseVisualStyleBackColor = False
        '
        'RateSearchButton
        '
        Me.RateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.RateSearchButton.CausesValidation = False
        Me.RateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateSearchButton.Location = New System.Drawing.Point(243, 73)
        Me.RateSearchButton.Name = "BuscarTarifa"
        Me.RateSearchButton.Size = New System.Drawing.Size(38, 22)
        Me.RateSearchButton.TabIndex = 460
        Me.RateSearchButton.TabStop = False
        Me.RateSearchButton.Text = ". . ."
        Me.RateSearchButton.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Maroon
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PluLabel)
        Me.Panel1.Location = New System.Drawing.Point(290, 182)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(367, 58)
        Me.Panel1.TabIndex = 459
        Me.Panel1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Maroon
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(20, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 15)
        Me.Label1.TabIndex = 460
        Me.Label1.Text = "Procesando Artículo ....."
        Me.Label1.Visible = False
        '
        'PluLabel
        '
        Me.PluLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PluLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PluLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PluLabel.Location = New System.Drawing.Point(197, 18)
        Me.PluLabel.Name = "labelPlu"
        Me.PluLabel.Size = New System.Drawing.Size(148, 21)
        Me.PluLabel.TabIndex = 459
        Me.PluLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PluLabel.Value = Nothing
        Me.PluLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PluLabel.Visible = False
        '
        'UpdatePriceCheckBox
        '
        Me.UpdatePriceCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UpdatePriceCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdatePriceCheckBox.Location = New System.Drawing.Point(31, 187)
        Me.UpdatePriceCheckBox.Name = "Actualizar"
        Me.UpdatePriceCheckBox.Size = New System.Drawing.Size(248, 19)
        Me.UpdatePriceCheckBox.TabIndex = 456
        Me.UpdatePriceCheckBox.Text = "Actualizar Precio si Tarifa Existente"
        Me.UpdatePriceCheckBox.UseVisualStyleBackColor = True
        '
        'VatEditor
        '
        Me.VatEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatEditor.Location = New System.Drawing.Point(412, 145)
        Me.VatEditor.Name = "Iva"
        Me.VatEditor.Size = New System.Drawing.Size(51, 22)
        Me.VatEditor.TabIndex = 455
        Me.VatEditor.Value = Nothing
        '
        'VatDescriptionLabel
        '
        Me.VatDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatDescriptionLabel.Location = New System.Drawing.Point(513, 145)
        Me.VatDescriptionLabel.Name = "DescIva"
        Me.VatDescriptionLabel.Size = New System.Drawing.Size(104, 22)
        Me.VatDescriptionLabel.TabIndex = 454
        Me.VatDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VatDescriptionLabel.Value = Nothing
        Me.VatDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'VatTypeOption
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.VatTypeOption.Appearance = Appearance1
        Me.VatTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.VatTypeOption.BloquearEdicion = False
        Me.VatTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.VatTypeOption.ItemAppearance = Appearance12
        Appearance13.FontData.SizeInPoints = 9.0!
        ValueListItem26.Appearance = Appearance13
        ValueListItem26.DataValue = 1
        ValueListItem26.DisplayText = "Iva por Artículo"
        Appearance14.FontData.SizeInPoints = 9.0!
        ValueListItem27.Appearance = Appearance14
        ValueListItem27.DataValue = 2
        ValueListItem27.DisplayText = "Iva General"
        Me.VatTypeOption.Items.Add(ValueListItem26)
        Me.VatTypeOption.Items.Add(ValueListItem27)
        Me.VatTypeOption.ItemSpacingHorizontal = 150
        Me.VatTypeOption.ItemSpacingVertical = 5
        Me.VatTypeOption.Location = New System.Drawing.Point(295, 127)
        Me.VatTypeOption.Name = "TipoIva"
        Me.VatTypeOption.Size = New System.Drawing.Size(115, 49)
        Me.VatTypeOption.TabIndex = 452
        Me.VatTypeOption.TextIndentation = 2
        '
        'VatIncludedOption
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Arial"
        Appearance21.FontData.SizeInPoints = 9.0!
        Me.VatIncludedOption.Appearance = Appearance21
        Me.VatIncludedOption.BackColor = System.Drawing.Color.Transparent
        Me.VatIncludedOption.BloquearEdicion = False
        Me.VatIncludedOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.VatIncludedOption.ItemAppearance = Appearance22
        Appearance15.FontData.SizeInPoints = 9.0!
        ValueListItem28.Appearance = Appearance15
        ValueListItem28.DataValue = 1
        ValueListItem28.DisplayText = "Precio del Tpv Con Iva Incluido"
        Appearance16.FontData.SizeInPoints = 9.0!
        ValueListItem29.Appearance = Appearance16
        ValueListItem29.DataValue = 2
        ValueListItem29.DisplayText = "Precio del Tpv Sin Iva Incluido"
        Me.VatIncludedOption.Items.Add(ValueListItem28)
        Me.VatIncludedOption.Items.Add(ValueListItem29)
        Me.VatIncludedOption.ItemSpacingHorizontal = 150
        Me.VatIncludedOption.ItemSpacingVertical = 5
        Me.VatIncludedOption.Location = New System.Drawing.Point(31, 127)
        Me.VatIncludedOption.Name = "IvaIncluido"
        Me.VatIncludedOption.Size = New System.Drawing.Size(224, 49)
        Me.VatIncludedOption.TabIndex = 451
        Me.VatIncludedOption.TextIndentation = 2
        '
        'PriceTypeEditor
        '
        Me.PriceTypeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceTypeEditor.Location = New System.Drawing.Point(186, 35)
        Me.PriceTypeEditor.Name = "TipoPrecio"
        Me.PriceTypeEditor.Size = New System.Drawing.Size(51, 22)
        Me.PriceTypeEditor.TabIndex = 448
        Me.PriceTypeEditor.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(28, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(139, 15)
        Me.Label6.TabIndex = 447
        Me.Label6.Text = "Tipo de Precio Tpv (1/5)"
        '
        'RateEditor
        '
        Me.RateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateEditor.Location = New System.Drawing.Point(186, 73)
        Me.RateEditor.Name = "Tarifa"
        Me.RateEditor.Size = New System.Drawing.Size(51, 22)
        Me.RateEditor.TabIndex = 437
        Me.RateEditor.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(28, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 15)
        Me.Label3.TabIndex = 436
        Me.Label3.Text = "Código Tarifa Gestión"
        '
        'RateDescriptionLabel
        '
        Me.RateDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RateDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RateDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateDescriptionLabel.Location = New System.Drawing.Point(287, 73)
        Me.RateDescriptionLabel.Name = "DescTarafa"
        Me.RateDescriptionLabel.Size = New System.Drawing.Size(331, 22)
        Me.RateDescriptionLabel.TabIndex = 435
        Me.RateDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RateDescriptionLabel.Value = Nothing
        Me.RateDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance17
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(449, 15)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance17
        Me.AcceptButton.Size = New System.Drawing.Size(149, 37)
        Me.AcceptButton.TabIndex = 83
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance19
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(99, 15)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance19
        Me.CancelButton.Size = New System.Drawing.Size(149, 37)
        Me.CancelButton.TabIndex = 84
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Location = New System.Drawing.Point(7, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(685, 285)
        Me.Panel2.TabIndex = 2
        '
        'NoDiscountCheckBox
        '
        Me.NoDiscountCheckBox.AutoSize = True
        Me.NoDiscountCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NoDiscountCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoDiscountCheckBox.Location = New System.Drawing.Point(31, 212)
        Me.NoDiscountCheckBox.Name = "SinDescuento"
        Me.NoDiscountCheckBox.Size = New System.Drawing.Size(248, 19)
        Me.NoDiscountCheckBox.TabIndex = 462
        Me.NoDiscountCheckBox.Text = "NO Actualizar la columna de descuento"
        Me.NoDiscountCheckBox.UseVisualStyleBackColor = True
        '
        'FormCopiarPreciosGestion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 368)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormCopiarPreciosGestion"
        Me.ShowInTaskbar = False
        Me.Text = "COPIAR PRECIOS DE TPV A TARIFAS DE GESTIÓN"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.VatEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VatTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VatIncludedOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceTypeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PriceTypeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RateEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RateDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatIncludedOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents VatTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents VatEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents VatDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents UpdatePriceCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PluLabel As CapaUtil.TellaNoLabelFormat
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BuscarIva As CapaUtil.TellaNoBotonClick
    Friend WithEvents RateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents NoDiscountCheckBox As System.Windows.Forms.CheckBox

End Class
