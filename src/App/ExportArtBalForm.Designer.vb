<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportArtBalForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ExportStatusLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StartArticleLabel = New System.Windows.Forms.Label()
        Me.EndArticleLabel = New System.Windows.Forms.Label()
        Me.PathValue = New CapaUtil.TellaNoLabelAsociado()
        Me.StartArticleValue = New CapaUtil.TellaNoLabelAsociado()
        Me.EndArticleValue = New CapaUtil.TellaNoLabelAsociado()
        Me.EndDeptValue = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StartDeptValue = New CapaUtil.TellaNoLabelAsociado()
        Me.ProfileCodeButton = New CapaUtil.TellaNoBotonClick()
        Me.ProfileCodeValue = New CapaUtil.TellaNoLabelAsociado()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 199)
        Me.PanelPie.Size = New System.Drawing.Size(598, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ExportStatusLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(598, 268)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ExportStatusLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'ExportStatusLabel
        '
        appearance1.BackColor = System.Drawing.Color.Black
        appearance1.BackColor2 = System.Drawing.Color.Black
        appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance1.BorderAlpha = Infragistics.Win.Alpha.Opaque
        appearance1.BorderColor = System.Drawing.Color.Transparent
        appearance1.BorderColor3DBase = System.Drawing.Color.Red
        appearance1.FontData.BoldAsString = "True"
        appearance1.FontData.Name = "Arial"
        appearance1.FontData.SizeInPoints = 12.0!
        appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ExportStatusLabel.Appearance = appearance1
        Me.ExportStatusLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ExportStatusLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ExportStatusLabel.Location = New System.Drawing.Point(6, 157)
        Me.ExportStatusLabel.Name = "lbl_envio"
        Me.ExportStatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExportStatusLabel.Size = New System.Drawing.Size(585, 35)
        Me.ExportStatusLabel.TabIndex = 65
        Me.ExportStatusLabel.Text = "INICIANDO EXPORTACIÓN . . ."
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(20, 15)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = appearance2
        Me.ExitButton.Size = New System.Drawing.Size(123, 36)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = appearance3
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(447, 15)
        Me.ExportButton.Name = "btn_exportar"
        Me.ExportButton.PressedAppearance = appearance3
        Me.ExportButton.Size = New System.Drawing.Size(130, 36)
        Me.ExportButton.TabIndex = 6
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = appearance4
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(234, 15)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = appearance4
        Me.HelpButton.Size = New System.Drawing.Size(130, 36)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 23)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Departamento Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 23)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Ruta de Exportación"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartArticleLabel
        '
        Me.StartArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartArticleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartArticleLabel.Location = New System.Drawing.Point(6, 36)
        Me.StartArticleLabel.Name = "lbl_fechafin"
        Me.StartArticleLabel.Size = New System.Drawing.Size(90, 23)
        Me.StartArticleLabel.TabIndex = 84
        Me.StartArticleLabel.Text = "Art. Inicial"
        Me.StartArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndArticleLabel
        '
        Me.EndArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndArticleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndArticleLabel.Location = New System.Drawing.Point(298, 36)
        Me.EndArticleLabel.Name = "lblFechaini"
        Me.EndArticleLabel.Size = New System.Drawing.Size(83, 23)
        Me.EndArticleLabel.TabIndex = 80
        Me.EndArticleLabel.Text = "Art. Final"
        Me.EndArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PathValue
        '
        Me.PathValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PathValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathValue.Cfg01_ControlEnlace = Nothing
        Me.PathValue.cfg02_TablaLectura = Nothing
        Me.PathValue.cfg03_ColumnaLectura = Nothing
        Me.PathValue.cfg04_ColumnaMostrar = Nothing
        Me.PathValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathValue.Location = New System.Drawing.Point(160, 65)
        Me.PathValue.Name = "txt_ruta"
        Me.PathValue.Size = New System.Drawing.Size(415, 23)
        Me.PathValue.TabIndex = 93
        Me.PathValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PathValue.UseMnemonic = False
        '
        'StartArticleValue
        '
        Me.StartArticleValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartArticleValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartArticleValue.Cfg01_ControlEnlace = Nothing
        Me.StartArticleValue.cfg02_TablaLectura = Nothing
        Me.StartArticleValue.cfg03_ColumnaLectura = Nothing
        Me.StartArticleValue.cfg04_ColumnaMostrar = Nothing
        Me.StartArticleValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartArticleValue.Location = New System.Drawing.Point(102, 36)
        Me.StartArticleValue.Name = "txt_artini"
        Me.StartArticleValue.Size = New System.Drawing.Size(185, 23)
        Me.StartArticleValue.TabIndex = 97
        Me.StartArticleValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StartArticleValue.UseMnemonic = False
        '
        'EndArticleValue
        '
        Me.EndArticleValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndArticleValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndArticleValue.Cfg01_ControlEnlace = Nothing
        Me.EndArticleValue.cfg02_TablaLectura = Nothing
        Me.EndArticleValue.cfg03_ColumnaLectura = Nothing
        Me.EndArticleValue.cfg04_ColumnaMostrar = Nothing
        Me.EndArticleValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndArticleValue.Location = New System.Drawing.Point(387, 36)
        Me.EndArticleValue.Name = "txt_artfin"
        Me.EndArticleValue.Size = New System.Drawing.Size(188, 23)
        Me.EndArticleValue.TabIndex = 96
        Me.EndArticleValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EndArticleValue.UseMnemonic = False
        '
        'EndDeptValue
        '
        Me.EndDeptValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDeptValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDeptValue.Cfg01_ControlEnlace = Nothing
        Me.EndDeptValue.cfg02_TablaLectura = Nothing
        Me.EndDeptValue.cfg03_ColumnaLectura = Nothing
        Me.EndDeptValue.cfg04_ColumnaMostrar = Nothing
        Me.EndDeptValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDeptValue.Location = New System.Drawing.Point(440, 8)
        Me.EndDeptValue.Name = "txt_depfin"
        Me.EndDeptValue.Size = New System.Drawing.Size(135, 23)
        Me.EndDeptValue.TabIndex = 95
        Me.EndDeptValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EndDeptValue.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(298, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 23)
        Me.Label4.TabIndex = 94
        Me.Label4.Text = "Departamento Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDeptValue
        '
        Me.StartDeptValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDeptValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDeptValue.Cfg01_ControlEnlace = Nothing
        Me.StartDeptValue.cfg02_TablaLectura = Nothing
        Me.StartDeptValue.cfg03_ColumnaLectura = Nothing
        Me.StartDeptValue.cfg04_ColumnaMostrar = Nothing
        Me.StartDeptValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDeptValue.Location = New System.Drawing.Point(142, 8)
        Me.StartDeptValue.Name = "txt_depini"
        Me.StartDeptValue.Size = New System.Drawing.Size(145, 23)
        Me.StartDeptValue.TabIndex = 92
        Me.StartDeptValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StartDeptValue.UseMnemonic = False
        '
        'ProfileCodeButton
        '
        Me.ProfileCodeButton.BackColor = System.Drawing.Color.Transparent
        Me.ProfileCodeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ProfileCodeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileCodeButton.Image = Nothing
        Me.ProfileCodeButton.Location = New System.Drawing.Point(299, 10)
        Me.ProfileCodeButton.Name = "btn_codigo_perfil"
        Me.ProfileCodeButton.Size = New System.Drawing.Size(46, 23)
        Me.ProfileCodeButton.TabIndex = 98
        Me.ProfileCodeButton.Tag = "1"
        Me.ProfileCodeButton.Text = ". . ."
        Me.ProfileCodeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProfileCodeButton.UseVisualStyleBackColor = True
        '
        'ProfileCodeValue
        '
        Me.ProfileCodeValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileCodeValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileCodeValue.Cfg01_ControlEnlace = Nothing
        Me.ProfileCodeValue.cfg02_TablaLectura = Nothing
        Me.ProfileCodeValue.cfg03_ColumnaLectura = Nothing
        Me.ProfileCodeValue.cfg04_ColumnaMostrar = Nothing
        Me.ProfileCodeValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileCodeValue.Location = New System.Drawing.Point(143, 10)
        Me.ProfileCodeValue.Name = "lbl_cod_perfil"
        Me.ProfileCodeValue.Size = New System.Drawing.Size(145, 23)
        Me.ProfileCodeValue.TabIndex = 97
        Me.ProfileCodeValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProfileCodeValue.UseMnemonic = False
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 23)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "Código Perfil"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PathValue)
        Me.Panel1.Controls.Add(Me.StartArticleValue)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.EndDeptValue)
        Me.Panel1.Controls.Add(Me.EndArticleValue)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.EndArticleLabel)
        Me.Panel1.Controls.Add(Me.StartDeptValue)
        Me.Panel1.Controls.Add(Me.StartArticleLabel)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(7, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(584, 95)
        Me.Panel1.TabIndex = 92
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.ProfileCodeButton)
        Me.Panel2.Controls.Add(Me.ProfileCodeValue)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(6, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(585, 42)
        Me.Panel2.TabIndex = 93
        '
        'ExportArtBalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 268)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormExportArtBal"
        Me.ShowInTaskbar = False
        Me.Text = "EXPORTACIÓN DE DATOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExportStatusLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StartArticleLabel As System.Windows.Forms.Label
    Friend WithEvents EndArticleLabel As System.Windows.Forms.Label
    Friend WithEvents StartDeptValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PathValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EndDeptValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ProfileCodeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ProfileCodeValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents StartArticleValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EndArticleValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
