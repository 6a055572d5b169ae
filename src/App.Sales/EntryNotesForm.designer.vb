Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntryNotesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.DateDisplayLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PaymentFormEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ConceptCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AmountEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.PaymentFormDescriptionLabel = New System.Windows.Forms.Label()
        Me.PaymentFormSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.ConceptSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EntryExitOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ConceptDescriptionEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.TerminalNameLabel = New System.Windows.Forms.Label()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.TerminalCaptionLabel = New System.Windows.Forms.Label()
        Me.ShiftValueLabel = New System.Windows.Forms.Label()
        Me.ShiftCaptionLabel = New System.Windows.Forms.Label()
        Me.Fecha = New System.Windows.Forms.Label()
        Me.DateCaptionLabel = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.InputPanel.SuspendLayout()
        CType(Me.PaymentFormEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntryExitOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptDescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 476)
        Me.PanelPie.Size = New System.Drawing.Size(706, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.HeaderPanel)
        Me.PanelPpal.Controls.Add(Me.InputPanel)
        Me.PanelPpal.Controls.Add(Me.TouchKeyboard)
        Me.PanelPpal.Size = New System.Drawing.Size(706, 545)
        Me.PanelPpal.Controls.SetChildIndex(Me.TouchKeyboard, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.InputPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.HeaderPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'InputPanel
        '
        Me.InputPanel.BackColor = System.Drawing.Color.White
        Me.InputPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InputPanel.Controls.Add(Me.DateDisplayLabel)
        Me.InputPanel.Controls.Add(Me.DateSearchButton)
        Me.InputPanel.Controls.Add(Me.Label6)
        Me.InputPanel.Controls.Add(Me.PaymentFormEditor)
        Me.InputPanel.Controls.Add(Me.ConceptCodeEditor)
        Me.InputPanel.Controls.Add(Me.AmountEditor)
        Me.InputPanel.Controls.Add(Me.PaymentFormDescriptionLabel)
        Me.InputPanel.Controls.Add(Me.PaymentFormSearchButton)
        Me.InputPanel.Controls.Add(Me.ConceptSearchButton)
        Me.InputPanel.Controls.Add(Me.Label4)
        Me.InputPanel.Controls.Add(Me.Label3)
        Me.InputPanel.Controls.Add(Me.EntryExitOptions)
        Me.InputPanel.Controls.Add(Me.ConceptDescriptionEditor)
        Me.InputPanel.Controls.Add(Me.Label2)
        Me.InputPanel.Location = New System.Drawing.Point(2, 54)
        Me.InputPanel.Name = "Panel1"
        Me.InputPanel.Size = New System.Drawing.Size(700, 175)
        Me.InputPanel.TabIndex = 21
        '
        'DateDisplayLabel
        '
        Me.DateDisplayLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateDisplayLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateDisplayLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateDisplayLabel.Location = New System.Drawing.Point(532, 123)
        Me.DateDisplayLabel.Name = "FechaR"
        Me.DateDisplayLabel.Size = New System.Drawing.Size(87, 20)
        Me.DateDisplayLabel.TabIndex = 61
        Me.DateDisplayLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateDisplayLabel.Value = Nothing
        Me.DateDisplayLabel.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'DateSearchButton
        '
        Me.DateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.DateSearchButton.CausesValidation = False
        Me.DateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateSearchButton.Location = New System.Drawing.Point(625, 120)
        Me.DateSearchButton.Name = "BuscarFecha"
        Me.DateSearchButton.Size = New System.Drawing.Size(48, 24)
        Me.DateSearchButton.TabIndex = 60
        Me.DateSearchButton.TabStop = False
        Me.DateSearchButton.Text = ". . ."
        Me.DateSearchButton.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Yellow
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(367, 123)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(162, 20)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "FECHA HOJA DE CAJA"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentFormEditor
        '
        Me.PaymentFormEditor.AutoSize = False
        Me.PaymentFormEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentFormEditor.Location = New System.Drawing.Point(166, 84)
        Me.PaymentFormEditor.Name = "FP"
        Me.PaymentFormEditor.Size = New System.Drawing.Size(54, 21)
        Me.PaymentFormEditor.TabIndex = 57
        Me.PaymentFormEditor.Value = Nothing
        '
        'ConceptCodeEditor
        '
        Me.ConceptCodeEditor.AutoSize = False
        Me.ConceptCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConceptCodeEditor.Location = New System.Drawing.Point(120, 18)
        Me.ConceptCodeEditor.Name = "CodConcepto"
        Me.ConceptCodeEditor.Size = New System.Drawing.Size(54, 22)
        Me.ConceptCodeEditor.TabIndex = 56
        Me.ConceptCodeEditor.Value = Nothing
        '
        'AmountEditor
        '
        Me.AmountEditor.AutoSize = False
        Me.AmountEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountEditor.Location = New System.Drawing.Point(166, 123)
        Me.AmountEditor.Name = "Importe"
        Me.AmountEditor.Size = New System.Drawing.Size(131, 20)
        Me.AmountEditor.TabIndex = 55
        Me.AmountEditor.Value = Nothing
        '
        'PaymentFormDescriptionLabel
        '
        Me.PaymentFormDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentFormDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentFormDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentFormDescriptionLabel.Location = New System.Drawing.Point(227, 84)
        Me.PaymentFormDescriptionLabel.Name = "DescFP"
        Me.PaymentFormDescriptionLabel.Size = New System.Drawing.Size(392, 21)
        Me.PaymentFormDescriptionLabel.TabIndex = 54
        Me.PaymentFormDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentFormSearchButton
        '
        Me.PaymentFormSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.PaymentFormSearchButton.CausesValidation = False
        Me.PaymentFormSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentFormSearchButton.Location = New System.Drawing.Point(625, 82)
        Me.PaymentFormSearchButton.Name = "BuscarFP"
        Me.PaymentFormSearchButton.Size = New System.Drawing.Size(48, 24)
        Me.PaymentFormSearchButton.TabIndex = 53
        Me.PaymentFormSearchButton.TabStop = False
        Me.PaymentFormSearchButton.Text = ". . ."
        Me.PaymentFormSearchButton.UseVisualStyleBackColor = False
        '
        'ConceptSearchButton
        '
        Me.ConceptSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.ConceptSearchButton.CausesValidation = False
        Me.ConceptSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConceptSearchButton.Location = New System.Drawing.Point(625, 16)
        Me.ConceptSearchButton.Name = "BuscarConcepto"
        Me.ConceptSearchButton.Size = New System.Drawing.Size(48, 24)
        Me.ConceptSearchButton.TabIndex = 52
        Me.ConceptSearchButton.TabStop = False
        Me.ConceptSearchButton.Text = ". . ."
        Me.ConceptSearchButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 21)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Importe"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 21)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Forma de Pago"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EntryExitOptions
        '
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.EntryExitOptions.Appearance = Appearance1
        Me.EntryExitOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.EntryExitOptions.ItemAppearance = Appearance2
        Appearance3.FontData.SizeInPoints = 18.0!
        ValueListItem1.Appearance = Appearance3
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Entrada"
        Appearance4.FontData.SizeInPoints = 18.0!
        ValueListItem2.Appearance = Appearance4
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Salida"
        Me.EntryExitOptions.Items.Add(ValueListItem1)
        Me.EntryExitOptions.Items.Add(ValueListItem2)
        Me.EntryExitOptions.ItemSpacingHorizontal = 150
        Me.EntryExitOptions.Location = New System.Drawing.Point(116, 45)
        Me.EntryExitOptions.Name = "Ent_Sal"
        Me.EntryExitOptions.Size = New System.Drawing.Size(447, 33)
        Me.EntryExitOptions.TabIndex = 3
        '
        'ConceptDescriptionEditor
        '
        Me.ConceptDescriptionEditor.AutoSize = False
        Me.ConceptDescriptionEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConceptDescriptionEditor.Location = New System.Drawing.Point(180, 18)
        Me.ConceptDescriptionEditor.Name = "DescConcepto"
        Me.ConceptDescriptionEditor.Size = New System.Drawing.Size(439, 21)
        Me.ConceptDescriptionEditor.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 22)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Concepto"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.HeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderPanel.Controls.Add(Me.TerminalNameLabel)
        Me.HeaderPanel.Controls.Add(Me.TerminalLabel)
        Me.HeaderPanel.Controls.Add(Me.TerminalCaptionLabel)
        Me.HeaderPanel.Controls.Add(Me.ShiftValueLabel)
        Me.HeaderPanel.Controls.Add(Me.ShiftCaptionLabel)
        Me.HeaderPanel.Controls.Add(Me.Fecha)
        Me.HeaderPanel.Controls.Add(Me.DateCaptionLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(2, 5)
        Me.HeaderPanel.Name = "Panel3"
        Me.HeaderPanel.Size = New System.Drawing.Size(700, 43)
        Me.HeaderPanel.TabIndex = 32
        '
        'TerminalNameLabel
        '
        Me.TerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalNameLabel.Location = New System.Drawing.Point(442, 9)
        Me.TerminalNameLabel.Name = "NomTerminal"
        Me.TerminalNameLabel.Size = New System.Drawing.Size(237, 20)
        Me.TerminalNameLabel.TabIndex = 6
        Me.TerminalNameLabel.Text = "12345"
        Me.TerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TerminalLabel
        '
        Me.TerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(382, 9)
        Me.TerminalLabel.Name = "Terminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(54, 20)
        Me.TerminalLabel.TabIndex = 5
        Me.TerminalLabel.Text = "12345"
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TerminalCaptionLabel
        '
        Me.TerminalCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalCaptionLabel.Location = New System.Drawing.Point(302, 9)
        Me.TerminalCaptionLabel.Name = "LblTerminal"
        Me.TerminalCaptionLabel.Size = New System.Drawing.Size(74, 20)
        Me.TerminalCaptionLabel.TabIndex = 4
        Me.TerminalCaptionLabel.Text = "TERMINAL"
        Me.TerminalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShiftValueLabel
        '
        Me.ShiftValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ShiftValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShiftValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftValueLabel.Location = New System.Drawing.Point(253, 9)
        Me.ShiftValueLabel.Name = "Turno"
        Me.ShiftValueLabel.Size = New System.Drawing.Size(33, 20)
        Me.ShiftValueLabel.TabIndex = 3
        Me.ShiftValueLabel.Text = "5"
        Me.ShiftValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShiftCaptionLabel
        '
        Me.ShiftCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShiftCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftCaptionLabel.Location = New System.Drawing.Point(180, 9)
        Me.ShiftCaptionLabel.Name = "LblTurno"
        Me.ShiftCaptionLabel.Size = New System.Drawing.Size(67, 20)
        Me.ShiftCaptionLabel.TabIndex = 2
        Me.ShiftCaptionLabel.Text = "TURNO"
        Me.ShiftCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fecha
        '
        Me.Fecha.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha.Location = New System.Drawing.Point(83, 9)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(77, 20)
        Me.Fecha.TabIndex = 1
        Me.Fecha.Text = "99/99/9999"
        Me.Fecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateCaptionLabel
        '
        Me.DateCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaptionLabel.Location = New System.Drawing.Point(10, 9)
        Me.DateCaptionLabel.Name = "LblFecha"
        Me.DateCaptionLabel.Size = New System.Drawing.Size(67, 20)
        Me.DateCaptionLabel.TabIndex = 0
        Me.DateCaptionLabel.Text = "FECHA"
        Me.DateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance5
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(179, 13)
        Me.ExitButton.Name = "FuncionSalir"
        Me.ExitButton.PressedAppearance = Appearance5
        Me.ExitButton.Size = New System.Drawing.Size(140, 40)
        Me.ExitButton.TabIndex = 51
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance6
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(386, 13)
        Me.AcceptButton.Name = "FuncionAceptar"
        Me.AcceptButton.PressedAppearance = Appearance6
        Me.AcceptButton.Size = New System.Drawing.Size(140, 40)
        Me.AcceptButton.TabIndex = 50
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'TouchKeyboard
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(2, 235)
        Me.TouchKeyboard.Name = "ZTecladoTactil1"
        Me.TouchKeyboard.Size = New System.Drawing.Size(700, 237)
        Me.TouchKeyboard.TabIndex = 0
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Nothing
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = True
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'EntryNotesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 545)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvEntradaApuntes"
        Me.ShowInTaskbar = False
        Me.Text = "ENTRADA APUNTES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.InputPanel.ResumeLayout(False)
        CType(Me.PaymentFormEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntryExitOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptDescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TouchKeyboard As zTecladoTactil
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents TerminalNameLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ShiftValueLabel As System.Windows.Forms.Label
    Friend WithEvents ShiftCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha As System.Windows.Forms.Label
    Friend WithEvents DateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents EntryExitOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ConceptDescriptionEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ExitButton As TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As TellaNoBotonSinFoco
    Friend WithEvents PaymentFormSearchButton As TellaNoBotonClick
    Friend WithEvents ConceptSearchButton As TellaNoBotonClick
    Friend WithEvents PaymentFormDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents AmountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PaymentFormEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ConceptCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DateSearchButton As TellaNoBotonClick
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DateDisplayLabel As CapaUtil.TellaNoLabelFormat
End Class
