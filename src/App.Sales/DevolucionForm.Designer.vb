<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DevolucionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Calculator = New CapaUtil.zCalculadora
        Me.DetailsPanel = New System.Windows.Forms.Panel
        Me.PriceLabel = New CapaUtil.TellaNoLabelFormat
        Me.UnitsLabel = New CapaUtil.TellaNoLabelFormat
        Me.ArticleLabel = New System.Windows.Forms.Label
        Me.PriceButton = New CapaUtil.TellaNoBotonClick
        Me.Label3 = New System.Windows.Forms.Label
        Me.UnitsButton = New CapaUtil.TellaNoBotonClick
        Me.Label4 = New System.Windows.Forms.Label
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.DetailsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 261)
        Me.PanelPie.Size = New System.Drawing.Size(673, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DetailsPanel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Size = New System.Drawing.Size(673, 330)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DetailsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Calculadora
        '
        Me.Calculator.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Calculator.AnguloGradienteTeclas = CType(40, Single)
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = CType(3, Byte)
        Me.Calculator.BordeInternoTeclas = CType(2, Byte)
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(442, 5)
        Me.Calculator.MargenDer = CType(8, Byte)
        Me.Calculator.MargenInf = CType(8, Byte)
        Me.Calculator.MargenIzq = CType(8, Byte)
        Me.Calculator.MargenSup = CType(8, Byte)
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = CType(25, Byte)
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = CType(4, Byte)
        Me.Calculator.SeparacionVerBtn = CType(0, Byte)
        Me.Calculator.SeparacionVerPant = CType(3, Byte)
        Me.Calculator.SeperacionHorBtn = CType(0, Byte)
        Me.Calculator.Size = New System.Drawing.Size(225, 249)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = CType(2, Byte)
        '
        'Panel5
        '
        Me.DetailsPanel.BackColor = System.Drawing.Color.White
        Me.DetailsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailsPanel.Controls.Add(Me.PriceLabel)
        Me.DetailsPanel.Controls.Add(Me.UnitsLabel)
        Me.DetailsPanel.Controls.Add(Me.ArticleLabel)
        Me.DetailsPanel.Controls.Add(Me.PriceButton)
        Me.DetailsPanel.Controls.Add(Me.Label3)
        Me.DetailsPanel.Controls.Add(Me.UnitsButton)
        Me.DetailsPanel.Controls.Add(Me.Label4)
        Me.DetailsPanel.Location = New System.Drawing.Point(6, 5)
        Me.DetailsPanel.Name = "Panel5"
        Me.DetailsPanel.Size = New System.Drawing.Size(427, 249)
        Me.DetailsPanel.TabIndex = 68
        '
        'LblPrecio
        '
        Me.PriceLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PriceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceLabel.Location = New System.Drawing.Point(195, 155)
        Me.PriceLabel.Name = "LblPrecio"
        Me.PriceLabel.Size = New System.Drawing.Size(126, 23)
        Me.PriceLabel.TabIndex = 141
        Me.PriceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PriceLabel.Value = Nothing
        Me.PriceLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PriceLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PriceLabel.VerMoneda = True
        '
        'LblUnidades
        '
        Me.UnitsLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UnitsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel.Location = New System.Drawing.Point(195, 110)
        Me.UnitsLabel.Name = "LblUnidades"
        Me.UnitsLabel.Size = New System.Drawing.Size(126, 23)
        Me.UnitsLabel.TabIndex = 140
        Me.UnitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UnitsLabel.Value = Nothing
        Me.UnitsLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.UnitsLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblArticulo
        '
        Me.ArticleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ArticleLabel.Location = New System.Drawing.Point(37, 68)
        Me.ArticleLabel.Name = "LblArticulo"
        Me.ArticleLabel.Size = New System.Drawing.Size(351, 23)
        Me.ArticleLabel.TabIndex = 139
        Me.ArticleLabel.Text = "COL D'HIVERN"
        Me.ArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnPrecio
        '
        Me.PriceButton.BackColor = System.Drawing.Color.Transparent
        Me.PriceButton.CausesValidation = False
        Me.PriceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceButton.Location = New System.Drawing.Point(348, 155)
        Me.PriceButton.Name = "BtnPrecio"
        Me.PriceButton.Size = New System.Drawing.Size(40, 23)
        Me.PriceButton.TabIndex = 132
        Me.PriceButton.TabStop = False
        Me.PriceButton.Text = ". . ."
        Me.PriceButton.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(34, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 23)
        Me.Label3.TabIndex = 122
        Me.Label3.Text = "Unidades / Peso"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnUnidades
        '
        Me.UnitsButton.BackColor = System.Drawing.Color.Transparent
        Me.UnitsButton.CausesValidation = False
        Me.UnitsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsButton.Location = New System.Drawing.Point(348, 110)
        Me.UnitsButton.Name = "BtnUnidades"
        Me.UnitsButton.Size = New System.Drawing.Size(40, 23)
        Me.UnitsButton.TabIndex = 123
        Me.UnitsButton.TabStop = False
        Me.UnitsButton.Text = ". . ."
        Me.UnitsButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(34, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 23)
        Me.Label4.TabIndex = 125
        Me.Label4.Text = "Precio"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnCancelar
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(69, 13)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance1
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'BtnAceptar
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(470, 13)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FormTpvDevolucion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 330)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvDevolucion"
        Me.ShowInTaskbar = False
        Me.Text = "DEVOLUCIÓN DE ARTÍCULOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.DetailsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents DetailsPanel As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UnitsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PriceButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticleLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PriceLabel As CapaUtil.TellaNoLabelFormat
End Class
