<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MassPriceForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupPrices = New System.Windows.Forms.GroupBox()
        Me.PriceList = New System.Windows.Forms.CheckedListBox()
        Me.gp_opciones = New System.Windows.Forms.GroupBox()
        Me.GroupVariation = New System.Windows.Forms.GroupBox()
        Me.PercentInput = New CapaUtil.TellaNoEditorNumerico()
        Me.LabelVariation = New System.Windows.Forms.Label()
        Me.AmountInput = New CapaUtil.TellaNoEditorNumerico()
        Me.RoundingCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PercentAmountOption = New CapaUtil.TellaNoEditorOption()
        Me.IncDecOption = New CapaUtil.TellaNoEditorOption()
        Me.RoundingInput = New CapaUtil.TellaNoEditorNumerico()
        Me.CopyModeOption = New CapaUtil.TellaNoEditorOption()
        Me.GroupPriceSelector = New System.Windows.Forms.GroupBox()
        Me.PriceSelector = New CapaUtil.TellaNoEditorOption()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupPrices.SuspendLayout()
        Me.gp_opciones.SuspendLayout()
        Me.GroupVariation.SuspendLayout()
        CType(Me.PercentInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmountInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PercentAmountOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncDecOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoundingInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CopyModeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPriceSelector.SuspendLayout()
        CType(Me.PriceSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.KeyboardButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 630)
        Me.PanelPie.Size = New System.Drawing.Size(998, 47)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(998, 677)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance18
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(744, 5)
        Me.AcceptButton.Name = "btn_aceptar"
        Me.AcceptButton.PressedAppearance = Appearance18
        Me.AcceptButton.Size = New System.Drawing.Size(125, 34)
        Me.AcceptButton.TabIndex = 71
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance11
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(529, 5)
        Me.CancelButton.Name = "btn_cancelar"
        Me.CancelButton.PressedAppearance = Appearance11
        Me.CancelButton.Size = New System.Drawing.Size(125, 34)
        Me.CancelButton.TabIndex = 70
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'GroupPrices
        '
        Me.GroupPrices.BackColor = System.Drawing.Color.White
        Me.GroupPrices.Controls.Add(Me.PriceList)
        Me.GroupPrices.Location = New System.Drawing.Point(428, 2)
        Me.GroupPrices.Name = "gp_2"
        Me.GroupPrices.Size = New System.Drawing.Size(413, 608)
        Me.GroupPrices.TabIndex = 108
        Me.GroupPrices.TabStop = False
        '
        'PriceList
        '
        Me.PriceList.BackColor = System.Drawing.Color.White
        Me.PriceList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PriceList.CheckOnClick = True
        Me.PriceList.ColumnWidth = 195
        Me.PriceList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceList.FormattingEnabled = True
        Me.PriceList.Location = New System.Drawing.Point(9, 18)
        Me.PriceList.MultiColumn = True
        Me.PriceList.Name = "chk_precios"
        Me.PriceList.Size = New System.Drawing.Size(390, 576)
        Me.PriceList.TabIndex = 109
        '
        'gp_opciones
        '
        Me.gp_opciones.BackColor = System.Drawing.Color.White
        Me.gp_opciones.Controls.Add(Me.GroupVariation)
        Me.gp_opciones.Controls.Add(Me.CopyModeOption)
        Me.gp_opciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gp_opciones.Location = New System.Drawing.Point(845, 2)
        Me.gp_opciones.Name = "gp_opciones"
        Me.gp_opciones.Size = New System.Drawing.Size(134, 608)
        Me.gp_opciones.TabIndex = 109
        Me.gp_opciones.TabStop = False
        Me.gp_opciones.Text = "Opciones"
        '
        'GroupVariation
        '
        Me.GroupVariation.Controls.Add(Me.PercentInput)
        Me.GroupVariation.Controls.Add(Me.LabelVariation)
        Me.GroupVariation.Controls.Add(Me.AmountInput)
        Me.GroupVariation.Controls.Add(Me.RoundingCheck)
        Me.GroupVariation.Controls.Add(Me.PercentAmountOption)
        Me.GroupVariation.Controls.Add(Me.IncDecOption)
        Me.GroupVariation.Controls.Add(Me.RoundingInput)
        Me.GroupVariation.Location = New System.Drawing.Point(11, 131)
        Me.GroupVariation.Name = "gp_var"
        Me.GroupVariation.Size = New System.Drawing.Size(113, 270)
        Me.GroupVariation.TabIndex = 66
        Me.GroupVariation.TabStop = False
        '
        'PercentInput
        '
        Me.PercentInput.Location = New System.Drawing.Point(8, 144)
        Me.PercentInput.MaskInput = "nnn.nn"
        Me.PercentInput.Name = "txt_porcentaje"
        Me.PercentInput.Size = New System.Drawing.Size(88, 22)
        Me.PercentInput.TabIndex = 66
        Me.PercentInput.Value = Nothing
        '
        'LabelVariation
        '
        Me.LabelVariation.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelVariation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVariation.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVariation.Location = New System.Drawing.Point(8, 13)
        Me.LabelVariation.Name = "LblFecha"
        Me.LabelVariation.Size = New System.Drawing.Size(93, 19)
        Me.LabelVariation.TabIndex = 65
        Me.LabelVariation.Text = "Variación"
        Me.LabelVariation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AmountInput
        '
        Me.AmountInput.Location = New System.Drawing.Point(8, 144)
        Me.AmountInput.MaskInput = " n,nnn,nnn.nn"
        Me.AmountInput.Name = "txt_cantidad"
        Me.AmountInput.Size = New System.Drawing.Size(88, 22)
        Me.AmountInput.TabIndex = 5
        Me.AmountInput.Value = Nothing
        '
        'RoundingCheck
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Me.RoundingCheck.Appearance = Appearance12
        Me.RoundingCheck.BackColor = System.Drawing.Color.Transparent
        Me.RoundingCheck.BitAsociado = 0
        Me.RoundingCheck.BloquearEdicion = False
        Me.RoundingCheck.Location = New System.Drawing.Point(8, 172)
        Me.RoundingCheck.Name = "uchk_redondeo"
        Me.RoundingCheck.Size = New System.Drawing.Size(89, 43)
        Me.RoundingCheck.TabIndex = 3
        Me.RoundingCheck.Text = "Redondear a Multiplo de"
        '
        'PercentAmountOption
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PercentAmountOption.Appearance = Appearance13
        Me.PercentAmountOption.BackColor = System.Drawing.Color.Transparent
        Me.PercentAmountOption.BloquearEdicion = False
        Me.PercentAmountOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.PercentAmountOption.CheckedIndex = 0
        Me.PercentAmountOption.ItemAppearance = Appearance14
        ValueListItem8.DataValue = CType(0, Short)
        ValueListItem8.DisplayText = "Porcentaje"
        ValueListItem10.DataValue = CType(1, Short)
        ValueListItem10.DisplayText = "Cantidad"
        Me.PercentAmountOption.Items.Add(ValueListItem8)
        Me.PercentAmountOption.Items.Add(ValueListItem10)
        Me.PercentAmountOption.Location = New System.Drawing.Point(8, 104)
        Me.PercentAmountOption.Name = "uopt_por_cant"
        Me.PercentAmountOption.Size = New System.Drawing.Size(95, 34)
        Me.PercentAmountOption.TabIndex = 2
        Me.PercentAmountOption.Text = "Porcentaje"
        '
        'IncDecOption
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.IncDecOption.Appearance = Appearance6
        Me.IncDecOption.BackColor = System.Drawing.Color.Transparent
        Me.IncDecOption.BloquearEdicion = False
        Me.IncDecOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.IncDecOption.CheckedIndex = 0
        Me.IncDecOption.ItemAppearance = Appearance7
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Incrementar"
        ValueListItem9.DataValue = CType(1, Short)
        ValueListItem9.DisplayText = "Decrementar"
        Me.IncDecOption.Items.Add(ValueListItem1)
        Me.IncDecOption.Items.Add(ValueListItem9)
        Me.IncDecOption.Location = New System.Drawing.Point(8, 45)
        Me.IncDecOption.Name = "uopt_inc_dec"
        Me.IncDecOption.Size = New System.Drawing.Size(95, 53)
        Me.IncDecOption.TabIndex = 1
        Me.IncDecOption.Text = "Incrementar"
        '
        'RoundingInput
        '
        Me.RoundingInput.Location = New System.Drawing.Point(8, 221)
        Me.RoundingInput.MaskInput = "nnnn.nn"
        Me.RoundingInput.Name = "txt_redondeo"
        Me.RoundingInput.Size = New System.Drawing.Size(88, 22)
        Me.RoundingInput.TabIndex = 4
        Me.RoundingInput.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'CopyModeOption
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CopyModeOption.Appearance = Appearance1
        Me.CopyModeOption.BackColor = System.Drawing.Color.Transparent
        Me.CopyModeOption.BloquearEdicion = False
        Me.CopyModeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.CopyModeOption.CheckedIndex = 0
        Me.CopyModeOption.ItemAppearance = Appearance2
        ValueListItem2.DataValue = CType(0, Short)
        ValueListItem2.DisplayText = "Copiar"
        ValueListItem3.DataValue = CType(1, Short)
        ValueListItem3.DisplayText = "Variar"
        ValueListItem4.DataValue = CType(2, Short)
        ValueListItem4.DisplayText = "Copiar y Variar"
        Me.CopyModeOption.Items.Add(ValueListItem2)
        Me.CopyModeOption.Items.Add(ValueListItem3)
        Me.CopyModeOption.Items.Add(ValueListItem4)
        Me.CopyModeOption.Location = New System.Drawing.Point(11, 25)
        Me.CopyModeOption.Name = "uopt_opciones"
        Me.CopyModeOption.Size = New System.Drawing.Size(113, 53)
        Me.CopyModeOption.TabIndex = 0
        Me.CopyModeOption.Text = "Copiar"
        '
        'GroupPriceSelector
        '
        Me.GroupPriceSelector.BackColor = System.Drawing.Color.White
        Me.GroupPriceSelector.Controls.Add(Me.PriceSelector)
        Me.GroupPriceSelector.Location = New System.Drawing.Point(6, 2)
        Me.GroupPriceSelector.Name = "gp_1"
        Me.GroupPriceSelector.Size = New System.Drawing.Size(416, 608)
        Me.GroupPriceSelector.TabIndex = 110
        Me.GroupPriceSelector.TabStop = False
        '
        'PriceSelector
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PriceSelector.Appearance = Appearance3
        Me.PriceSelector.BackColor = System.Drawing.Color.Transparent
        Me.PriceSelector.BloquearEdicion = False
        Me.PriceSelector.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.PriceSelector.ItemAppearance = Appearance5
        Me.PriceSelector.ItemSpacingHorizontal = 60
        Me.PriceSelector.ItemSpacingVertical = 3
        Me.PriceSelector.Location = New System.Drawing.Point(6, 19)
        Me.PriceSelector.Name = "uopt_precios"
        Me.PriceSelector.Size = New System.Drawing.Size(392, 575)
        Me.PriceSelector.TabIndex = 0
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance4
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(312, 5)
        Me.HelpButton.Name = "TellaNoBotonSinFoco1"
        Me.HelpButton.PressedAppearance = Appearance4
        Me.HelpButton.Size = New System.Drawing.Size(125, 34)
        Me.HelpButton.TabIndex = 111
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupPriceSelector)
        Me.Panel1.Controls.Add(Me.GroupPrices)
        Me.Panel1.Controls.Add(Me.gp_opciones)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(986, 618)
        Me.Panel1.TabIndex = 111
        '
        'KeyboardButton
        '
        Me.KeyboardButton.Appearance = Appearance8
        Me.KeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.KeyboardButton.ConHover = True
        Me.KeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.KeyboardButton.Image = Nothing
        Me.KeyboardButton.Location = New System.Drawing.Point(105, 5)
        Me.KeyboardButton.Name = "btn_Teclado"
        Me.KeyboardButton.PressedAppearance = Appearance8
        Me.KeyboardButton.Size = New System.Drawing.Size(125, 34)
        Me.KeyboardButton.TabIndex = 112
        Me.KeyboardButton.Text = "Teclado"
        Me.KeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'MassPriceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(998, 677)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormModMasiva_Precios"
        Me.ShowInTaskbar = False
        Me.Text = "MODIFICACIÓN MASIVA DE PRECIOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupPrices.ResumeLayout(False)
        Me.gp_opciones.ResumeLayout(False)
        Me.GroupVariation.ResumeLayout(False)
        Me.GroupVariation.PerformLayout()
        CType(Me.PercentInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmountInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PercentAmountOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncDecOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoundingInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CopyModeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPriceSelector.ResumeLayout(False)
        CType(Me.PriceSelector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupPrices As System.Windows.Forms.GroupBox
    Friend WithEvents gp_opciones As System.Windows.Forms.GroupBox
    Friend WithEvents PriceList As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupPriceSelector As System.Windows.Forms.GroupBox
    Friend WithEvents PriceSelector As CapaUtil.TellaNoEditorOption
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CopyModeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents AmountInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RoundingInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RoundingCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PercentAmountOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents IncDecOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents LabelVariation As System.Windows.Forms.Label
    Friend WithEvents GroupVariation As System.Windows.Forms.GroupBox
    Friend WithEvents PercentInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents KeyboardButton As CapaUtil.TellaNoBotonSinFoco
End Class
