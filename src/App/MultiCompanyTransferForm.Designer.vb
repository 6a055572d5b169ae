<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Partial Class MultiCompanyTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim cAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TargetCompanyLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CurrentCompanyLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SelectCompanyButton = New CapaUtil.TellaNoBotonClick()
        Me.HelpButton = New CapaRecursos.BotonNaranja()
        Me.TransferButton = New CapaRecursos.BotonNaranja()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ProcessLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.TransferButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.ProcessLabel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 94)
        Me.PanelPie.Size = New System.Drawing.Size(703, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(703, 163)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'lb_empresa_destino
        '
        Me.TargetCompanyLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TargetCompanyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TargetCompanyLabel.Cfg01_ControlEnlace = Nothing
        Me.TargetCompanyLabel.cfg02_TablaLectura = Nothing
        Me.TargetCompanyLabel.cfg03_ColumnaLectura = Nothing
        Me.TargetCompanyLabel.cfg04_ColumnaMostrar = Nothing
        Me.TargetCompanyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetCompanyLabel.Location = New System.Drawing.Point(215, 44)
        Me.TargetCompanyLabel.Name = "lb_empresa_destino"
        Me.TargetCompanyLabel.Size = New System.Drawing.Size(399, 23)
        Me.TargetCompanyLabel.TabIndex = 97
        Me.TargetCompanyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TargetCompanyLabel.UseMnemonic = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 23)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "Empresa Destino"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_empresa_actual
        '
        Me.CurrentCompanyLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CurrentCompanyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurrentCompanyLabel.Cfg01_ControlEnlace = Nothing
        Me.CurrentCompanyLabel.cfg02_TablaLectura = Nothing
        Me.CurrentCompanyLabel.cfg03_ColumnaLectura = Nothing
        Me.CurrentCompanyLabel.cfg04_ColumnaMostrar = Nothing
        Me.CurrentCompanyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentCompanyLabel.Location = New System.Drawing.Point(215, 11)
        Me.CurrentCompanyLabel.Name = "lb_empresa_actual"
        Me.CurrentCompanyLabel.Size = New System.Drawing.Size(465, 23)
        Me.CurrentCompanyLabel.TabIndex = 95
        Me.CurrentCompanyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CurrentCompanyLabel.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 23)
        Me.Label2.TabIndex = 94
        Me.Label2.Tag = ""
        Me.Label2.Text = "Empresa Actual"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_seleccionarEmp
        '
        Me.SelectCompanyButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectCompanyButton.CausesValidation = False
        Me.SelectCompanyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectCompanyButton.Location = New System.Drawing.Point(620, 44)
        Me.SelectCompanyButton.Name = "btn_seleccionarEmp"
        Me.SelectCompanyButton.Size = New System.Drawing.Size(60, 23)
        Me.SelectCompanyButton.TabIndex = 77
        Me.SelectCompanyButton.TabStop = False
        Me.SelectCompanyButton.Text = ". . ."
        Me.SelectCompanyButton.UseVisualStyleBackColor = True
        '
        'AYUDA
        '
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(257, 14)
        Me.HelpButton.Name = "AYUDA"
        Me.HelpButton.Size = New System.Drawing.Size(187, 39)
        Me.HelpButton.TabIndex = 60
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_traspaso
        '
        Me.TransferButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferButton.ConHover = True
        Me.TransferButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        Me.TransferButton.Image = Nothing
        Me.TransferButton.Location = New System.Drawing.Point(488, 14)
        Me.TransferButton.Name = "btn_traspaso"
        Me.TransferButton.Size = New System.Drawing.Size(187, 39)
        Me.TransferButton.TabIndex = 14
        Me.TransferButton.Text = "Traspasar Datos"
        Me.TransferButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_salir
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(26, 14)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.Size = New System.Drawing.Size(187, 39)
        Me.ExitButton.TabIndex = 12
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TargetCompanyLabel)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.SelectCompanyButton)
        Me.Panel1.Controls.Add(Me.CurrentCompanyLabel)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(689, 78)
        Me.Panel1.TabIndex = 67
        '
        'lb_proceso
        '
        cAppearance.BackColor = System.Drawing.Color.Transparent
        cAppearance.BackColor2 = System.Drawing.Color.Transparent
        cAppearance.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        cAppearance.BorderAlpha = Infragistics.Win.Alpha.Opaque
        cAppearance.BorderColor = System.Drawing.Color.Transparent
        cAppearance.BorderColor3DBase = System.Drawing.Color.Red
        cAppearance.FontData.BoldAsString = "True"
        cAppearance.FontData.Name = "Arial"
        cAppearance.FontData.SizeInPoints = 12.0!
        cAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        cAppearance.TextHAlign = Infragistics.Win.HAlign.Left
        cAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessLabel.Appearance = cAppearance
        Me.ProcessLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ProcessLabel.Location = New System.Drawing.Point(26, 14)
        Me.ProcessLabel.Name = "lb_proceso"
        Me.ProcessLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessLabel.Size = New System.Drawing.Size(649, 39)
        Me.ProcessLabel.TabIndex = 69
        Me.ProcessLabel.Text = "Texto de prueba. Texto de prueba. Texto de prueba. "
        '
        'MultiCompanyTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 163)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTraspasoMultiempresa"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO MULTIEMPRESA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TransferButton As CapaRecursos.BotonNaranja
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents HelpButton As CapaRecursos.BotonNaranja
    Friend WithEvents TargetCompanyLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CurrentCompanyLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SelectCompanyButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ProcessLabel As Infragistics.Win.Misc.UltraLabel
End Class
