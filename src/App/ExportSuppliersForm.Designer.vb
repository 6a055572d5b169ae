<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportSuppliersForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExportingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.PathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.PathBrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.FromSupplierLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FromSupplierEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FromSupplierSearch = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToSupplierEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ToSupplierLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ToSupplierSearch = New CapaUtil.TellaNoBotonBuscador()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SeparatorEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.FromSupplierEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToSupplierEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 233)
        Me.PanelPie.Size = New System.Drawing.Size(689, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ExportingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(689, 302)
        Me.PanelPpal.Controls.SetChildIndex(Me.ExportingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = Appearance2
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(501, 13)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = Appearance2
        Me.ExportButton.Size = New System.Drawing.Size(146, 41)
        Me.ExportButton.TabIndex = 70
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Atras
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(40, 13)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(146, 41)
        Me.ExitButton.TabIndex = 69
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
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
        Me.HelpButton.Location = New System.Drawing.Point(270, 13)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(146, 41)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExportingLabel
        '
        Appearance5.BackColor = System.Drawing.Color.Black
        Appearance5.BackColor2 = System.Drawing.Color.Black
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.BorderColor = System.Drawing.Color.Transparent
        Appearance5.BorderColor3DBase = System.Drawing.Color.Red
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 12.0!
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ExportingLabel.Appearance = Appearance5
        Me.ExportingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ExportingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ExportingLabel.Location = New System.Drawing.Point(6, 189)
        Me.ExportingLabel.Name = "lblEnvio"
        Me.ExportingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExportingLabel.Size = New System.Drawing.Size(679, 41)
        Me.ExportingLabel.TabIndex = 479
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
        Me.PathLabel.Location = New System.Drawing.Point(134, 94)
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
        Me.PathBrowseButton.Location = New System.Drawing.Point(623, 94)
        Me.PathBrowseButton.Name = "btnRuta"
        Me.PathBrowseButton.Size = New System.Drawing.Size(39, 21)
        Me.PathBrowseButton.TabIndex = 474
        Me.PathBrowseButton.TabStop = False
        Me.PathBrowseButton.Text = "..."
        Me.PathBrowseButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 97)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Exportación"
        '
        'FromSupplierLabel
        '
        Me.FromSupplierLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FromSupplierLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FromSupplierLabel.Cfg01_ControlEnlace = Nothing
        Me.FromSupplierLabel.cfg02_TablaLectura = Nothing
        Me.FromSupplierLabel.cfg03_ColumnaLectura = Nothing
        Me.FromSupplierLabel.cfg04_ColumnaMostrar = Nothing
        Me.FromSupplierLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FromSupplierLabel.Location = New System.Drawing.Point(245, 22)
        Me.FromSupplierLabel.Name = "CAProv1"
        Me.FromSupplierLabel.Size = New System.Drawing.Size(372, 21)
        Me.FromSupplierLabel.TabIndex = 442
        Me.FromSupplierLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FromSupplierLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "Del Proveedor"
        '
        'FromSupplierEditor
        '
        Me.FromSupplierEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FromSupplierEditor.Location = New System.Drawing.Point(136, 22)
        Me.FromSupplierEditor.Name = "UMProv1"
        Me.FromSupplierEditor.Size = New System.Drawing.Size(72, 22)
        Me.FromSupplierEditor.TabIndex = 441
        Me.FromSupplierEditor.Value = Nothing
        '
        'FromSupplierSearch
        '
        Me.FromSupplierSearch.CausesValidation = False
        Me.FromSupplierSearch.Cfg01_ControlEnlace = Nothing
        Me.FromSupplierSearch.Cfg02_TablaSQL = Nothing
        Me.FromSupplierSearch.Cfg03_ColumnasSQL = "*"
        Me.FromSupplierSearch.Cfg04_WhereSQL = ""
        Me.FromSupplierSearch.Cfg05_OrderBySQL = ""
        Me.FromSupplierSearch.Cfg06_Enlazado_A_Clave = False
        Me.FromSupplierSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromSupplierSearch.Location = New System.Drawing.Point(214, 22)
        Me.FromSupplierSearch.Name = "ProvBuscar1"
        Me.FromSupplierSearch.Size = New System.Drawing.Size(25, 22)
        Me.FromSupplierSearch.TabIndex = 443
        Me.FromSupplierSearch.TabStop = False
        Me.FromSupplierSearch.Text = "..."
        Me.FromSupplierSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FromSupplierSearch.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "Al Proveedor"
        '
        'ToSupplierEditor
        '
        Me.ToSupplierEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToSupplierEditor.Location = New System.Drawing.Point(136, 56)
        Me.ToSupplierEditor.Name = "UMProv2"
        Me.ToSupplierEditor.Size = New System.Drawing.Size(72, 22)
        Me.ToSupplierEditor.TabIndex = 445
        Me.ToSupplierEditor.Value = Nothing
        '
        'ToSupplierLabel
        '
        Me.ToSupplierLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToSupplierLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToSupplierLabel.Cfg01_ControlEnlace = Nothing
        Me.ToSupplierLabel.cfg02_TablaLectura = Nothing
        Me.ToSupplierLabel.cfg03_ColumnaLectura = Nothing
        Me.ToSupplierLabel.cfg04_ColumnaMostrar = Nothing
        Me.ToSupplierLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToSupplierLabel.Location = New System.Drawing.Point(245, 56)
        Me.ToSupplierLabel.Name = "CAProv2"
        Me.ToSupplierLabel.Size = New System.Drawing.Size(372, 22)
        Me.ToSupplierLabel.TabIndex = 446
        Me.ToSupplierLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToSupplierLabel.UseMnemonic = False
        '
        'ToSupplierSearch
        '
        Me.ToSupplierSearch.CausesValidation = False
        Me.ToSupplierSearch.Cfg01_ControlEnlace = Nothing
        Me.ToSupplierSearch.Cfg02_TablaSQL = Nothing
        Me.ToSupplierSearch.Cfg03_ColumnasSQL = "*"
        Me.ToSupplierSearch.Cfg04_WhereSQL = ""
        Me.ToSupplierSearch.Cfg05_OrderBySQL = ""
        Me.ToSupplierSearch.Cfg06_Enlazado_A_Clave = False
        Me.ToSupplierSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToSupplierSearch.Location = New System.Drawing.Point(214, 56)
        Me.ToSupplierSearch.Name = "ProvBuscar2"
        Me.ToSupplierSearch.Size = New System.Drawing.Size(25, 22)
        Me.ToSupplierSearch.TabIndex = 447
        Me.ToSupplierSearch.TabStop = False
        Me.ToSupplierSearch.Text = "..."
        Me.ToSupplierSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToSupplierSearch.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SeparatorEditor)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.PathLabel)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.PathBrowseButton)
        Me.Panel1.Controls.Add(Me.ToSupplierSearch)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.ToSupplierLabel)
        Me.Panel1.Controls.Add(Me.FromSupplierLabel)
        Me.Panel1.Controls.Add(Me.ToSupplierEditor)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.FromSupplierEditor)
        Me.Panel1.Controls.Add(Me.FromSupplierSearch)
        Me.Panel1.Location = New System.Drawing.Point(6, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(677, 168)
        Me.Panel1.TabIndex = 480
        '
        'SeparatorEditor
        '
        Me.SeparatorEditor.Location = New System.Drawing.Point(134, 129)
        Me.SeparatorEditor.Name = "CampoSepa"
        Me.SeparatorEditor.Size = New System.Drawing.Size(40, 27)
        Me.SeparatorEditor.TabIndex = 494
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(15, 135)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 15)
        Me.Label11.TabIndex = 493
        Me.Label11.Text = "Carácter Separador"
        '
        'FormExportarProveedores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(689, 302)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportarProveedores"
        Me.Text = "EXPORTACIÓN DE PROVEEDORES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.FromSupplierEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToSupplierEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExportingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PathBrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As Label
    Friend WithEvents FromSupplierLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As Label
    Friend WithEvents FromSupplierEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FromSupplierSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label3 As Label
    Friend WithEvents ToSupplierEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ToSupplierLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ToSupplierSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Panel1 As Panel
    Friend WithEvents SeparatorEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label11 As Label
End Class
