<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TableToTableBackupForm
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
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CopyButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StatusLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.SourceGroup = New System.Windows.Forms.GroupBox()
        Me.SourceMachineLabel = New System.Windows.Forms.Label()
        Me.SourceMachineNameBox = New CapaUtil.TellaNoEditorTexto()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SourceGroup.SuspendLayout()
        CType(Me.SourceMachineNameBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.CopyButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 129)
        Me.PanelPie.Size = New System.Drawing.Size(585, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(585, 198)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance1
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(206, 16)
        Me.HelpButton.Name = "TellaNoBotonAyuda"
        Me.HelpButton.PressedAppearance = Appearance1
        Me.HelpButton.Size = New System.Drawing.Size(136, 35)
        Me.HelpButton.TabIndex = 97
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CType(4, CapaUtil.TellaNoBotonSinFoco.TipoBoton)
        '
        'CopyButton
        '
        Me.CopyButton.Appearance = Appearance2
        Me.CopyButton.BackColor = System.Drawing.Color.Transparent
        Me.CopyButton.ConHover = True
        Me.CopyButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CopyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.CopyButton.Image = Nothing
        Me.CopyButton.Location = New System.Drawing.Point(394, 16)
        Me.CopyButton.Name = "btn_conversionC"
        Me.CopyButton.PressedAppearance = Appearance2
        Me.CopyButton.Size = New System.Drawing.Size(172, 35)
        Me.CopyButton.TabIndex = 95
        Me.CopyButton.Text = "Realizar Copia"
        Me.CopyButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CopyButton.VerBotonComo = CType(1, CapaUtil.TellaNoBotonSinFoco.TipoBoton)
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(18, 16)
        Me.ExitButton.Name = "btn_salirC"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(136, 35)
        Me.ExitButton.TabIndex = 96
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CType(3, CapaUtil.TellaNoBotonSinFoco.TipoBoton)
        '
        'StatusLabel
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance5.BackGradientStyle = CType(3, Infragistics.Win.GradientStyle)
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.BorderColor = System.Drawing.Color.Transparent
        Appearance5.BorderColor3DBase = System.Drawing.Color.Red
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 12.0!
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.StatusLabel.Appearance = Appearance5
        Me.StatusLabel.BorderStyleInner = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.StatusLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StatusLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StatusLabel.Location = New System.Drawing.Point(15, 83)
        Me.StatusLabel.Name = "lb_estadoC"
        Me.StatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel.Size = New System.Drawing.Size(548, 27)
        Me.StatusLabel.TabIndex = 93
        '
        'SourceGroup
        '
        Me.SourceGroup.Controls.Add(Me.SourceMachineLabel)
        Me.SourceGroup.Controls.Add(Me.SourceMachineNameBox)
        Me.SourceGroup.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SourceGroup.Location = New System.Drawing.Point(15, 15)
        Me.SourceGroup.Name = "gp_origen"
        Me.SourceGroup.Size = New System.Drawing.Size(548, 62)
        Me.SourceGroup.TabIndex = 90
        Me.SourceGroup.TabStop = False
        Me.SourceGroup.Text = "Servidor SQL Origen"
        '
        'SourceMachineLabel
        '
        Me.SourceMachineLabel.AutoSize = True
        Me.SourceMachineLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceMachineLabel.Location = New System.Drawing.Point(39, 27)
        Me.SourceMachineLabel.Name = "LabelNombreMaquina_O"
        Me.SourceMachineLabel.Size = New System.Drawing.Size(103, 14)
        Me.SourceMachineLabel.TabIndex = 89
        Me.SourceMachineLabel.Text = "Nombre Máquina "
        '
        'SourceMachineNameBox
        '
        Me.SourceMachineNameBox.Location = New System.Drawing.Point(176, 23)
        Me.SourceMachineNameBox.Name = "txt_nmaquina_o"
        Me.SourceMachineNameBox.Size = New System.Drawing.Size(336, 22)
        Me.SourceMachineNameBox.TabIndex = 95
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SourceGroup)
        Me.Panel1.Controls.Add(Me.StatusLabel)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(578, 122)
        Me.Panel1.TabIndex = 95
        '
        'TableToTableBackupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 198)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCopiaDeSeguridadTablaATabla"
        Me.ShowInTaskbar = False
        Me.Text = "COPIA DE DATOS TABLA A TABLA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.SourceGroup.ResumeLayout(False)
        Me.SourceGroup.PerformLayout()
        CType(Me.SourceMachineNameBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SpareButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TextEditorA As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TextEditorB As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TextEditorC As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SourceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SourceMachineLabel As System.Windows.Forms.Label
    Friend WithEvents TextEditorD As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TextEditorE As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TextEditorF As CapaUtil.TellaNoEditorTexto
    Friend WithEvents StatusLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents SourceMachineNameBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CopyButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As Panel
End Class
