<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportFamiliesForm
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
        Me.ExportingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.PathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.PathBrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Family1Label = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Family1Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.Family1SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Family2Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.Family2Label = New CapaUtil.TellaNoLabelAsociado()
        Me.Family2SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SeparatorEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.Family1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Family2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 224)
        Me.PanelPie.Size = New System.Drawing.Size(695, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ExportingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(695, 293)
        Me.PanelPpal.Controls.SetChildIndex(Me.ExportingLabel, 0)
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
        Me.ExportButton.Location = New System.Drawing.Point(500, 13)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = Appearance1
        Me.ExportButton.Size = New System.Drawing.Size(146, 40)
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
        Me.ExitButton.Location = New System.Drawing.Point(39, 13)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(146, 40)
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
        Me.HelpButton.Location = New System.Drawing.Point(271, 13)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(146, 40)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExportingLabel
        '
        Appearance4.BackColor = System.Drawing.Color.Black
        Appearance4.BackColor2 = System.Drawing.Color.Black
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Appearance4.BorderColor3DBase = System.Drawing.Color.RosyBrown
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ExportingLabel.Appearance = Appearance4
        Me.ExportingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ExportingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ExportingLabel.Location = New System.Drawing.Point(8, 188)
        Me.ExportingLabel.Name = "lblEnvio"
        Me.ExportingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExportingLabel.Size = New System.Drawing.Size(679, 33)
        Me.ExportingLabel.TabIndex = 470
        Me.ExportingLabel.Text = "EXPORTANDO . . ."
        Me.ExportingLabel.Visible = False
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
        Me.PathLabel.Location = New System.Drawing.Point(136, 82)
        Me.PathLabel.Name = "lblRuta"
        Me.PathLabel.Size = New System.Drawing.Size(483, 22)
        Me.PathLabel.TabIndex = 475
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PathLabel.UseMnemonic = False
        '
        'PathBrowseButton
        '
        Me.PathBrowseButton.CausesValidation = False
        Me.PathBrowseButton.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathBrowseButton.ForeColor = System.Drawing.Color.Black
        Me.PathBrowseButton.Location = New System.Drawing.Point(625, 82)
        Me.PathBrowseButton.Name = "btnRuta"
        Me.PathBrowseButton.Size = New System.Drawing.Size(39, 22)
        Me.PathBrowseButton.TabIndex = 474
        Me.PathBrowseButton.TabStop = False
        Me.PathBrowseButton.Text = ". . ."
        Me.PathBrowseButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Exportación"
        '
        'Family1Label
        '
        Me.Family1Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Family1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Family1Label.Cfg01_ControlEnlace = Nothing
        Me.Family1Label.cfg02_TablaLectura = Nothing
        Me.Family1Label.cfg03_ColumnaLectura = Nothing
        Me.Family1Label.cfg04_ColumnaMostrar = Nothing
        Me.Family1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Family1Label.Location = New System.Drawing.Point(245, 15)
        Me.Family1Label.Name = "CAFam1"
        Me.Family1Label.Size = New System.Drawing.Size(296, 22)
        Me.Family1Label.TabIndex = 442
        Me.Family1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Family1Label.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "De la Familia"
        '
        'Family1Editor
        '
        Me.Family1Editor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Family1Editor.Location = New System.Drawing.Point(136, 15)
        Me.Family1Editor.Name = "UMFam1"
        Me.Family1Editor.Size = New System.Drawing.Size(72, 22)
        Me.Family1Editor.TabIndex = 441
        Me.Family1Editor.Value = Nothing
        '
        'Family1SearchButton
        '
        Me.Family1SearchButton.CausesValidation = False
        Me.Family1SearchButton.Cfg01_ControlEnlace = Nothing
        Me.Family1SearchButton.Cfg02_TablaSQL = Nothing
        Me.Family1SearchButton.Cfg03_ColumnasSQL = "*"
        Me.Family1SearchButton.Cfg04_WhereSQL = ""
        Me.Family1SearchButton.Cfg05_OrderBySQL = ""
        Me.Family1SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.Family1SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Family1SearchButton.Location = New System.Drawing.Point(214, 15)
        Me.Family1SearchButton.Name = "FamBuscar1"
        Me.Family1SearchButton.Size = New System.Drawing.Size(25, 22)
        Me.Family1SearchButton.TabIndex = 443
        Me.Family1SearchButton.TabStop = False
        Me.Family1SearchButton.Text = "..."
        Me.Family1SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Family1SearchButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "A la Familia"
        '
        'Family2Editor
        '
        Me.Family2Editor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Family2Editor.Location = New System.Drawing.Point(136, 47)
        Me.Family2Editor.Name = "UMFam2"
        Me.Family2Editor.Size = New System.Drawing.Size(72, 22)
        Me.Family2Editor.TabIndex = 445
        Me.Family2Editor.Value = Nothing
        '
        'Family2Label
        '
        Me.Family2Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Family2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Family2Label.Cfg01_ControlEnlace = Nothing
        Me.Family2Label.cfg02_TablaLectura = Nothing
        Me.Family2Label.cfg03_ColumnaLectura = Nothing
        Me.Family2Label.cfg04_ColumnaMostrar = Nothing
        Me.Family2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Family2Label.Location = New System.Drawing.Point(245, 47)
        Me.Family2Label.Name = "CAFam2"
        Me.Family2Label.Size = New System.Drawing.Size(296, 22)
        Me.Family2Label.TabIndex = 446
        Me.Family2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Family2Label.UseMnemonic = False
        '
        'Family2SearchButton
        '
        Me.Family2SearchButton.CausesValidation = False
        Me.Family2SearchButton.Cfg01_ControlEnlace = Nothing
        Me.Family2SearchButton.Cfg02_TablaSQL = Nothing
        Me.Family2SearchButton.Cfg03_ColumnasSQL = "*"
        Me.Family2SearchButton.Cfg04_WhereSQL = ""
        Me.Family2SearchButton.Cfg05_OrderBySQL = ""
        Me.Family2SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.Family2SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Family2SearchButton.Location = New System.Drawing.Point(214, 47)
        Me.Family2SearchButton.Name = "FamBuscar2"
        Me.Family2SearchButton.Size = New System.Drawing.Size(25, 22)
        Me.Family2SearchButton.TabIndex = 447
        Me.Family2SearchButton.TabStop = False
        Me.Family2SearchButton.Text = "..."
        Me.Family2SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Family2SearchButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SeparatorEditor)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.PathLabel)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.PathBrowseButton)
        Me.Panel1.Controls.Add(Me.Family2SearchButton)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Family2Label)
        Me.Panel1.Controls.Add(Me.Family1Label)
        Me.Panel1.Controls.Add(Me.Family2Editor)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Family1Editor)
        Me.Panel1.Controls.Add(Me.Family1SearchButton)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(679, 166)
        Me.Panel1.TabIndex = 471
        '
        'SeparatorEditor
        '
        Me.SeparatorEditor.Location = New System.Drawing.Point(136, 118)
        Me.SeparatorEditor.Name = "CampoSepa"
        Me.SeparatorEditor.Size = New System.Drawing.Size(40, 27)
        Me.SeparatorEditor.TabIndex = 488
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 124)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 15)
        Me.Label11.TabIndex = 487
        Me.Label11.Text = "Carácter Separador"
        '
        'ExportFamiliesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(695, 293)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportarFamilias"
        Me.Text = "EXPORTACIÓN DE FAMILIAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.Family1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Family2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExportingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PathBrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Family1Label As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Family1Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Family1SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Family2Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Family2Label As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Family2SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SeparatorEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
