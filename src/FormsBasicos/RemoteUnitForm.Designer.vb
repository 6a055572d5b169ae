<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemoteUnitForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CancelButton As CapaRecursos.BotonNaranja
    Friend WithEvents AcceptButton As CapaRecursos.BotonNaranja
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents KeyboardControl As CapaUtil.zTecladoTactil
    Friend WithEvents CodeTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.AcceptButton = New CapaRecursos.BotonNaranja()
        Me.CancelButton = New CapaRecursos.BotonNaranja()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KeyboardControl = New CapaUtil.zTecladoTactil()
        Me.CodeTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.CodeTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 383)
        Me.PanelPie.Size = New System.Drawing.Size(857, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CodeTextBox)
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Controls.Add(Me.Label1)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(857, 452)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox, 0)
        '
        'MessageLabel
        '
        Me.MessageLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.MessageLabel.BackColor = System.Drawing.Color.Red
        Me.MessageLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MessageLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.ForeColor = System.Drawing.Color.White
        Me.MessageLabel.Location = New System.Drawing.Point(23, 3)
        Me.MessageLabel.Name = "Lx5"
        Me.MessageLabel.Size = New System.Drawing.Size(812, 44)
        Me.MessageLabel.TabIndex = 102
        Me.MessageLabel.Text = "xxx"
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MessageLabel.Visible = False
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(671, 13)
        Me.AcceptButton.Name = "BotonLx"
        Me.AcceptButton.Size = New System.Drawing.Size(161, 39)
        Me.AcceptButton.TabIndex = 101
        Me.AcceptButton.Tag = "SVIGINIF"
        Me.AcceptButton.Text = "xxx"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(502, 13)
        Me.CancelButton.Name = "BotonCancelar"
        Me.CancelButton.Size = New System.Drawing.Size(161, 39)
        Me.CancelButton.TabIndex = 68
        Me.CancelButton.Text = "xxx"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.MessageLabel)
        Me.Panel1.Controls.Add(Me.KeyboardControl)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 73)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(857, 310)
        Me.Panel1.TabIndex = 114
        '
        'KeyboardControl
        '
        Me.KeyboardControl.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KeyboardControl.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardControl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardControl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardControl.Location = New System.Drawing.Point(21, 49)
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
        'CodeTextBox
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Me.CodeTextBox.Appearance = Appearance1
        Me.CodeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox.Location = New System.Drawing.Point(340, 20)
        Me.CodeTextBox.MaxLength = 40
        Me.CodeTextBox.Name = "Cx1"
        Me.CodeTextBox.Size = New System.Drawing.Size(250, 27)
        Me.CodeTextBox.TabIndex = 143
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(596, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 19)
        Me.Label2.TabIndex = 146
        Me.Label2.Text = "xxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(162, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 19)
        Me.Label1.TabIndex = 145
        Me.Label1.Text = "xxx"
        '
        'RemoteUnitForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Wheat
        Me.ClientSize = New System.Drawing.Size(857, 452)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormLx_UnidadRemota"
        Me.Tag = ""
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.CodeTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
