<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TouchKeyboardForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.KeyboardPanel = New System.Windows.Forms.Panel()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil()
        Me.DeleteButton = New CapaRecursos.BotonNaranja()
        Me.LxButton = New CapaRecursos.BotonNaranja()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.HelpButton = New CapaRecursos.BotonNaranja()
        Me.WebButton = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.KeyboardPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.WebButton)
        Me.PanelPie.Controls.Add(Me.DeleteButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.LxButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 373)
        Me.PanelPie.Size = New System.Drawing.Size(857, 55)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.KeyboardPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(857, 428)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        '
        'PanelTeclado
        '
        Me.KeyboardPanel.Controls.Add(Me.StatusLabel)
        Me.KeyboardPanel.Controls.Add(Me.TouchKeyboard)
        Me.KeyboardPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 70)
        Me.KeyboardPanel.Name = "PanelTeclado"
        Me.KeyboardPanel.Size = New System.Drawing.Size(857, 303)
        Me.KeyboardPanel.TabIndex = 114
        '
        'Lx5
        '
        Me.StatusLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StatusLabel.BackColor = System.Drawing.Color.Red
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.White
        Me.StatusLabel.Location = New System.Drawing.Point(23, 4)
        Me.StatusLabel.Name = "Lx5"
        Me.StatusLabel.Size = New System.Drawing.Size(812, 39)
        Me.StatusLabel.TabIndex = 102
        Me.StatusLabel.Text = "xxx"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLabel.Visible = False
        '
        'ZTecladoTactil1
        '
        Me.TouchKeyboard.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(21, 48)
        Me.TouchKeyboard.Name = "ZTecladoTactil1"
        Me.TouchKeyboard.Size = New System.Drawing.Size(815, 250)
        Me.TouchKeyboard.TabIndex = 113
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Nothing
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = True
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'BotonBorrar
        '
        Me.DeleteButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(178, 5)
        Me.DeleteButton.Name = "BotonBorrar"
        Me.DeleteButton.Size = New System.Drawing.Size(161, 43)
        Me.DeleteButton.TabIndex = 107
        Me.DeleteButton.Text = "xxx"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonLx
        '
        Me.LxButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LxButton.BackColor = System.Drawing.Color.Transparent
        Me.LxButton.ConHover = True
        Me.LxButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LxButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LxButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.LxButton.Image = Nothing
        Me.LxButton.Location = New System.Drawing.Point(685, 5)
        Me.LxButton.Name = "BotonLx"
        Me.LxButton.Size = New System.Drawing.Size(161, 43)
        Me.LxButton.TabIndex = 101
        Me.LxButton.Tag = "SVIGINIF"
        Me.LxButton.Text = "xxx"
        Me.LxButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonSalir
        '
        Me.ExitButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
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
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(347, 5)
        Me.HelpButton.Name = "BotonAyuda"
        Me.HelpButton.Size = New System.Drawing.Size(161, 43)
        Me.HelpButton.TabIndex = 109
        Me.HelpButton.Text = "xxx"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonWeb
        '
        Me.WebButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebButton.BackColor = System.Drawing.Color.Transparent
        Me.WebButton.ConHover = True
        Me.WebButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.WebButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.WebButton.Image = Nothing
        Me.WebButton.Location = New System.Drawing.Point(9, 5)
        Me.WebButton.Name = "BotonWeb"
        Me.WebButton.Size = New System.Drawing.Size(161, 43)
        Me.WebButton.TabIndex = 115
        Me.WebButton.Text = "xxx"
        Me.WebButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WebButton.Visible = False
        '
        'FormLxBase
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(857, 428)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormLxBase"
        Me.Tag = ""
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.KeyboardPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents LxButton As CapaRecursos.BotonNaranja
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents DeleteButton As CapaRecursos.BotonNaranja
    Friend WithEvents HelpButton As CapaRecursos.BotonNaranja
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents WebButton As CapaRecursos.BotonNaranja

    Protected WithEvents KeyboardPanel As System.Windows.Forms.Panel
End Class
