<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportDepartmentsForm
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
        Me.PathBrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.FromDepartmentLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FromDepartmentNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.FromDepartmentSearch = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToDepartmentNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.ToDepartmentLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ToDepartmentSearch = New CapaUtil.TellaNoBotonBuscador()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SeparatorEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.FromDepartmentNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToDepartmentNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 231)
        Me.PanelPie.Size = New System.Drawing.Size(688, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.SendingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(688, 300)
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
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(518, 12)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = Appearance1
        Me.ExportButton.Size = New System.Drawing.Size(146, 42)
        Me.ExportButton.TabIndex = 70
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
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
        Me.ExitButton.Location = New System.Drawing.Point(22, 12)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(146, 42)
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
        Me.HelpButton.Location = New System.Drawing.Point(270, 12)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(146, 42)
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
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderColor = System.Drawing.Color.Navy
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
        Me.SendingLabel.Location = New System.Drawing.Point(7, 183)
        Me.SendingLabel.Name = "lblEnvio"
        Me.SendingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendingLabel.Size = New System.Drawing.Size(678, 42)
        Me.SendingLabel.TabIndex = 476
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
        Me.PathLabel.Location = New System.Drawing.Point(139, 96)
        Me.PathLabel.Name = "lblRuta"
        Me.PathLabel.Size = New System.Drawing.Size(483, 21)
        Me.PathLabel.TabIndex = 475
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PathLabel.UseMnemonic = False
        '
        'PathBrowseButton
        '
        Me.PathBrowseButton.CausesValidation = False
        Me.PathBrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PathBrowseButton.Location = New System.Drawing.Point(628, 96)
        Me.PathBrowseButton.Name = "btnRuta"
        Me.PathBrowseButton.Size = New System.Drawing.Size(43, 21)
        Me.PathBrowseButton.TabIndex = 474
        Me.PathBrowseButton.TabStop = False
        Me.PathBrowseButton.Text = ". . ."
        Me.PathBrowseButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(17, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Exportación"
        '
        'FromDepartmentLabel
        '
        Me.FromDepartmentLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FromDepartmentLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FromDepartmentLabel.Cfg01_ControlEnlace = Nothing
        Me.FromDepartmentLabel.cfg02_TablaLectura = Nothing
        Me.FromDepartmentLabel.cfg03_ColumnaLectura = Nothing
        Me.FromDepartmentLabel.cfg04_ColumnaMostrar = Nothing
        Me.FromDepartmentLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FromDepartmentLabel.Location = New System.Drawing.Point(248, 23)
        Me.FromDepartmentLabel.Name = "CADep1"
        Me.FromDepartmentLabel.Size = New System.Drawing.Size(372, 22)
        Me.FromDepartmentLabel.TabIndex = 442
        Me.FromDepartmentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FromDepartmentLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "Del Departamento"
        '
        'FromDepartmentNumeric
        '
        Me.FromDepartmentNumeric.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FromDepartmentNumeric.Location = New System.Drawing.Point(139, 23)
        Me.FromDepartmentNumeric.Name = "UMDep1"
        Me.FromDepartmentNumeric.Size = New System.Drawing.Size(72, 22)
        Me.FromDepartmentNumeric.TabIndex = 441
        Me.FromDepartmentNumeric.Value = Nothing
        '
        'FromDepartmentSearch
        '
        Me.FromDepartmentSearch.CausesValidation = False
        Me.FromDepartmentSearch.Cfg01_ControlEnlace = Nothing
        Me.FromDepartmentSearch.Cfg02_TablaSQL = Nothing
        Me.FromDepartmentSearch.Cfg03_ColumnasSQL = "*"
        Me.FromDepartmentSearch.Cfg04_WhereSQL = ""
        Me.FromDepartmentSearch.Cfg05_OrderBySQL = ""
        Me.FromDepartmentSearch.Cfg06_Enlazado_A_Clave = False
        Me.FromDepartmentSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromDepartmentSearch.Location = New System.Drawing.Point(217, 23)
        Me.FromDepartmentSearch.Name = "DepBuscar1"
        Me.FromDepartmentSearch.Size = New System.Drawing.Size(25, 21)
        Me.FromDepartmentSearch.TabIndex = 443
        Me.FromDepartmentSearch.TabStop = False
        Me.FromDepartmentSearch.Text = "..."
        Me.FromDepartmentSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FromDepartmentSearch.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "Al Departamento"
        '
        'ToDepartmentNumeric
        '
        Me.ToDepartmentNumeric.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToDepartmentNumeric.Location = New System.Drawing.Point(139, 57)
        Me.ToDepartmentNumeric.Name = "UMDep2"
        Me.ToDepartmentNumeric.Size = New System.Drawing.Size(72, 22)
        Me.ToDepartmentNumeric.TabIndex = 445
        Me.ToDepartmentNumeric.Value = Nothing
        '
        'ToDepartmentLabel
        '
        Me.ToDepartmentLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToDepartmentLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToDepartmentLabel.Cfg01_ControlEnlace = Nothing
        Me.ToDepartmentLabel.cfg02_TablaLectura = Nothing
        Me.ToDepartmentLabel.cfg03_ColumnaLectura = Nothing
        Me.ToDepartmentLabel.cfg04_ColumnaMostrar = Nothing
        Me.ToDepartmentLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToDepartmentLabel.Location = New System.Drawing.Point(248, 57)
        Me.ToDepartmentLabel.Name = "CADep2"
        Me.ToDepartmentLabel.Size = New System.Drawing.Size(372, 22)
        Me.ToDepartmentLabel.TabIndex = 446
        Me.ToDepartmentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToDepartmentLabel.UseMnemonic = False
        '
        'ToDepartmentSearch
        '
        Me.ToDepartmentSearch.CausesValidation = False
        Me.ToDepartmentSearch.Cfg01_ControlEnlace = Nothing
        Me.ToDepartmentSearch.Cfg02_TablaSQL = Nothing
        Me.ToDepartmentSearch.Cfg03_ColumnasSQL = "*"
        Me.ToDepartmentSearch.Cfg04_WhereSQL = ""
        Me.ToDepartmentSearch.Cfg05_OrderBySQL = ""
        Me.ToDepartmentSearch.Cfg06_Enlazado_A_Clave = False
        Me.ToDepartmentSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToDepartmentSearch.Location = New System.Drawing.Point(217, 57)
        Me.ToDepartmentSearch.Name = "DepBuscar2"
        Me.ToDepartmentSearch.Size = New System.Drawing.Size(25, 22)
        Me.ToDepartmentSearch.TabIndex = 447
        Me.ToDepartmentSearch.TabStop = False
        Me.ToDepartmentSearch.Text = "..."
        Me.ToDepartmentSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToDepartmentSearch.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SeparatorEditor)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.PathLabel)
        Me.Panel1.Controls.Add(Me.FromDepartmentLabel)
        Me.Panel1.Controls.Add(Me.PathBrowseButton)
        Me.Panel1.Controls.Add(Me.ToDepartmentSearch)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.ToDepartmentLabel)
        Me.Panel1.Controls.Add(Me.ToDepartmentNumeric)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.FromDepartmentNumeric)
        Me.Panel1.Controls.Add(Me.FromDepartmentSearch)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(678, 172)
        Me.Panel1.TabIndex = 477
        '
        'SeparatorEditor
        '
        Me.SeparatorEditor.Location = New System.Drawing.Point(139, 129)
        Me.SeparatorEditor.Name = "CampoSepa"
        Me.SeparatorEditor.Size = New System.Drawing.Size(40, 27)
        Me.SeparatorEditor.TabIndex = 492
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(20, 135)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 15)
        Me.Label11.TabIndex = 491
        Me.Label11.Text = "Carácter Separador"
        '
        'ExportDepartmentsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 300)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportarDepartamentos"
        Me.Text = "EXPORTACIÓN DE DEPARTAMENTOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.FromDepartmentNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToDepartmentNumeric, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents PathBrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents FromDepartmentLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FromDepartmentNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FromDepartmentSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToDepartmentNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ToDepartmentLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ToDepartmentSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SeparatorEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label11 As System.Windows.Forms.Label

End Class
