<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientExportForm2
#Region "Windows Form Designer generated code"

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.RoutePathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.RouteBrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ClientLinkLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FromClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FromClientSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToClientEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ToClientLinkLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ToClientSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.RouteFolderDialog = New System.Windows.Forms.FolderBrowserDialog()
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
        Me.PanelPie.Location = New System.Drawing.Point(0, 234)
        Me.PanelPie.Size = New System.Drawing.Size(687, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.SendingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(687, 303)
        Me.PanelPpal.Controls.SetChildIndex(Me.SendingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = Appearance5
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(508, 13)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = Appearance5
        Me.ExportButton.Size = New System.Drawing.Size(146, 40)
        Me.ExportButton.TabIndex = 70
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance11
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(31, 13)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance11
        Me.ExitButton.Size = New System.Drawing.Size(146, 40)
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
        Me.HelpButton.Location = New System.Drawing.Point(253, 13)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance10
        Me.HelpButton.Size = New System.Drawing.Size(146, 40)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SendingLabel
        '
        Appearance6.BackColor = System.Drawing.Color.Black
        Appearance6.BackColor2 = System.Drawing.Color.Black
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance6.BorderColor = System.Drawing.Color.Transparent
        Appearance6.BorderColor3DBase = System.Drawing.Color.Red
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 12.0!
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SendingLabel.Appearance = Appearance6
        Me.SendingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SendingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.SendingLabel.Location = New System.Drawing.Point(5, 189)
        Me.SendingLabel.Name = "lblEnvio"
        Me.SendingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendingLabel.Size = New System.Drawing.Size(677, 42)
        Me.SendingLabel.TabIndex = 476
        Me.SendingLabel.Text = "EXPORTANDO . . ."
        Me.SendingLabel.Visible = False
        '
        'RoutePathLabel
        '
        Me.RoutePathLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RoutePathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoutePathLabel.Cfg01_ControlEnlace = Nothing
        Me.RoutePathLabel.cfg02_TablaLectura = Nothing
        Me.RoutePathLabel.cfg03_ColumnaLectura = Nothing
        Me.RoutePathLabel.cfg04_ColumnaMostrar = Nothing
        Me.RoutePathLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoutePathLabel.Location = New System.Drawing.Point(139, 99)
        Me.RoutePathLabel.Name = "lblRuta"
        Me.RoutePathLabel.Size = New System.Drawing.Size(483, 27)
        Me.RoutePathLabel.TabIndex = 475
        Me.RoutePathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RoutePathLabel.UseMnemonic = False
        '
        'RouteBrowseButton
        '
        Me.RouteBrowseButton.CausesValidation = False
        Me.RouteBrowseButton.Location = New System.Drawing.Point(628, 99)
        Me.RouteBrowseButton.Name = "btnRuta"
        Me.RouteBrowseButton.Size = New System.Drawing.Size(30, 27)
        Me.RouteBrowseButton.TabIndex = 474
        Me.RouteBrowseButton.TabStop = False
        Me.RouteBrowseButton.Text = "..."
        Me.RouteBrowseButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(19, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Exportación"
        '
        'ClientLinkLabel1
        '
        Me.ClientLinkLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientLinkLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientLinkLabel1.Cfg01_ControlEnlace = Nothing
        Me.ClientLinkLabel1.cfg02_TablaLectura = Nothing
        Me.ClientLinkLabel1.cfg03_ColumnaLectura = Nothing
        Me.ClientLinkLabel1.cfg04_ColumnaMostrar = Nothing
        Me.ClientLinkLabel1.Location = New System.Drawing.Point(248, 30)
        Me.ClientLinkLabel1.Name = "CACli1"
        Me.ClientLinkLabel1.Size = New System.Drawing.Size(210, 27)
        Me.ClientLinkLabel1.TabIndex = 442
        Me.ClientLinkLabel1.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(22, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "Del Cliente"
        '
        'FromClientEditor
        '
        Me.FromClientEditor.Location = New System.Drawing.Point(139, 30)
        Me.FromClientEditor.Name = "UMCli1"
        Me.FromClientEditor.Size = New System.Drawing.Size(72, 27)
        Me.FromClientEditor.TabIndex = 441
        Me.FromClientEditor.Value = Nothing
        '
        'FromClientSearchButton
        '
        Me.FromClientSearchButton.CausesValidation = False
        Me.FromClientSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FromClientSearchButton.Cfg02_TablaSQL = Nothing
        Me.FromClientSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FromClientSearchButton.Cfg04_WhereSQL = ""
        Me.FromClientSearchButton.Cfg05_OrderBySQL = ""
        Me.FromClientSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FromClientSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromClientSearchButton.Location = New System.Drawing.Point(217, 30)
        Me.FromClientSearchButton.Name = "CliBuscar1"
        Me.FromClientSearchButton.Size = New System.Drawing.Size(25, 27)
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
        Me.Label3.Location = New System.Drawing.Point(22, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "Al Cliente"
        '
        'ToClientEditor
        '
        Me.ToClientEditor.Location = New System.Drawing.Point(139, 63)
        Me.ToClientEditor.Name = "UMCli2"
        Me.ToClientEditor.Size = New System.Drawing.Size(72, 27)
        Me.ToClientEditor.TabIndex = 445
        Me.ToClientEditor.Value = Nothing
        '
        'ToClientLinkLabel
        '
        Me.ToClientLinkLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToClientLinkLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToClientLinkLabel.Cfg01_ControlEnlace = Nothing
        Me.ToClientLinkLabel.cfg02_TablaLectura = Nothing
        Me.ToClientLinkLabel.cfg03_ColumnaLectura = Nothing
        Me.ToClientLinkLabel.cfg04_ColumnaMostrar = Nothing
        Me.ToClientLinkLabel.Location = New System.Drawing.Point(248, 63)
        Me.ToClientLinkLabel.Name = "CACli2"
        Me.ToClientLinkLabel.Size = New System.Drawing.Size(210, 27)
        Me.ToClientLinkLabel.TabIndex = 446
        Me.ToClientLinkLabel.UseMnemonic = False
        '
        'ToClientSearchButton
        '
        Me.ToClientSearchButton.CausesValidation = False
        Me.ToClientSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ToClientSearchButton.Cfg02_TablaSQL = Nothing
        Me.ToClientSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ToClientSearchButton.Cfg04_WhereSQL = ""
        Me.ToClientSearchButton.Cfg05_OrderBySQL = ""
        Me.ToClientSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ToClientSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToClientSearchButton.Location = New System.Drawing.Point(217, 63)
        Me.ToClientSearchButton.Name = "CliBuscar2"
        Me.ToClientSearchButton.Size = New System.Drawing.Size(25, 27)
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
        Me.Panel1.Controls.Add(Me.RoutePathLabel)
        Me.Panel1.Controls.Add(Me.RouteBrowseButton)
        Me.Panel1.Controls.Add(Me.ToClientSearchButton)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.ToClientLinkLabel)
        Me.Panel1.Controls.Add(Me.ClientLinkLabel1)
        Me.Panel1.Controls.Add(Me.ToClientEditor)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.FromClientEditor)
        Me.Panel1.Controls.Add(Me.FromClientSearchButton)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(677, 178)
        Me.Panel1.TabIndex = 477
        '
        'SeparatorEditor
        '
        Me.SeparatorEditor.Location = New System.Drawing.Point(139, 139)
        Me.SeparatorEditor.Name = "CampoSepa"
        Me.SeparatorEditor.Size = New System.Drawing.Size(40, 27)
        Me.SeparatorEditor.TabIndex = 500
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 145)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 15)
        Me.Label11.TabIndex = 499
        Me.Label11.Text = "Carácter Separador"
        '
        'FormExportarClientesSDO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(687, 303)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportarClientesSDO"
        Me.Text = "EXPORTACIÓN DE CLIENTES DE SERVICIO A DOMICILIO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.FromClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents RoutePathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RouteBrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ClientLinkLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FromClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FromClientSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToClientEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ToClientLinkLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ToClientSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents RouteFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SeparatorEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label11 As System.Windows.Forms.Label
#End Region
End Class
