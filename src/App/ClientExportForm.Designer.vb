<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExportingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.PathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.PathBrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.FromClientNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FromClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FromClientSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ToClientNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ToClientSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SeparatorEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.FromClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelPie.Size = New System.Drawing.Size(683, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ExportingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(683, 280)
        Me.PanelPpal.Controls.SetChildIndex(Me.ExportingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'btnExportar
        '
        Me.ExportButton.Appearance = Appearance1
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(493, 13)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = Appearance1
        Me.ExportButton.Size = New System.Drawing.Size(146, 41)
        Me.ExportButton.TabIndex = 70
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'btnSalir
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(45, 13)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(146, 41)
        Me.ExitButton.TabIndex = 69
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'btnAyuda
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(269, 13)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(146, 41)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'lblEnvio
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
        Me.ExportingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ExportingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ExportingLabel.Location = New System.Drawing.Point(3, 166)
        Me.ExportingLabel.Name = "lblEnvio"
        Me.ExportingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExportingLabel.Size = New System.Drawing.Size(672, 42)
        Me.ExportingLabel.TabIndex = 473
        Me.ExportingLabel.Text = "EXPORTANDO . . ."
        Me.ExportingLabel.Visible = False
        '
        'lblRuta
        '
        Me.PathLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathLabel.Cfg01_ControlEnlace = Nothing
        Me.PathLabel.cfg02_TablaLectura = Nothing
        Me.PathLabel.cfg03_ColumnaLectura = Nothing
        Me.PathLabel.cfg04_ColumnaMostrar = Nothing
        Me.PathLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.Location = New System.Drawing.Point(132, 80)
        Me.PathLabel.Name = "lblRuta"
        Me.PathLabel.Size = New System.Drawing.Size(483, 21)
        Me.PathLabel.TabIndex = 475
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PathLabel.UseMnemonic = False
        '
        'btnRuta
        '
        Me.PathBrowseButton.CausesValidation = False
        Me.PathBrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PathBrowseButton.Location = New System.Drawing.Point(621, 80)
        Me.PathBrowseButton.Name = "btnRuta"
        Me.PathBrowseButton.Size = New System.Drawing.Size(45, 21)
        Me.PathBrowseButton.TabIndex = 474
        Me.PathBrowseButton.TabStop = False
        Me.PathBrowseButton.Text = ". . ."
        Me.PathBrowseButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Exportación"
        '
        'CACli1
        '
        Me.FromClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FromClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FromClientNameLabel.Cfg01_ControlEnlace = Nothing
        Me.FromClientNameLabel.cfg02_TablaLectura = Nothing
        Me.FromClientNameLabel.cfg03_ColumnaLectura = Nothing
        Me.FromClientNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.FromClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FromClientNameLabel.Location = New System.Drawing.Point(241, 15)
        Me.FromClientNameLabel.Name = "CACli1"
        Me.FromClientNameLabel.Size = New System.Drawing.Size(374, 22)
        Me.FromClientNameLabel.TabIndex = 442
        Me.FromClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FromClientNameLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "Del Cliente"
        '
        'UMCli1
        '
        Me.FromClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FromClientEditor.Location = New System.Drawing.Point(132, 15)
        Me.FromClientEditor.Name = "UMCli1"
        Me.FromClientEditor.Size = New System.Drawing.Size(72, 22)
        Me.FromClientEditor.TabIndex = 441
        Me.FromClientEditor.Value = Nothing
        '
        'CliBuscar1
        '
        Me.FromClientSearchButton.CausesValidation = False
        Me.FromClientSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FromClientSearchButton.Cfg02_TablaSQL = Nothing
        Me.FromClientSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FromClientSearchButton.Cfg04_WhereSQL = ""
        Me.FromClientSearchButton.Cfg05_OrderBySQL = ""
        Me.FromClientSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FromClientSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromClientSearchButton.Location = New System.Drawing.Point(210, 15)
        Me.FromClientSearchButton.Name = "CliBuscar1"
        Me.FromClientSearchButton.Size = New System.Drawing.Size(25, 21)
        Me.FromClientSearchButton.TabIndex = 443
        Me.FromClientSearchButton.TabStop = False
        Me.FromClientSearchButton.Text = "..."
        Me.FromClientSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FromClientSearchButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "Al Cliente"
        '
        'UMCli2
        '
        Me.ToClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToClientEditor.Location = New System.Drawing.Point(132, 47)
        Me.ToClientEditor.Name = "UMCli2"
        Me.ToClientEditor.Size = New System.Drawing.Size(72, 22)
        Me.ToClientEditor.TabIndex = 445
        Me.ToClientEditor.Value = Nothing
        '
        'CACli2
        '
        Me.ToClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToClientNameLabel.Cfg01_ControlEnlace = Nothing
        Me.ToClientNameLabel.cfg02_TablaLectura = Nothing
        Me.ToClientNameLabel.cfg03_ColumnaLectura = Nothing
        Me.ToClientNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.ToClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToClientNameLabel.Location = New System.Drawing.Point(241, 47)
        Me.ToClientNameLabel.Name = "CACli2"
        Me.ToClientNameLabel.Size = New System.Drawing.Size(374, 22)
        Me.ToClientNameLabel.TabIndex = 446
        Me.ToClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToClientNameLabel.UseMnemonic = False
        '
        'CliBuscar2
        '
        Me.ToClientSearchButton.CausesValidation = False
        Me.ToClientSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ToClientSearchButton.Cfg02_TablaSQL = Nothing
        Me.ToClientSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ToClientSearchButton.Cfg04_WhereSQL = ""
        Me.ToClientSearchButton.Cfg05_OrderBySQL = ""
        Me.ToClientSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ToClientSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToClientSearchButton.Location = New System.Drawing.Point(210, 47)
        Me.ToClientSearchButton.Name = "CliBuscar2"
        Me.ToClientSearchButton.Size = New System.Drawing.Size(25, 21)
        Me.ToClientSearchButton.TabIndex = 447
        Me.ToClientSearchButton.TabStop = False
        Me.ToClientSearchButton.Text = "..."
        Me.ToClientSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToClientSearchButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SeparatorEditor)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.PathLabel)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.PathBrowseButton)
        Me.Panel1.Controls.Add(Me.ToClientSearchButton)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.ToClientNameLabel)
        Me.Panel1.Controls.Add(Me.FromClientNameLabel)
        Me.Panel1.Controls.Add(Me.ToClientEditor)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.FromClientEditor)
        Me.Panel1.Controls.Add(Me.FromClientSearchButton)
        Me.Panel1.Location = New System.Drawing.Point(5, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(672, 152)
        Me.Panel1.TabIndex = 474
        '
        'CampoSepa
        '
        Me.SeparatorEditor.Location = New System.Drawing.Point(132, 113)
        Me.SeparatorEditor.Name = "CampoSepa"
        Me.SeparatorEditor.Size = New System.Drawing.Size(40, 27)
        Me.SeparatorEditor.TabIndex = 498
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 119)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 15)
        Me.Label11.TabIndex = 497
        Me.Label11.Text = "Carácter Separador"
        '
        'FormExportarClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 280)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportarClientes"
        Me.Text = "EXPORTACIÓN DE CLIENTES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.FromClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExportingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PathBrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents FromClientNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FromClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FromClientSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ToClientNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ToClientSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SeparatorEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
