<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ExtendedServicesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()

        Me.KeyboardPanel = New System.Windows.Forms.Panel()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.KeyboardControl = New CapaUtil.zTecladoTactil()
        Me.ClearButton = New CapaRecursos.BotonNaranja()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.HelpButton = New CapaRecursos.BotonNaranja()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ValidateButton = New CapaRecursos.BotonNaranja()
        Me.PanelPpal.SuspendLayout()
        Me.KeyboardPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Dock = System.Windows.Forms.DockStyle.None
        Me.PanelPie.Location = New System.Drawing.Point(925, 359)
        Me.PanelPie.Size = New System.Drawing.Size(60, 47)
        Me.PanelPie.Visible = False
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.KeyboardPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1012, 722)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.Controls.Add(Me.Panel1)
        Me.KeyboardPanel.Controls.Add(Me.MessageLabel)
        Me.KeyboardPanel.Controls.Add(Me.KeyboardControl)
        Me.KeyboardPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 419)
        Me.KeyboardPanel.Name = "PanelTeclado"
        Me.KeyboardPanel.Size = New System.Drawing.Size(1012, 303)
        Me.KeyboardPanel.TabIndex = 114
        '
        'MessageLabel
        '
        Me.MessageLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MessageLabel.BackColor = System.Drawing.Color.Red
        Me.MessageLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MessageLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.ForeColor = System.Drawing.Color.White
        Me.MessageLabel.Location = New System.Drawing.Point(7, 4)
        Me.MessageLabel.Name = "Lx5"
        Me.MessageLabel.Size = New System.Drawing.Size(999, 39)
        Me.MessageLabel.TabIndex = 102
        Me.MessageLabel.Text = "xxx"
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MessageLabel.Visible = False
        '
        'KeyboardControl
        '
        Me.KeyboardControl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KeyboardControl.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardControl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardControl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardControl.Location = New System.Drawing.Point(9, 48)
        Me.KeyboardControl.Name = "ZTecladoTactil1"
        Me.KeyboardControl.Size = New System.Drawing.Size(815, 250)
        Me.KeyboardControl.TabIndex = 113
        Me.KeyboardControl.zColorFondoTitulo = System.Drawing.Color.White
        Me.KeyboardControl.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.KeyboardControl.zControlTexto = Nothing
        Me.KeyboardControl.zCursores = True
        Me.KeyboardControl.zEntradaTexto = False
        Me.KeyboardControl.zEnviarPulsacionToParentOwner = False
        Me.KeyboardControl.zPosicionFija = True
        Me.KeyboardControl.zTitulo = "Descripción Teclado"
        Me.KeyboardControl.zVisualizarTitulo = False
        '
        'ClearButton
        '
        Me.ClearButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearButton.ConHover = True
        Me.ClearButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearButton.Image = Nothing
        Me.ClearButton.Location = New System.Drawing.Point(12, 76)
        Me.ClearButton.Name = "BotonBorrar"
        Me.ClearButton.Size = New System.Drawing.Size(161, 43)
        Me.ClearButton.TabIndex = 107
        Me.ClearButton.Text = "xxx"
        Me.ClearButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(12, 196)
        Me.ExitButton.Name = "BotonSalir"
        Me.ExitButton.Size = New System.Drawing.Size(161, 43)
        Me.ExitButton.TabIndex = 68
        Me.ExitButton.Text = "xxx"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HelpButton
        '
        Me.HelpButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(12, 136)
        Me.HelpButton.Name = "BotonAyuda"
        Me.HelpButton.Size = New System.Drawing.Size(161, 43)
        Me.HelpButton.TabIndex = 109
        Me.HelpButton.Text = "xxx"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ValidateButton)
        Me.Panel1.Controls.Add(Me.ClearButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Location = New System.Drawing.Point(827, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(184, 253)
        Me.Panel1.TabIndex = 114
        '
        'ValidateButton
        '
        Me.ValidateButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ValidateButton.BackColor = System.Drawing.Color.Transparent
        Me.ValidateButton.ConHover = True
        Me.ValidateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ValidateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValidateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ValidateButton.Image = Nothing
        Me.ValidateButton.Location = New System.Drawing.Point(12, 16)
        Me.ValidateButton.Name = "BotonValidar"
        Me.ValidateButton.Size = New System.Drawing.Size(161, 43)
        Me.ValidateButton.TabIndex = 110
        Me.ValidateButton.Text = "xxx"
        Me.ValidateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormLx_ServiciosExtendidosBase
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1012, 722)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormLx_ServiciosExtendidosBase"
        Me.Tag = ""
        Me.PanelPpal.ResumeLayout(False)
        Me.KeyboardPanel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents MessageLabel As Label
    Friend WithEvents ClearButton As CapaRecursos.BotonNaranja
    Friend WithEvents HelpButton As CapaRecursos.BotonNaranja
    Friend WithEvents KeyboardControl As CapaUtil.zTecladoTactil
    Protected WithEvents KeyboardPanel As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ValidateButton As CapaRecursos.BotonNaranja
End Class
