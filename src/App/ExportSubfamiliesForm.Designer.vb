<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportSubfamiliesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.PathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.PathBrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SubfamilyOneLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SubfamilyOneEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.SubfamilyOneSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SubfamilyTwoEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.SubfamilyTwoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SubfamilyTwoSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ExportFolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SeparatorField = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.SubfamilyOneEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyTwoEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SeparatorField, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 230)
        Me.PanelPie.Size = New System.Drawing.Size(690, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.SendingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(690, 299)
        Me.PanelPpal.Controls.SetChildIndex(Me.SendingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = Appearance6
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(502, 14)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = Appearance6
        Me.ExportButton.Size = New System.Drawing.Size(146, 39)
        Me.ExportButton.TabIndex = 70
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance16
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(42, 14)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance16
        Me.ExitButton.Size = New System.Drawing.Size(146, 39)
        Me.ExitButton.TabIndex = 69
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance10
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(271, 14)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance10
        Me.HelpButton.Size = New System.Drawing.Size(146, 39)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SendingLabel
        '
        Appearance25.BackColor = System.Drawing.Color.Black
        Appearance25.BackColor2 = System.Drawing.Color.Black
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance25.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.BorderColor = System.Drawing.Color.Transparent
        Appearance25.BorderColor3DBase = System.Drawing.Color.Red
        Appearance25.FontData.BoldAsString = "True"
        Appearance25.FontData.Name = "Arial"
        Appearance25.FontData.SizeInPoints = 12.0!
        Appearance25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance25.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance25.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SendingLabel.Appearance = Appearance25
        Me.SendingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Etched
        Me.SendingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SendingLabel.Location = New System.Drawing.Point(4, 185)
        Me.SendingLabel.Name = "lblEnvio"
        Me.SendingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendingLabel.Size = New System.Drawing.Size(679, 42)
        Me.SendingLabel.TabIndex = 473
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
        Me.PathLabel.Location = New System.Drawing.Point(134, 91)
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
        Me.PathBrowseButton.Location = New System.Drawing.Point(623, 91)
        Me.PathBrowseButton.Name = "btnRuta"
        Me.PathBrowseButton.Size = New System.Drawing.Size(39, 20)
        Me.PathBrowseButton.TabIndex = 474
        Me.PathBrowseButton.TabStop = False
        Me.PathBrowseButton.Text = ". . ."
        Me.PathBrowseButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 94)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Exportación"
        '
        'SubfamilyOneLabel
        '
        Me.SubfamilyOneLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyOneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyOneLabel.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyOneLabel.cfg02_TablaLectura = Nothing
        Me.SubfamilyOneLabel.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyOneLabel.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyOneLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyOneLabel.Location = New System.Drawing.Point(243, 20)
        Me.SubfamilyOneLabel.Name = "CASub1"
        Me.SubfamilyOneLabel.Size = New System.Drawing.Size(320, 21)
        Me.SubfamilyOneLabel.TabIndex = 442
        Me.SubfamilyOneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubfamilyOneLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "De la Subfamilia"
        '
        'SubfamilyOneEditor
        '
        Me.SubfamilyOneEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyOneEditor.Location = New System.Drawing.Point(134, 20)
        Me.SubfamilyOneEditor.Name = "UMSub1"
        Me.SubfamilyOneEditor.Size = New System.Drawing.Size(72, 22)
        Me.SubfamilyOneEditor.TabIndex = 441
        Me.SubfamilyOneEditor.Value = Nothing
        '
        'SubfamilyOneSearchButton
        '
        Me.SubfamilyOneSearchButton.CausesValidation = False
        Me.SubfamilyOneSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyOneSearchButton.Cfg02_TablaSQL = Nothing
        Me.SubfamilyOneSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SubfamilyOneSearchButton.Cfg04_WhereSQL = ""
        Me.SubfamilyOneSearchButton.Cfg05_OrderBySQL = ""
        Me.SubfamilyOneSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilyOneSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyOneSearchButton.Location = New System.Drawing.Point(212, 20)
        Me.SubfamilyOneSearchButton.Name = "SubBuscar1"
        Me.SubfamilyOneSearchButton.Size = New System.Drawing.Size(25, 21)
        Me.SubfamilyOneSearchButton.TabIndex = 443
        Me.SubfamilyOneSearchButton.TabStop = False
        Me.SubfamilyOneSearchButton.Text = "..."
        Me.SubfamilyOneSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilyOneSearchButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "A la Subfamilia"
        '
        'SubfamilyTwoEditor
        '
        Me.SubfamilyTwoEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyTwoEditor.Location = New System.Drawing.Point(134, 54)
        Me.SubfamilyTwoEditor.Name = "UMSub2"
        Me.SubfamilyTwoEditor.Size = New System.Drawing.Size(72, 22)
        Me.SubfamilyTwoEditor.TabIndex = 445
        Me.SubfamilyTwoEditor.Value = Nothing
        '
        'SubfamilyTwoLabel
        '
        Me.SubfamilyTwoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyTwoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyTwoLabel.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyTwoLabel.cfg02_TablaLectura = Nothing
        Me.SubfamilyTwoLabel.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyTwoLabel.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyTwoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyTwoLabel.Location = New System.Drawing.Point(243, 54)
        Me.SubfamilyTwoLabel.Name = "CASub2"
        Me.SubfamilyTwoLabel.Size = New System.Drawing.Size(320, 21)
        Me.SubfamilyTwoLabel.TabIndex = 446
        Me.SubfamilyTwoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubfamilyTwoLabel.UseMnemonic = False
        '
        'SubfamilyTwoSearchButton
        '
        Me.SubfamilyTwoSearchButton.CausesValidation = False
        Me.SubfamilyTwoSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyTwoSearchButton.Cfg02_TablaSQL = Nothing
        Me.SubfamilyTwoSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SubfamilyTwoSearchButton.Cfg04_WhereSQL = ""
        Me.SubfamilyTwoSearchButton.Cfg05_OrderBySQL = ""
        Me.SubfamilyTwoSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilyTwoSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyTwoSearchButton.Location = New System.Drawing.Point(212, 54)
        Me.SubfamilyTwoSearchButton.Name = "SubBuscar2"
        Me.SubfamilyTwoSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.SubfamilyTwoSearchButton.TabIndex = 447
        Me.SubfamilyTwoSearchButton.TabStop = False
        Me.SubfamilyTwoSearchButton.Text = "..."
        Me.SubfamilyTwoSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilyTwoSearchButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SeparatorField)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.PathLabel)
        Me.Panel1.Controls.Add(Me.SubfamilyOneSearchButton)
        Me.Panel1.Controls.Add(Me.PathBrowseButton)
        Me.Panel1.Controls.Add(Me.SubfamilyTwoSearchButton)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.SubfamilyTwoLabel)
        Me.Panel1.Controls.Add(Me.SubfamilyOneLabel)
        Me.Panel1.Controls.Add(Me.SubfamilyTwoEditor)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.SubfamilyOneEditor)
        Me.Panel1.Location = New System.Drawing.Point(6, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(677, 162)
        Me.Panel1.TabIndex = 474
        '
        'SeparatorField
        '
        Me.SeparatorField.Location = New System.Drawing.Point(134, 122)
        Me.SeparatorField.Name = "CampoSepa"
        Me.SeparatorField.Size = New System.Drawing.Size(40, 27)
        Me.SeparatorField.TabIndex = 490
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 15)
        Me.Label11.TabIndex = 489
        Me.Label11.Text = "Carácter Separador"
        '
        'ExportSubfamiliesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 299)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportarSubfamilias"
        Me.Text = "EXPORTACIÓN DE SUBFAMILIAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.SubfamilyOneEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyTwoEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SeparatorField, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PathBrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As Label
    Friend WithEvents SubfamilyOneLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As Label
    Friend WithEvents SubfamilyOneEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SubfamilyOneSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label3 As Label
    Friend WithEvents SubfamilyTwoEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SubfamilyTwoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyTwoSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ExportFolderDialog As FolderBrowserDialog
    Friend WithEvents Panel1 As Panel
    Friend WithEvents SeparatorField As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label11 As Label
End Class
