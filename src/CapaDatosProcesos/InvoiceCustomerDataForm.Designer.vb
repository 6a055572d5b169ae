<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class InvoiceCustomerDataForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.FieldsPanel = New System.Windows.Forms.Panel()
        Me.CountryCombo = New CapaUtil.TellaNoEditorCombo()
        Me.CountryLabel = New System.Windows.Forms.Label()
        Me.DocumentTypeCombo = New CapaUtil.TellaNoEditorCombo()
        Me.DocumentTypeLabel = New System.Windows.Forms.Label()
        Me.PopulationLabel = New System.Windows.Forms.Label()
        Me.AddressEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.NameEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.PostalCodeSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.PostalCodeEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.NifEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.NifLabel = New System.Windows.Forms.Label()
        Me.PopulationEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.PostalCodeLabel = New System.Windows.Forms.Label()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TactileKeyboard = New CapaUtil.zTecladoTactil()
        Me.LongFiscalNameEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.LongFiscalNameNote = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.FieldsPanel.SuspendLayout()
        CType(Me.CountryCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentTypeCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostalCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NifEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopulationEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongFiscalNameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 510)
        Me.PanelPie.Size = New System.Drawing.Size(784, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FieldsPanel)
        Me.PanelPpal.Controls.Add(Me.TactileKeyboard)
        Me.PanelPpal.Size = New System.Drawing.Size(784, 579)
        Me.PanelPpal.Controls.SetChildIndex(Me.TactileKeyboard, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.FieldsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.FieldsPanel.BackColor = System.Drawing.Color.White
        Me.FieldsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldsPanel.Controls.Add(Me.LongFiscalNameNote)
        Me.FieldsPanel.Controls.Add(Me.LongFiscalNameEditor)
        Me.FieldsPanel.Controls.Add(Me.CountryCombo)
        Me.FieldsPanel.Controls.Add(Me.CountryLabel)
        Me.FieldsPanel.Controls.Add(Me.DocumentTypeCombo)
        Me.FieldsPanel.Controls.Add(Me.DocumentTypeLabel)
        Me.FieldsPanel.Controls.Add(Me.PopulationLabel)
        Me.FieldsPanel.Controls.Add(Me.AddressEditor)
        Me.FieldsPanel.Controls.Add(Me.AddressLabel)
        Me.FieldsPanel.Controls.Add(Me.NameEditor)
        Me.FieldsPanel.Controls.Add(Me.NameLabel)
        Me.FieldsPanel.Controls.Add(Me.PostalCodeSearchButton)
        Me.FieldsPanel.Controls.Add(Me.PostalCodeEditor)
        Me.FieldsPanel.Controls.Add(Me.NifEditor)
        Me.FieldsPanel.Controls.Add(Me.NifLabel)
        Me.FieldsPanel.Controls.Add(Me.PopulationEditor)
        Me.FieldsPanel.Controls.Add(Me.PostalCodeLabel)
        Me.FieldsPanel.Location = New System.Drawing.Point(6, 6)
        Me.FieldsPanel.Name = "Panel1"
        Me.FieldsPanel.Size = New System.Drawing.Size(770, 256)
        Me.FieldsPanel.TabIndex = 21
        '
        'PaisResidencia
        '
        Appearance67.BackColor = System.Drawing.Color.White
        Appearance67.BackColorDisabled = System.Drawing.Color.White
        Appearance67.FontData.BoldAsString = "False"
        Me.CountryCombo.Appearance = Appearance67
        Me.CountryCombo.AutoSize = False
        Me.CountryCombo.BackColor = System.Drawing.Color.White
        Me.CountryCombo.Location = New System.Drawing.Point(179, 128)
        Me.CountryCombo.Name = "PaisResidencia"
        Me.CountryCombo.Size = New System.Drawing.Size(266, 25)
        Me.CountryCombo.TabIndex = 91
        '
        'Label1
        '
        Me.CountryLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CountryLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryLabel.Location = New System.Drawing.Point(11, 128)
        Me.CountryLabel.Name = "Label1"
        Me.CountryLabel.Size = New System.Drawing.Size(162, 25)
        Me.CountryLabel.TabIndex = 90
        Me.CountryLabel.Text = "País Residencia"
        Me.CountryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TipoDocumento
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "False"
        Me.DocumentTypeCombo.Appearance = Appearance2
        Me.DocumentTypeCombo.AutoSize = False
        Me.DocumentTypeCombo.BackColor = System.Drawing.Color.White
        Me.DocumentTypeCombo.Location = New System.Drawing.Point(179, 158)
        Me.DocumentTypeCombo.Name = "TipoDocumento"
        Me.DocumentTypeCombo.Size = New System.Drawing.Size(266, 25)
        Me.DocumentTypeCombo.TabIndex = 89
        '
        'Label7
        '
        Me.DocumentTypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocumentTypeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentTypeLabel.Location = New System.Drawing.Point(11, 158)
        Me.DocumentTypeLabel.Name = "Label7"
        Me.DocumentTypeLabel.Size = New System.Drawing.Size(162, 25)
        Me.DocumentTypeLabel.TabIndex = 88
        Me.DocumentTypeLabel.Text = "Tipo Documento"
        Me.DocumentTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.PopulationLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PopulationLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopulationLabel.Location = New System.Drawing.Point(11, 97)
        Me.PopulationLabel.Name = "Label6"
        Me.PopulationLabel.Size = New System.Drawing.Size(162, 27)
        Me.PopulationLabel.TabIndex = 57
        Me.PopulationLabel.Text = "Población"
        Me.PopulationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Direccion
        '
        Me.AddressEditor.Location = New System.Drawing.Point(179, 39)
        Me.AddressEditor.Name = "Direccion"
        Me.AddressEditor.Size = New System.Drawing.Size(571, 27)
        Me.AddressEditor.TabIndex = 1
        '
        'Label5
        '
        Me.AddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(11, 39)
        Me.AddressLabel.Name = "Label5"
        Me.AddressLabel.Size = New System.Drawing.Size(162, 27)
        Me.AddressLabel.TabIndex = 56
        Me.AddressLabel.Text = "Dirección"
        Me.AddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Nombre
        '
        Me.NameEditor.Location = New System.Drawing.Point(179, 10)
        Me.NameEditor.Name = "Nombre"
        Me.NameEditor.Size = New System.Drawing.Size(571, 27)
        Me.NameEditor.TabIndex = 0
        '
        'Label3
        '
        Me.NameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(11, 10)
        Me.NameLabel.Name = "Label3"
        Me.NameLabel.Size = New System.Drawing.Size(162, 27)
        Me.NameLabel.TabIndex = 54
        Me.NameLabel.Text = "Nombre"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BuscarCP
        '
        Me.PostalCodeSearchButton.CausesValidation = False
        Me.PostalCodeSearchButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodeSearchButton.Location = New System.Drawing.Point(304, 69)
        Me.PostalCodeSearchButton.Name = "BuscarCP"
        Me.PostalCodeSearchButton.Size = New System.Drawing.Size(48, 24)
        Me.PostalCodeSearchButton.TabIndex = 52
        Me.PostalCodeSearchButton.TabStop = False
        Me.PostalCodeSearchButton.Text = ". . ."
        Me.PostalCodeSearchButton.UseVisualStyleBackColor = True
        '
        'CodigoPostal
        '
        Me.PostalCodeEditor.Location = New System.Drawing.Point(179, 68)
        Me.PostalCodeEditor.Name = "CodigoPostal"
        Me.PostalCodeEditor.Size = New System.Drawing.Size(119, 27)
        Me.PostalCodeEditor.TabIndex = 3
        '
        'NIF
        '
        Me.NifEditor.Location = New System.Drawing.Point(577, 158)
        Me.NifEditor.Name = "NIF"
        Me.NifEditor.Size = New System.Drawing.Size(173, 27)
        Me.NifEditor.TabIndex = 5
        '
        'Label4
        '
        Me.NifLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NifLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifLabel.Location = New System.Drawing.Point(471, 158)
        Me.NifLabel.Name = "Label4"
        Me.NifLabel.Size = New System.Drawing.Size(100, 27)
        Me.NifLabel.TabIndex = 7
        Me.NifLabel.Text = "NIF"
        Me.NifLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Poblacion
        '
        Me.PopulationEditor.Location = New System.Drawing.Point(179, 97)
        Me.PopulationEditor.Name = "Poblacion"
        Me.PopulationEditor.Size = New System.Drawing.Size(571, 27)
        Me.PopulationEditor.TabIndex = 4
        '
        'Label2
        '
        Me.PostalCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostalCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodeLabel.Location = New System.Drawing.Point(11, 68)
        Me.PostalCodeLabel.Name = "Label2"
        Me.PostalCodeLabel.Size = New System.Drawing.Size(162, 27)
        Me.PostalCodeLabel.TabIndex = 0
        Me.PostalCodeLabel.Text = "Código postal"
        Me.PostalCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FuncionAceptar
        '
        Me.AcceptButton.Appearance = Appearance1
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(285, 13)
        Me.AcceptButton.Name = "FuncionAceptar"
        Me.AcceptButton.PressedAppearance = Appearance1
        Me.AcceptButton.Size = New System.Drawing.Size(140, 40)
        Me.AcceptButton.TabIndex = 50
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ZTecladoTactil1
        '
        Me.TactileKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TactileKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TactileKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TactileKeyboard.Location = New System.Drawing.Point(6, 268)
        Me.TactileKeyboard.Name = "ZTecladoTactil1"
        Me.TactileKeyboard.Size = New System.Drawing.Size(770, 237)
        Me.TactileKeyboard.TabIndex = 0
        Me.TactileKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TactileKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TactileKeyboard.zControlTexto = Nothing
        Me.TactileKeyboard.zCursores = True
        Me.TactileKeyboard.zEntradaTexto = False
        Me.TactileKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TactileKeyboard.zPosicionFija = True
        Me.TactileKeyboard.zTitulo = "Descripción Teclado"
        Me.TactileKeyboard.zVisualizarTitulo = False
        '
        'NombreFiscalLargo
        '
        Appearance77.FontData.SizeInPoints = 9.0!
        Me.LongFiscalNameEditor.Appearance = Appearance77
        Me.LongFiscalNameEditor.Location = New System.Drawing.Point(11, 222)
        Me.LongFiscalNameEditor.Name = "NombreFiscalLargo"
        Me.LongFiscalNameEditor.Size = New System.Drawing.Size(739, 22)
        Me.LongFiscalNameEditor.TabIndex = 92
        '
        'Label8
        '
        Me.LongFiscalNameNote.AutoSize = True
        Me.LongFiscalNameNote.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LongFiscalNameNote.Location = New System.Drawing.Point(8, 204)
        Me.LongFiscalNameNote.Name = "Label8"
        Me.LongFiscalNameNote.Size = New System.Drawing.Size(653, 15)
        Me.LongFiscalNameNote.TabIndex = 460
        Me.LongFiscalNameNote.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fisca" & _
    "l del cliente supere los 40 dígitos"
        '
        'InvoiceCustomerDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 579)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvDatosFraCliente"
        Me.ShowInTaskbar = False
        Me.Text = "DATOS FACTURA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.FieldsPanel.ResumeLayout(False)
        Me.FieldsPanel.PerformLayout()
        CType(Me.CountryCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentTypeCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostalCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NifEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopulationEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongFiscalNameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TactileKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents FieldsPanel As System.Windows.Forms.Panel
    Friend WithEvents PopulationEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents PostalCodeLabel As System.Windows.Forms.Label
    Friend WithEvents NifEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents NifLabel As System.Windows.Forms.Label
    Friend WithEvents PostalCodeEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PopulationLabel As System.Windows.Forms.Label
    Friend WithEvents AddressEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents NameEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents PostalCodeSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DocumentTypeCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents DocumentTypeLabel As System.Windows.Forms.Label
    Friend WithEvents CountryCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents CountryLabel As System.Windows.Forms.Label
    Friend WithEvents LongFiscalNameEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents LongFiscalNameNote As System.Windows.Forms.Label
End Class
