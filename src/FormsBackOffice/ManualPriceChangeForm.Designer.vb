<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ManualPriceChangeForm
	Inherits CapaUtil.FormBaseVisualConPie

	Private components As System.ComponentModel.IContainer

	'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
	'Se puede modificar usando el Diseñador de Windows Forms.  
	'No lo modifique con el editor de código.
	<System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
		Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.OriginalPriceCaption5 = New System.Windows.Forms.Label()
        Me.OriginalPriceValue5 = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.OriginalPriceValue4 = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OriginalPriceValue3 = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.OriginalPriceValue2 = New CapaUtil.TellaNoLabelFormat()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OriginalPriceValue1 = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.FinalPriceInput5 = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalPriceInput4 = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalPriceInput3 = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalPriceInput2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FinalPriceInput1 = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalPriceCaption4 = New System.Windows.Forms.Label()
        Me.FinalPriceCaption1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FinalPriceCaption2 = New System.Windows.Forms.Label()
        Me.ArticleLabel = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.OldCostValue = New CapaUtil.TellaNoLabelFormat()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NewCostValue = New CapaUtil.TellaNoLabelFormat()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DiscountValue = New CapaUtil.TellaNoLabelFormat()
        Me.AmountCaption = New System.Windows.Forms.Label()
        Me.AmountValue = New CapaUtil.TellaNoLabelFormat()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.FinalPriceInput5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalPriceInput4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalPriceInput3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalPriceInput2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalPriceInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 347)
        Me.PanelPie.Size = New System.Drawing.Size(719, 79)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ArticleLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(719, 426)
        Me.PanelPpal.Controls.SetChildIndex(Me.ArticleLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(516, 15)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(185, 46)
        Me.AcceptButton.TabIndex = 1
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = appearance3
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(16, 15)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = appearance3
        Me.CancelButton.Size = New System.Drawing.Size(185, 46)
        Me.CancelButton.TabIndex = 0
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.OriginalPriceCaption5)
        Me.GroupBox2.Controls.Add(Me.OriginalPriceValue5)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.OriginalPriceValue4)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.OriginalPriceValue3)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.OriginalPriceValue2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.OriginalPriceValue1)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(11, 105)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(252, 192)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PRECIOS ORIGINALES"
        '
        'OriginalPriceCaption5
        '
        Me.OriginalPriceCaption5.AutoSize = True
        Me.OriginalPriceCaption5.ForeColor = System.Drawing.Color.Black
        Me.OriginalPriceCaption5.Location = New System.Drawing.Point(23, 159)
        Me.OriginalPriceCaption5.Name = "Label6"
        Me.OriginalPriceCaption5.Size = New System.Drawing.Size(45, 15)
        Me.OriginalPriceCaption5.TabIndex = 9
        Me.OriginalPriceCaption5.Text = "P.V.P. 5"
        '
        'OriginalPriceValue5
        '
        Me.OriginalPriceValue5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OriginalPriceValue5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OriginalPriceValue5.ForeColor = System.Drawing.Color.Black
        Me.OriginalPriceValue5.Location = New System.Drawing.Point(116, 152)
        Me.OriginalPriceValue5.Name = "lbl5"
        Me.OriginalPriceValue5.Size = New System.Drawing.Size(107, 22)
        Me.OriginalPriceValue5.TabIndex = 8
        Me.OriginalPriceValue5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OriginalPriceValue5.Value = Nothing
        Me.OriginalPriceValue5.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(23, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 15)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "P.V.P. 4"
        '
        'OriginalPriceValue4
        '
        Me.OriginalPriceValue4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OriginalPriceValue4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OriginalPriceValue4.ForeColor = System.Drawing.Color.Black
        Me.OriginalPriceValue4.Location = New System.Drawing.Point(116, 119)
        Me.OriginalPriceValue4.Name = "lbl4"
        Me.OriginalPriceValue4.Size = New System.Drawing.Size(107, 22)
        Me.OriginalPriceValue4.TabIndex = 6
        Me.OriginalPriceValue4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OriginalPriceValue4.Value = Nothing
        Me.OriginalPriceValue4.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(23, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "P.V.P. 3"
        '
        'OriginalPriceValue3
        '
        Me.OriginalPriceValue3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OriginalPriceValue3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OriginalPriceValue3.ForeColor = System.Drawing.Color.Black
        Me.OriginalPriceValue3.Location = New System.Drawing.Point(116, 87)
        Me.OriginalPriceValue3.Name = "lbl3"
        Me.OriginalPriceValue3.Size = New System.Drawing.Size(107, 22)
        Me.OriginalPriceValue3.TabIndex = 4
        Me.OriginalPriceValue3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OriginalPriceValue3.Value = Nothing
        Me.OriginalPriceValue3.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(23, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "P.V.P. 2"
        '
        'OriginalPriceValue2
        '
        Me.OriginalPriceValue2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OriginalPriceValue2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OriginalPriceValue2.ForeColor = System.Drawing.Color.Black
        Me.OriginalPriceValue2.Location = New System.Drawing.Point(116, 55)
        Me.OriginalPriceValue2.Name = "lbl2"
        Me.OriginalPriceValue2.Size = New System.Drawing.Size(107, 22)
        Me.OriginalPriceValue2.TabIndex = 2
        Me.OriginalPriceValue2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OriginalPriceValue2.Value = Nothing
        Me.OriginalPriceValue2.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(23, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "P.V.P. 1"
        '
        'OriginalPriceValue1
        '
        Me.OriginalPriceValue1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OriginalPriceValue1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OriginalPriceValue1.ForeColor = System.Drawing.Color.Black
        Me.OriginalPriceValue1.Location = New System.Drawing.Point(116, 24)
        Me.OriginalPriceValue1.Name = "lbl1"
        Me.OriginalPriceValue1.Size = New System.Drawing.Size(107, 22)
        Me.OriginalPriceValue1.TabIndex = 0
        Me.OriginalPriceValue1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OriginalPriceValue1.Value = Nothing
        Me.OriginalPriceValue1.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.FinalPriceInput5)
        Me.GroupBox3.Controls.Add(Me.FinalPriceInput4)
        Me.GroupBox3.Controls.Add(Me.FinalPriceInput3)
        Me.GroupBox3.Controls.Add(Me.FinalPriceInput2)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.FinalPriceInput1)
        Me.GroupBox3.Controls.Add(Me.FinalPriceCaption4)
        Me.GroupBox3.Controls.Add(Me.FinalPriceCaption1)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.FinalPriceCaption2)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(444, 105)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(252, 192)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PRECIOS FINALES"
        '
        'FinalPriceInput5
        '
        Me.FinalPriceInput5.Location = New System.Drawing.Point(117, 155)
        Me.FinalPriceInput5.Name = "txt5"
        Me.FinalPriceInput5.Size = New System.Drawing.Size(107, 22)
        Me.FinalPriceInput5.TabIndex = 18
        Me.FinalPriceInput5.Value = Nothing
        '
        'FinalPriceInput4
        '
        Me.FinalPriceInput4.Location = New System.Drawing.Point(117, 122)
        Me.FinalPriceInput4.Name = "txt4"
        Me.FinalPriceInput4.Size = New System.Drawing.Size(107, 22)
        Me.FinalPriceInput4.TabIndex = 17
        Me.FinalPriceInput4.Value = Nothing
        '
        'FinalPriceInput3
        '
        Me.FinalPriceInput3.Location = New System.Drawing.Point(117, 90)
        Me.FinalPriceInput3.Name = "txt3"
        Me.FinalPriceInput3.Size = New System.Drawing.Size(107, 22)
        Me.FinalPriceInput3.TabIndex = 16
        Me.FinalPriceInput3.Value = Nothing
        '
        'FinalPriceInput2
        '
        Me.FinalPriceInput2.Location = New System.Drawing.Point(117, 58)
        Me.FinalPriceInput2.Name = "txt2"
        Me.FinalPriceInput2.Size = New System.Drawing.Size(107, 22)
        Me.FinalPriceInput2.TabIndex = 15
        Me.FinalPriceInput2.Value = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(28, 159)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 15)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "P.V.P. 5"
        '
        'FinalPriceInput1
        '
        Me.FinalPriceInput1.Location = New System.Drawing.Point(117, 24)
        Me.FinalPriceInput1.Name = "txt1"
        Me.FinalPriceInput1.Size = New System.Drawing.Size(107, 22)
        Me.FinalPriceInput1.TabIndex = 1
        Me.FinalPriceInput1.Value = Nothing
        '
        'FinalPriceCaption4
        '
        Me.FinalPriceCaption4.AutoSize = True
        Me.FinalPriceCaption4.ForeColor = System.Drawing.Color.Black
        Me.FinalPriceCaption4.Location = New System.Drawing.Point(28, 126)
        Me.FinalPriceCaption4.Name = "Label7"
        Me.FinalPriceCaption4.Size = New System.Drawing.Size(45, 15)
        Me.FinalPriceCaption4.TabIndex = 13
        Me.FinalPriceCaption4.Text = "P.V.P. 4"
        '
        'FinalPriceCaption1
        '
        Me.FinalPriceCaption1.AutoSize = True
        Me.FinalPriceCaption1.ForeColor = System.Drawing.Color.Black
        Me.FinalPriceCaption1.Location = New System.Drawing.Point(28, 28)
        Me.FinalPriceCaption1.Name = "Label10"
        Me.FinalPriceCaption1.Size = New System.Drawing.Size(45, 15)
        Me.FinalPriceCaption1.TabIndex = 10
        Me.FinalPriceCaption1.Text = "P.V.P. 1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(28, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 15)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "P.V.P. 3"
        '
        'FinalPriceCaption2
        '
        Me.FinalPriceCaption2.AutoSize = True
        Me.FinalPriceCaption2.ForeColor = System.Drawing.Color.Black
        Me.FinalPriceCaption2.Location = New System.Drawing.Point(28, 62)
        Me.FinalPriceCaption2.Name = "Label9"
        Me.FinalPriceCaption2.Size = New System.Drawing.Size(45, 15)
        Me.FinalPriceCaption2.TabIndex = 11
        Me.FinalPriceCaption2.Text = "P.V.P. 2"
        '
        'ArticleLabel
        '
        Me.ArticleLabel.BackColor = System.Drawing.Color.Gray
        Me.ArticleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleLabel.ForeColor = System.Drawing.Color.White
        Me.ArticleLabel.Location = New System.Drawing.Point(7, 6)
        Me.ArticleLabel.Name = "lblArt"
        Me.ArticleLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ArticleLabel.Size = New System.Drawing.Size(706, 26)
        Me.ArticleLabel.TabIndex = 71
        Me.ArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.OldCostValue)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.NewCostValue)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.DiscountValue)
        Me.GroupBox4.Controls.Add(Me.AmountCaption)
        Me.GroupBox4.Controls.Add(Me.AmountValue)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(11, 9)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(685, 79)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        '
        'OldCostValue
        '
        Me.OldCostValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OldCostValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OldCostValue.ForeColor = System.Drawing.Color.Black
        Me.OldCostValue.Location = New System.Drawing.Point(550, 48)
        Me.OldCostValue.Name = "lblC4"
        Me.OldCostValue.Size = New System.Drawing.Size(107, 22)
        Me.OldCostValue.TabIndex = 7
        Me.OldCostValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OldCostValue.Value = Nothing
        Me.OldCostValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(444, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 15)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Coste Antiguo"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(444, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 15)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Coste Nuevo"
        '
        'NewCostValue
        '
        Me.NewCostValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NewCostValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NewCostValue.ForeColor = System.Drawing.Color.Black
        Me.NewCostValue.Location = New System.Drawing.Point(550, 17)
        Me.NewCostValue.Name = "lblC3"
        Me.NewCostValue.Size = New System.Drawing.Size(107, 22)
        Me.NewCostValue.TabIndex = 4
        Me.NewCostValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NewCostValue.Value = Nothing
        Me.NewCostValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(235, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 15)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "% Dto."
        '
        'DiscountValue
        '
        Me.DiscountValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DiscountValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DiscountValue.ForeColor = System.Drawing.Color.Black
        Me.DiscountValue.Location = New System.Drawing.Point(282, 19)
        Me.DiscountValue.Name = "lblC2"
        Me.DiscountValue.Size = New System.Drawing.Size(60, 22)
        Me.DiscountValue.TabIndex = 2
        Me.DiscountValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DiscountValue.Value = Nothing
        Me.DiscountValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'AmountCaption
        '
        Me.AmountCaption.AutoSize = True
        Me.AmountCaption.ForeColor = System.Drawing.Color.Black
        Me.AmountCaption.Location = New System.Drawing.Point(6, 23)
        Me.AmountCaption.Name = "Label15"
        Me.AmountCaption.Size = New System.Drawing.Size(72, 15)
        Me.AmountCaption.TabIndex = 1
        Me.AmountCaption.Text = "Importe Ud."
        '
        'AmountValue
        '
        Me.AmountValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AmountValue.ForeColor = System.Drawing.Color.Black
        Me.AmountValue.Location = New System.Drawing.Point(95, 19)
        Me.AmountValue.Name = "lblC1"
        Me.AmountValue.Size = New System.Drawing.Size(98, 22)
        Me.AmountValue.TabIndex = 0
        Me.AmountValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountValue.Value = Nothing
        Me.AmountValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Location = New System.Drawing.Point(7, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(706, 306)
        Me.Panel1.TabIndex = 72
        '
        'ManualPriceChangeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(719, 426)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormCambioManualPVP"
        Me.Text = " "
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.FinalPriceInput5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalPriceInput4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalPriceInput3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalPriceInput2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalPriceInput1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OriginalPriceValue1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents FinalPriceInput1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OriginalPriceCaption5 As System.Windows.Forms.Label
    Friend WithEvents OriginalPriceValue5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents OriginalPriceValue4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OriginalPriceValue3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OriginalPriceValue2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FinalPriceInput5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalPriceInput4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalPriceInput3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalPriceInput2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FinalPriceCaption4 As System.Windows.Forms.Label
    Friend WithEvents FinalPriceCaption1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FinalPriceCaption2 As System.Windows.Forms.Label
    Friend WithEvents ArticleLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NewCostValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DiscountValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AmountCaption As System.Windows.Forms.Label
    Friend WithEvents AmountValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents OldCostValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
