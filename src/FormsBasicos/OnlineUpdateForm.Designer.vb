<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OnlineUpdateForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ActionButton = New CapaRecursos.BotonNaranja()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.HelpButton = New CapaRecursos.BotonNaranja()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PasswordTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.PlainTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BitCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.OverlayMessageLabel = New System.Windows.Forms.Label()
        Me.KeyboardPanel = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.PasswordTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlainTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KeyboardPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ActionButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 107)
        Me.PanelPie.Size = New System.Drawing.Size(856, 55)
        '
        'PanelPpal
        '
        Me.PanelPpal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPpal.Controls.Add(Me.OverlayMessageLabel)
        Me.PanelPpal.Dock = System.Windows.Forms.DockStyle.None
        Me.PanelPpal.Location = New System.Drawing.Point(0, 140)
        Me.PanelPpal.Size = New System.Drawing.Size(856, 162)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.OverlayMessageLabel, 0)
        '
        'BotonLx
        '
        Me.ActionButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActionButton.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton.ConHover = True
        Me.ActionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ActionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ActionButton.Image = Nothing
        Me.ActionButton.Location = New System.Drawing.Point(685, 5)
        Me.ActionButton.Name = "BotonLx"
        Me.ActionButton.Size = New System.Drawing.Size(161, 43)
        Me.ActionButton.TabIndex = 101
        Me.ActionButton.Tag = "SVIGINIF"
        Me.ActionButton.Text = "xxx"
        Me.ActionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonSalir
        '
        Me.ExitButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(516, 5)
        Me.ExitButton.Name = "BotonSalir"
        Me.ExitButton.Size = New System.Drawing.Size(161, 43)
        Me.ExitButton.TabIndex = 68
        Me.ExitButton.Text = "xxx"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonAyuda
        '
        Me.HelpButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(347, 5)
        Me.HelpButton.Name = "BotonAyuda"
        Me.HelpButton.Size = New System.Drawing.Size(161, 43)
        Me.HelpButton.TabIndex = 109
        Me.HelpButton.Text = "xxx"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(166, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 19)
        Me.Label10.TabIndex = 166
        Me.Label10.Text = "xxx"
        '
        'Cx2
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Me.PasswordTextEditor.Appearance = Appearance1
        Me.PasswordTextEditor.Location = New System.Drawing.Point(323, 50)
        Me.PasswordTextEditor.MaxLength = 80
        Me.PasswordTextEditor.Name = "Cx2"
        Me.PasswordTextEditor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextEditor.Size = New System.Drawing.Size(337, 27)
        Me.PasswordTextEditor.TabIndex = 163
        '
        'Cx1
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 12.0!
        Me.PlainTextEditor.Appearance = Appearance2
        Me.PlainTextEditor.Location = New System.Drawing.Point(323, 16)
        Me.PlainTextEditor.MaxLength = 80
        Me.PlainTextEditor.Name = "Cx1"
        Me.PlainTextEditor.Size = New System.Drawing.Size(337, 27)
        Me.PlainTextEditor.TabIndex = 162
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(142, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 19)
        Me.Label2.TabIndex = 165
        Me.Label2.Text = "xxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(142, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 19)
        Me.Label1.TabIndex = 164
        Me.Label1.Text = "xxx"
        '
        'ChkDis
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.BitCheckEditor.Appearance = Appearance3
        Me.BitCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.BitCheckEditor.BitAsociado = 0
        Me.BitCheckEditor.BloquearEdicion = False
        Me.BitCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BitCheckEditor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitCheckEditor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BitCheckEditor.Location = New System.Drawing.Point(141, 88)
        Me.BitCheckEditor.Name = "ChkDis"
        Me.BitCheckEditor.Size = New System.Drawing.Size(23, 23)
        Me.BitCheckEditor.TabIndex = 167
        '
        'Lx5
        '
        Me.OverlayMessageLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OverlayMessageLabel.BackColor = System.Drawing.Color.Red
        Me.OverlayMessageLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OverlayMessageLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverlayMessageLabel.ForeColor = System.Drawing.Color.White
        Me.OverlayMessageLabel.Location = New System.Drawing.Point(25, 23)
        Me.OverlayMessageLabel.Name = "Lx5"
        Me.OverlayMessageLabel.Size = New System.Drawing.Size(812, 66)
        Me.OverlayMessageLabel.TabIndex = 102
        Me.OverlayMessageLabel.Text = "xxx"
        Me.OverlayMessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OverlayMessageLabel.Visible = False
        '
        'PanelTeclado
        '
        Me.KeyboardPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KeyboardPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KeyboardPanel.Controls.Add(Me.PasswordTextEditor)
        Me.KeyboardPanel.Controls.Add(Me.Label1)
        Me.KeyboardPanel.Controls.Add(Me.BitCheckEditor)
        Me.KeyboardPanel.Controls.Add(Me.Label2)
        Me.KeyboardPanel.Controls.Add(Me.Label10)
        Me.KeyboardPanel.Controls.Add(Me.PlainTextEditor)
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 6)
        Me.KeyboardPanel.Name = "PanelTeclado"
        Me.KeyboardPanel.Size = New System.Drawing.Size(856, 127)
        Me.KeyboardPanel.TabIndex = 114
        '
        'FormLx_ActualizacionMtoOnline
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(857, 304)
        Me.Controls.Add(Me.KeyboardPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormLx_ActualizacionMtoOnline"
        Me.Tag = ""
        Me.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        Me.Controls.SetChildIndex(Me.PanelPpal, 0)
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.PasswordTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlainTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KeyboardPanel.ResumeLayout(False)
        Me.KeyboardPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents ActionButton As CapaRecursos.BotonNaranja
    Friend WithEvents HelpButton As CapaRecursos.BotonNaranja
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PasswordTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PlainTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BitCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OverlayMessageLabel As System.Windows.Forms.Label
    Protected WithEvents KeyboardPanel As Panel

End Class
