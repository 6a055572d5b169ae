<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmployeeExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.PathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.PathButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.EmployeeLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EmployeeNumeric1 = New CapaUtil.TellaNoEditorNumerico()
        Me.EmployeeSearch1 = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EmployeeNumeric2 = New CapaUtil.TellaNoEditorNumerico()
        Me.EmployeeLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.EmployeeSearch2 = New CapaUtil.TellaNoBotonBuscador()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SeparatorEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.EmployeeNumeric1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeeNumeric2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 211)
        Me.PanelPie.Size = New System.Drawing.Size(688, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.SendingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(688, 280)
        Me.PanelPpal.Controls.SetChildIndex(Me.SendingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = Appearance1
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(500, 14)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = Appearance1
        Me.ExportButton.Size = New System.Drawing.Size(146, 38)
        Me.ExportButton.TabIndex = 70
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(36, 14)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(146, 38)
        Me.ExitButton.TabIndex = 69
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(269, 14)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(146, 38)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SendingLabel
        '
        Appearance4.BackColor = System.Drawing.Color.Black
        Appearance4.BackColor2 = System.Drawing.Color.Black
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Appearance4.BorderColor3DBase = System.Drawing.Color.Red
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SendingLabel.Appearance = Appearance4
        Me.SendingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SendingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.SendingLabel.Location = New System.Drawing.Point(5, 174)
        Me.SendingLabel.Name = "lblEnvio"
        Me.SendingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendingLabel.Size = New System.Drawing.Size(679, 34)
        Me.SendingLabel.TabIndex = 482
        Me.SendingLabel.Text = "EXPORTANDO . . ."
        Me.SendingLabel.Visible = False
        '
        'PathLabel
        '
        Me.PathLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathLabel.Cfg01_ControlEnlace = Nothing
        Me.PathLabel.cfg02_TablaLectura = Nothing
        Me.PathLabel.cfg03_ColumnaLectura = Nothing
        Me.PathLabel.cfg04_ColumnaMostrar = Nothing
        Me.PathLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.Location = New System.Drawing.Point(135, 94)
        Me.PathLabel.Name = "lblRuta"
        Me.PathLabel.Size = New System.Drawing.Size(483, 21)
        Me.PathLabel.TabIndex = 475
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PathLabel.UseMnemonic = False
        '
        'PathButton
        '
        Me.PathButton.CausesValidation = False
        Me.PathButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PathButton.Location = New System.Drawing.Point(624, 93)
        Me.PathButton.Name = "btnRuta"
        Me.PathButton.Size = New System.Drawing.Size(49, 22)
        Me.PathButton.TabIndex = 474
        Me.PathButton.TabStop = False
        Me.PathButton.Text = ". . ."
        Me.PathButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 97)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Exportación"
        '
        'EmployeeLabel1
        '
        Me.EmployeeLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EmployeeLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployeeLabel1.Cfg01_ControlEnlace = Nothing
        Me.EmployeeLabel1.cfg02_TablaLectura = Nothing
        Me.EmployeeLabel1.cfg03_ColumnaLectura = Nothing
        Me.EmployeeLabel1.cfg04_ColumnaMostrar = Nothing
        Me.EmployeeLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EmployeeLabel1.Location = New System.Drawing.Point(244, 20)
        Me.EmployeeLabel1.Name = "CAEmple1"
        Me.EmployeeLabel1.Size = New System.Drawing.Size(374, 22)
        Me.EmployeeLabel1.TabIndex = 442
        Me.EmployeeLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EmployeeLabel1.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "Del Empleado"
        '
        'EmployeeNumeric1
        '
        Me.EmployeeNumeric1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EmployeeNumeric1.Location = New System.Drawing.Point(135, 20)
        Me.EmployeeNumeric1.Name = "UMEmple1"
        Me.EmployeeNumeric1.Size = New System.Drawing.Size(72, 22)
        Me.EmployeeNumeric1.TabIndex = 441
        Me.EmployeeNumeric1.Value = Nothing
        '
        'EmployeeSearch1
        '
        Me.EmployeeSearch1.CausesValidation = False
        Me.EmployeeSearch1.Cfg01_ControlEnlace = Nothing
        Me.EmployeeSearch1.Cfg02_TablaSQL = Nothing
        Me.EmployeeSearch1.Cfg03_ColumnasSQL = "*"
        Me.EmployeeSearch1.Cfg04_WhereSQL = ""
        Me.EmployeeSearch1.Cfg05_OrderBySQL = ""
        Me.EmployeeSearch1.Cfg06_Enlazado_A_Clave = False
        Me.EmployeeSearch1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeSearch1.Location = New System.Drawing.Point(213, 20)
        Me.EmployeeSearch1.Name = "EmpleBuscar1"
        Me.EmployeeSearch1.Size = New System.Drawing.Size(25, 22)
        Me.EmployeeSearch1.TabIndex = 443
        Me.EmployeeSearch1.TabStop = False
        Me.EmployeeSearch1.Text = "..."
        Me.EmployeeSearch1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EmployeeSearch1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "Al Empleado"
        '
        'EmployeeNumeric2
        '
        Me.EmployeeNumeric2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EmployeeNumeric2.Location = New System.Drawing.Point(135, 55)
        Me.EmployeeNumeric2.Name = "UMEmple2"
        Me.EmployeeNumeric2.Size = New System.Drawing.Size(72, 22)
        Me.EmployeeNumeric2.TabIndex = 445
        Me.EmployeeNumeric2.Value = Nothing
        '
        'EmployeeLabel2
        '
        Me.EmployeeLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EmployeeLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployeeLabel2.Cfg01_ControlEnlace = Nothing
        Me.EmployeeLabel2.cfg02_TablaLectura = Nothing
        Me.EmployeeLabel2.cfg03_ColumnaLectura = Nothing
        Me.EmployeeLabel2.cfg04_ColumnaMostrar = Nothing
        Me.EmployeeLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EmployeeLabel2.Location = New System.Drawing.Point(244, 55)
        Me.EmployeeLabel2.Name = "CAEmple2"
        Me.EmployeeLabel2.Size = New System.Drawing.Size(374, 22)
        Me.EmployeeLabel2.TabIndex = 446
        Me.EmployeeLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EmployeeLabel2.UseMnemonic = False
        '
        'EmployeeSearch2
        '
        Me.EmployeeSearch2.CausesValidation = False
        Me.EmployeeSearch2.Cfg01_ControlEnlace = Nothing
        Me.EmployeeSearch2.Cfg02_TablaSQL = Nothing
        Me.EmployeeSearch2.Cfg03_ColumnasSQL = "*"
        Me.EmployeeSearch2.Cfg04_WhereSQL = ""
        Me.EmployeeSearch2.Cfg05_OrderBySQL = ""
        Me.EmployeeSearch2.Cfg06_Enlazado_A_Clave = False
        Me.EmployeeSearch2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeSearch2.Location = New System.Drawing.Point(213, 55)
        Me.EmployeeSearch2.Name = "EmpleBuscar2"
        Me.EmployeeSearch2.Size = New System.Drawing.Size(25, 22)
        Me.EmployeeSearch2.TabIndex = 447
        Me.EmployeeSearch2.TabStop = False
        Me.EmployeeSearch2.Text = "..."
        Me.EmployeeSearch2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EmployeeSearch2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SeparatorEditor)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.PathLabel)
        Me.Panel1.Controls.Add(Me.EmployeeLabel1)
        Me.Panel1.Controls.Add(Me.PathButton)
        Me.Panel1.Controls.Add(Me.EmployeeSearch2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.EmployeeLabel2)
        Me.Panel1.Controls.Add(Me.EmployeeNumeric2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.EmployeeNumeric1)
        Me.Panel1.Controls.Add(Me.EmployeeSearch1)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(677, 163)
        Me.Panel1.TabIndex = 483
        '
        'SeparatorEditor
        '
        Me.SeparatorEditor.Location = New System.Drawing.Point(135, 128)
        Me.SeparatorEditor.Name = "CampoSepa"
        Me.SeparatorEditor.Size = New System.Drawing.Size(40, 27)
        Me.SeparatorEditor.TabIndex = 502
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(15, 134)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 15)
        Me.Label11.TabIndex = 501
        Me.Label11.Text = "Carácter Separador"
        '
        'EmployeeExportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 280)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportarEmpleados"
        Me.Text = "EXPORTACIÓN DE EMPLEADOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.EmployeeNumeric1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeeNumeric2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PathButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents EmployeeLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EmployeeNumeric1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EmployeeSearch1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EmployeeNumeric2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EmployeeLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EmployeeSearch2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SeparatorEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
