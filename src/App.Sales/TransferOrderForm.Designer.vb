<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransferOrderForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.BtnCancelar = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnAceptar = New CapaUtil.TellaNoBotonSinFoco()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.NoneTypeButton = New CapaUtil.TellaNoBotonClick()
        Me.TypeNineButton = New CapaUtil.TellaNoBotonClick()
        Me.TypeEightButton = New CapaUtil.TellaNoBotonClick()
        Me.TypeSevenButton = New CapaUtil.TellaNoBotonClick()
        Me.TypeSixButton = New CapaUtil.TellaNoBotonClick()
        Me.TypeFiveButton = New CapaUtil.TellaNoBotonClick()
        Me.TypeFourButton = New CapaUtil.TellaNoBotonClick()
        Me.TypeThreeButton = New CapaUtil.TellaNoBotonClick()
        Me.TypeTwoButton = New CapaUtil.TellaNoBotonClick()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TypeOneButton = New CapaUtil.TellaNoBotonClick()
        Me.ResendTransferredCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.BtnFecha = New CapaUtil.TellaNoBotonClick()
        Me.LblFecha = New CapaUtil.TellaNoLabelFormat()
        Me.DateCaptionLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        CType(Me.DateOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.PanelPie.Controls.Add(Me.BtnCancelar)
        Me.PanelPie.Controls.Add(Me.BtnAceptar)
        Me.PanelPie.Size = New System.Drawing.Size(664, 69)
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(664, 427)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.BtnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnCancelar.Appearance = Appearance1
        Me.BtnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.BtnCancelar.ConHover = True
        Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BtnCancelar.Image = Nothing
        Me.BtnCancelar.Location = New System.Drawing.Point(83, 13)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.PressedAppearance = Appearance1
        Me.BtnCancelar.Size = New System.Drawing.Size(131, 40)
        Me.BtnCancelar.TabIndex = 56
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnCancelar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        Me.BtnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAceptar.Appearance = Appearance2
        Me.BtnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.BtnAceptar.ConHover = True
        Me.BtnAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.BtnAceptar.Image = Nothing
        Me.BtnAceptar.Location = New System.Drawing.Point(449, 13)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.PressedAppearance = Appearance2
        Me.BtnAceptar.Size = New System.Drawing.Size(131, 40)
        Me.BtnAceptar.TabIndex = 55
        Me.BtnAceptar.Text = "Aceptar"
        Me.BtnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnAceptar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.NoneTypeButton)
        Me.ContentPanel.Controls.Add(Me.TypeNineButton)
        Me.ContentPanel.Controls.Add(Me.TypeEightButton)
        Me.ContentPanel.Controls.Add(Me.TypeSevenButton)
        Me.ContentPanel.Controls.Add(Me.TypeSixButton)
        Me.ContentPanel.Controls.Add(Me.TypeFiveButton)
        Me.ContentPanel.Controls.Add(Me.TypeFourButton)
        Me.ContentPanel.Controls.Add(Me.TypeThreeButton)
        Me.ContentPanel.Controls.Add(Me.TypeTwoButton)
        Me.ContentPanel.Controls.Add(Me.Label6)
        Me.ContentPanel.Controls.Add(Me.TypeOneButton)
        Me.ContentPanel.Controls.Add(Me.ResendTransferredCheckBox)
        Me.ContentPanel.Controls.Add(Me.Label2)
        Me.ContentPanel.Controls.Add(Me.DateOptionSet)
        Me.ContentPanel.Controls.Add(Me.BtnFecha)
        Me.ContentPanel.Controls.Add(Me.LblFecha)
        Me.ContentPanel.Controls.Add(Me.DateCaptionLabel)
        Me.ContentPanel.Location = New System.Drawing.Point(6, 7)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(652, 347)
        Me.ContentPanel.TabIndex = 72
        Me.ContentPanel.Tag = "N"
        Me.NoneTypeButton.BackColor = System.Drawing.Color.Transparent
        Me.NoneTypeButton.CausesValidation = False
        Me.NoneTypeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoneTypeButton.Location = New System.Drawing.Point(29, 221)
        Me.NoneTypeButton.Name = "BtnTipoT"
        Me.NoneTypeButton.Size = New System.Drawing.Size(60, 23)
        Me.NoneTypeButton.TabIndex = 184
        Me.NoneTypeButton.TabStop = False
        Me.NoneTypeButton.Tag = "0"
        Me.NoneTypeButton.Text = "Ninguno"
        Me.NoneTypeButton.UseVisualStyleBackColor = False
        Me.TypeNineButton.BackColor = System.Drawing.Color.Transparent
        Me.TypeNineButton.CausesValidation = False
        Me.TypeNineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeNineButton.Location = New System.Drawing.Point(566, 221)
        Me.TypeNineButton.Name = "BtnTipo9"
        Me.TypeNineButton.Size = New System.Drawing.Size(50, 23)
        Me.TypeNineButton.TabIndex = 183
        Me.TypeNineButton.TabStop = False
        Me.TypeNineButton.Text = "9"
        Me.TypeNineButton.UseVisualStyleBackColor = False
        Me.TypeEightButton.BackColor = System.Drawing.Color.Transparent
        Me.TypeEightButton.CausesValidation = False
        Me.TypeEightButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeEightButton.Location = New System.Drawing.Point(508, 221)
        Me.TypeEightButton.Name = "BtnTipo8"
        Me.TypeEightButton.Size = New System.Drawing.Size(50, 23)
        Me.TypeEightButton.TabIndex = 182
        Me.TypeEightButton.TabStop = False
        Me.TypeEightButton.Text = "8"
        Me.TypeEightButton.UseVisualStyleBackColor = False
        Me.TypeSevenButton.BackColor = System.Drawing.Color.Transparent
        Me.TypeSevenButton.CausesValidation = False
        Me.TypeSevenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeSevenButton.Location = New System.Drawing.Point(450, 221)
        Me.TypeSevenButton.Name = "BtnTipo7"
        Me.TypeSevenButton.Size = New System.Drawing.Size(50, 23)
        Me.TypeSevenButton.TabIndex = 181
        Me.TypeSevenButton.TabStop = False
        Me.TypeSevenButton.Text = "7"
        Me.TypeSevenButton.UseVisualStyleBackColor = False
        Me.TypeSixButton.BackColor = System.Drawing.Color.Transparent
        Me.TypeSixButton.CausesValidation = False
        Me.TypeSixButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeSixButton.Location = New System.Drawing.Point(392, 221)
        Me.TypeSixButton.Name = "BtnTipo6"
        Me.TypeSixButton.Size = New System.Drawing.Size(50, 23)
        Me.TypeSixButton.TabIndex = 180
        Me.TypeSixButton.TabStop = False
        Me.TypeSixButton.Text = "6"
        Me.TypeSixButton.UseVisualStyleBackColor = False
        Me.TypeFiveButton.BackColor = System.Drawing.Color.Transparent
        Me.TypeFiveButton.CausesValidation = False
        Me.TypeFiveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeFiveButton.Location = New System.Drawing.Point(334, 221)
        Me.TypeFiveButton.Name = "BtnTipo5"
        Me.TypeFiveButton.Size = New System.Drawing.Size(50, 23)
        Me.TypeFiveButton.TabIndex = 179
        Me.TypeFiveButton.TabStop = False
        Me.TypeFiveButton.Text = "5"
        Me.TypeFiveButton.UseVisualStyleBackColor = False
        Me.TypeFourButton.BackColor = System.Drawing.Color.Transparent
        Me.TypeFourButton.CausesValidation = False
        Me.TypeFourButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeFourButton.Location = New System.Drawing.Point(276, 221)
        Me.TypeFourButton.Name = "BtnTipo4"
        Me.TypeFourButton.Size = New System.Drawing.Size(50, 23)
        Me.TypeFourButton.TabIndex = 178
        Me.TypeFourButton.TabStop = False
        Me.TypeFourButton.Text = "4"
        Me.TypeFourButton.UseVisualStyleBackColor = False
        Me.TypeThreeButton.BackColor = System.Drawing.Color.Transparent
        Me.TypeThreeButton.CausesValidation = False
        Me.TypeThreeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeThreeButton.Location = New System.Drawing.Point(218, 221)
        Me.TypeThreeButton.Name = "BtnTipo3"
        Me.TypeThreeButton.Size = New System.Drawing.Size(50, 23)
        Me.TypeThreeButton.TabIndex = 177
        Me.TypeThreeButton.TabStop = False
        Me.TypeThreeButton.Text = "3"
        Me.TypeThreeButton.UseVisualStyleBackColor = False
        Me.TypeTwoButton.BackColor = System.Drawing.Color.Transparent
        Me.TypeTwoButton.CausesValidation = False
        Me.TypeTwoButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeTwoButton.Location = New System.Drawing.Point(160, 221)
        Me.TypeTwoButton.Name = "BtnTipo2"
        Me.TypeTwoButton.Size = New System.Drawing.Size(50, 23)
        Me.TypeTwoButton.TabIndex = 176
        Me.TypeTwoButton.TabStop = False
        Me.TypeTwoButton.Text = "2"
        Me.TypeTwoButton.UseVisualStyleBackColor = False
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(29, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 23)
        Me.Label6.TabIndex = 175
        Me.Label6.Text = "Tipo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TypeOneButton.BackColor = System.Drawing.Color.Transparent
        Me.TypeOneButton.CausesValidation = False
        Me.TypeOneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeOneButton.Location = New System.Drawing.Point(102, 221)
        Me.TypeOneButton.Name = "BtnTipo1"
        Me.TypeOneButton.Size = New System.Drawing.Size(50, 23)
        Me.TypeOneButton.TabIndex = 174
        Me.TypeOneButton.TabStop = False
        Me.TypeOneButton.Text = "1"
        Me.TypeOneButton.UseVisualStyleBackColor = False
        Me.ResendTransferredCheckBox.AutoSize = True
        Me.ResendTransferredCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResendTransferredCheckBox.Location = New System.Drawing.Point(144, 287)
        Me.ResendTransferredCheckBox.Name = "ChkTraspasados"
        Me.ResendTransferredCheckBox.Size = New System.Drawing.Size(346, 19)
        Me.ResendTransferredCheckBox.TabIndex = 132
        Me.ResendTransferredCheckBox.Text = "Volver a traspasar encargos traspasados anteriormente"
        Me.ResendTransferredCheckBox.UseVisualStyleBackColor = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(10, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(277, 18)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "Selección de encargos por fecha"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.DateOptionSet.Appearance = Appearance3
        Me.DateOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.DateOptionSet.ItemAppearance = Appearance4
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Fecha de realización del encargo"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Fecha de entrega del encargo"
        Me.DateOptionSet.Items.Add(ValueListItem1)
        Me.DateOptionSet.Items.Add(ValueListItem2)
        Me.DateOptionSet.ItemSpacingVertical = 20
        Me.DateOptionSet.Location = New System.Drawing.Point(193, 103)
        Me.DateOptionSet.Name = "OptFecha"
        Me.DateOptionSet.Size = New System.Drawing.Size(311, 72)
        Me.DateOptionSet.TabIndex = 130
        Me.BtnFecha.BackColor = System.Drawing.Color.Transparent
        Me.BtnFecha.CausesValidation = False
        Me.BtnFecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFecha.Location = New System.Drawing.Point(380, 58)
        Me.BtnFecha.Name = "BtnFecha"
        Me.BtnFecha.Size = New System.Drawing.Size(48, 25)
        Me.BtnFecha.TabIndex = 128
        Me.BtnFecha.TabStop = False
        Me.BtnFecha.Text = ". . ."
        Me.BtnFecha.UseVisualStyleBackColor = False
        Me.LblFecha.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblFecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblFecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFecha.Location = New System.Drawing.Point(269, 59)
        Me.LblFecha.Name = "LblFecha"
        Me.LblFecha.Size = New System.Drawing.Size(94, 23)
        Me.LblFecha.TabIndex = 127
        Me.LblFecha.Text = "25/02/2010"
        Me.LblFecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblFecha.Value = New Date(2010, 2, 25, 0, 0, 0, 0)
        Me.LblFecha.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.LblFecha.VerFechaLimite = New Date(CType(0, Long))
        Me.DateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaptionLabel.Location = New System.Drawing.Point(190, 61)
        Me.DateCaptionLabel.Name = "Label7"
        Me.DateCaptionLabel.Size = New System.Drawing.Size(73, 18)
        Me.DateCaptionLabel.TabIndex = 129
        Me.DateCaptionLabel.Text = "Fecha"
        Me.DateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 427)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvLibretaEncargosPaC"
        Me.Text = "TRASPASO DE ENCARGOS A PEDIDO A CENTRAL"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        CType(Me.DateOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents BtnCancelar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnAceptar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents BtnFecha As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblFecha As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DateOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ResendTransferredCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NoneTypeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeNineButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeEightButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeSevenButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeSixButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeFiveButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeFourButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeThreeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeTwoButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TypeOneButton As CapaUtil.TellaNoBotonClick
End Class
