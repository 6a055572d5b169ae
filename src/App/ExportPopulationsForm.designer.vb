<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportPopulationsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExportDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExportingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ToPostalCodeEditor = New CapaUtil.TellaNoEditorTexto()
        Me.FromPostalCodeEditor = New CapaUtil.TellaNoEditorTexto()
        Me.PathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.PathBrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.FromPostalLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FromPostalSearch = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToPostalLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ToPostalSearch = New CapaUtil.TellaNoBotonBuscador()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SeparatorEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ToPostalCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromPostalCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 196)
        Me.PanelPie.Size = New System.Drawing.Size(691, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ExportingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(691, 265)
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
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(502, 14)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = Appearance1
        Me.ExportButton.Size = New System.Drawing.Size(146, 38)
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
        Me.ExitButton.Location = New System.Drawing.Point(41, 14)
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
        Me.HelpButton.Location = New System.Drawing.Point(271, 14)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(146, 38)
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
        Appearance4.BorderColor3DBase = System.Drawing.Color.Red
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ExportingLabel.Appearance = Appearance4
        Me.ExportingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.ExportingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ExportingLabel.Location = New System.Drawing.Point(9, 163)
        Me.ExportingLabel.Name = "lblEnvio"
        Me.ExportingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExportingLabel.Size = New System.Drawing.Size(679, 30)
        Me.ExportingLabel.TabIndex = 482
        Me.ExportingLabel.Text = "EXPORTANDO . . ."
        Me.ExportingLabel.Visible = False
        '
        'ToPostalCodeEditor
        '
        Me.ToPostalCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToPostalCodeEditor.Location = New System.Drawing.Point(135, 49)
        Me.ToPostalCodeEditor.Name = "UMPob2"
        Me.ToPostalCodeEditor.Size = New System.Drawing.Size(74, 22)
        Me.ToPostalCodeEditor.TabIndex = 477
        '
        'FromPostalCodeEditor
        '
        Me.FromPostalCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FromPostalCodeEditor.Location = New System.Drawing.Point(135, 16)
        Me.FromPostalCodeEditor.Name = "UMPob1"
        Me.FromPostalCodeEditor.Size = New System.Drawing.Size(74, 22)
        Me.FromPostalCodeEditor.TabIndex = 476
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
        Me.PathLabel.Location = New System.Drawing.Point(135, 85)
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
        Me.PathBrowseButton.Location = New System.Drawing.Point(624, 85)
        Me.PathBrowseButton.Name = "btnRuta"
        Me.PathBrowseButton.Size = New System.Drawing.Size(39, 19)
        Me.PathBrowseButton.TabIndex = 474
        Me.PathBrowseButton.TabStop = False
        Me.PathBrowseButton.Text = ". . ."
        Me.PathBrowseButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(15, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Exportación"
        '
        'FromPostalLabel
        '
        Me.FromPostalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FromPostalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FromPostalLabel.Cfg01_ControlEnlace = Nothing
        Me.FromPostalLabel.cfg02_TablaLectura = Nothing
        Me.FromPostalLabel.cfg03_ColumnaLectura = Nothing
        Me.FromPostalLabel.cfg04_ColumnaMostrar = Nothing
        Me.FromPostalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FromPostalLabel.Location = New System.Drawing.Point(246, 16)
        Me.FromPostalLabel.Name = "CAPob1"
        Me.FromPostalLabel.Size = New System.Drawing.Size(372, 22)
        Me.FromPostalLabel.TabIndex = 442
        Me.FromPostalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FromPostalLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "Del Código Postal"
        '
        'FromPostalSearch
        '
        Me.FromPostalSearch.CausesValidation = False
        Me.FromPostalSearch.Cfg01_ControlEnlace = Nothing
        Me.FromPostalSearch.Cfg02_TablaSQL = Nothing
        Me.FromPostalSearch.Cfg03_ColumnasSQL = "*"
        Me.FromPostalSearch.Cfg04_WhereSQL = ""
        Me.FromPostalSearch.Cfg05_OrderBySQL = ""
        Me.FromPostalSearch.Cfg06_Enlazado_A_Clave = False
        Me.FromPostalSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromPostalSearch.Location = New System.Drawing.Point(215, 16)
        Me.FromPostalSearch.Name = "PobBuscar1"
        Me.FromPostalSearch.Size = New System.Drawing.Size(25, 22)
        Me.FromPostalSearch.TabIndex = 443
        Me.FromPostalSearch.TabStop = False
        Me.FromPostalSearch.Text = "..."
        Me.FromPostalSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FromPostalSearch.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "Al Código Postal"
        '
        'ToPostalLabel
        '
        Me.ToPostalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToPostalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToPostalLabel.Cfg01_ControlEnlace = Nothing
        Me.ToPostalLabel.cfg02_TablaLectura = Nothing
        Me.ToPostalLabel.cfg03_ColumnaLectura = Nothing
        Me.ToPostalLabel.cfg04_ColumnaMostrar = Nothing
        Me.ToPostalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToPostalLabel.Location = New System.Drawing.Point(246, 49)
        Me.ToPostalLabel.Name = "CAPob2"
        Me.ToPostalLabel.Size = New System.Drawing.Size(372, 22)
        Me.ToPostalLabel.TabIndex = 446
        Me.ToPostalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToPostalLabel.UseMnemonic = False
        '
        'ToPostalSearch
        '
        Me.ToPostalSearch.CausesValidation = False
        Me.ToPostalSearch.Cfg01_ControlEnlace = Nothing
        Me.ToPostalSearch.Cfg02_TablaSQL = Nothing
        Me.ToPostalSearch.Cfg03_ColumnasSQL = "*"
        Me.ToPostalSearch.Cfg04_WhereSQL = ""
        Me.ToPostalSearch.Cfg05_OrderBySQL = ""
        Me.ToPostalSearch.Cfg06_Enlazado_A_Clave = False
        Me.ToPostalSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToPostalSearch.Location = New System.Drawing.Point(215, 49)
        Me.ToPostalSearch.Name = "PobBuscar2"
        Me.ToPostalSearch.Size = New System.Drawing.Size(25, 22)
        Me.ToPostalSearch.TabIndex = 447
        Me.ToPostalSearch.TabStop = False
        Me.ToPostalSearch.Text = "..."
        Me.ToPostalSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToPostalSearch.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SeparatorEditor)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.ToPostalCodeEditor)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.FromPostalCodeEditor)
        Me.Panel1.Controls.Add(Me.ToPostalSearch)
        Me.Panel1.Controls.Add(Me.PathLabel)
        Me.Panel1.Controls.Add(Me.ToPostalLabel)
        Me.Panel1.Controls.Add(Me.PathBrowseButton)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.FromPostalSearch)
        Me.Panel1.Controls.Add(Me.FromPostalLabel)
        Me.Panel1.Location = New System.Drawing.Point(6, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(679, 150)
        Me.Panel1.TabIndex = 483
        '
        'SeparatorEditor
        '
        Me.SeparatorEditor.Location = New System.Drawing.Point(135, 115)
        Me.SeparatorEditor.Name = "CampoSepa"
        Me.SeparatorEditor.Size = New System.Drawing.Size(40, 27)
        Me.SeparatorEditor.TabIndex = 496
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(15, 121)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 15)
        Me.Label11.TabIndex = 495
        Me.Label11.Text = "Carácter Separador"
        '
        'ExportPopulationsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(691, 265)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportarPoblaciones"
        Me.Text = "EXPORTACIÓN DE POBLACIONES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ToPostalCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromPostalCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExportDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExportingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PathBrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents FromPostalLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FromPostalSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToPostalLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ToPostalSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ToPostalCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents FromPostalCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SeparatorEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label11 As System.Windows.Forms.Label

End Class
