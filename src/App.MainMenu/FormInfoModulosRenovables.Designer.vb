<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInfoModulosRenovables
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.AcceptButton = New CapaRecursos.BotonNaranja()
        Me.DescriptionLabel1 = New System.Windows.Forms.Label()
        Me.LimitLabel1 = New System.Windows.Forms.Label()
        Me.StatusLabel1 = New System.Windows.Forms.Label()
        Me.StatusLabel2 = New System.Windows.Forms.Label()
        Me.LimitLabel2 = New System.Windows.Forms.Label()
        Me.DescriptionLabel2 = New System.Windows.Forms.Label()
        Me.StatusLabel3 = New System.Windows.Forms.Label()
        Me.LimitLabel3 = New System.Windows.Forms.Label()
        Me.DescriptionLabel3 = New System.Windows.Forms.Label()
        Me.StatusLabel4 = New System.Windows.Forms.Label()
        Me.LimitLabel4 = New System.Windows.Forms.Label()
        Me.DescriptionLabel4 = New System.Windows.Forms.Label()
        Me.StatusLabel5 = New System.Windows.Forms.Label()
        Me.LimitLabel5 = New System.Windows.Forms.Label()
        Me.DescriptionLabel5 = New System.Windows.Forms.Label()
        Me.ValidateButton = New CapaRecursos.BotonNaranja()
        Me.LimitHeaderLabel = New System.Windows.Forms.Label()
        Me.StatusHeaderLabel = New System.Windows.Forms.Label()
        Me.DescriptionHeaderLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ValidateButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 335)
        Me.PanelPie.Size = New System.Drawing.Size(867, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DescriptionHeaderLabel)
        Me.PanelPpal.Controls.Add(Me.StatusHeaderLabel)
        Me.PanelPpal.Controls.Add(Me.LimitHeaderLabel)
        Me.PanelPpal.Controls.Add(Me.StatusLabel5)
        Me.PanelPpal.Controls.Add(Me.LimitLabel5)
        Me.PanelPpal.Controls.Add(Me.DescriptionLabel5)
        Me.PanelPpal.Controls.Add(Me.StatusLabel4)
        Me.PanelPpal.Controls.Add(Me.LimitLabel4)
        Me.PanelPpal.Controls.Add(Me.DescriptionLabel4)
        Me.PanelPpal.Controls.Add(Me.StatusLabel3)
        Me.PanelPpal.Controls.Add(Me.LimitLabel3)
        Me.PanelPpal.Controls.Add(Me.DescriptionLabel3)
        Me.PanelPpal.Controls.Add(Me.StatusLabel2)
        Me.PanelPpal.Controls.Add(Me.LimitLabel2)
        Me.PanelPpal.Controls.Add(Me.DescriptionLabel2)
        Me.PanelPpal.Controls.Add(Me.StatusLabel1)
        Me.PanelPpal.Controls.Add(Me.LimitLabel1)
        Me.PanelPpal.Controls.Add(Me.DescriptionLabel1)
        Me.PanelPpal.Size = New System.Drawing.Size(867, 404)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DescriptionLabel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LimitLabel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusLabel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DescriptionLabel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LimitLabel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusLabel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DescriptionLabel3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LimitLabel3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusLabel3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DescriptionLabel4, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LimitLabel4, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusLabel4, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DescriptionLabel5, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LimitLabel5, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusLabel5, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LimitHeaderLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusHeaderLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DescriptionHeaderLabel, 0)
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(686, 14)
        Me.AcceptButton.Name = "cmdAceptar"
        Me.AcceptButton.Size = New System.Drawing.Size(163, 41)
        Me.AcceptButton.TabIndex = 21
        Me.AcceptButton.Text = "xxx"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DescriptionLabel1
        '
        Me.DescriptionLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DescriptionLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel1.Location = New System.Drawing.Point(226, 36)
        Me.DescriptionLabel1.Name = "lblServicioExID_descrip1"
        Me.DescriptionLabel1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.DescriptionLabel1.Size = New System.Drawing.Size(289, 48)
        Me.DescriptionLabel1.TabIndex = 2
        Me.DescriptionLabel1.Text = "xxx"
        Me.DescriptionLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescriptionLabel1.Visible = False
        '
        'LimitLabel1
        '
        Me.LimitLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LimitLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LimitLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel1.Location = New System.Drawing.Point(535, 36)
        Me.LimitLabel1.Name = "lblServicioExLimite1"
        Me.LimitLabel1.Size = New System.Drawing.Size(319, 48)
        Me.LimitLabel1.TabIndex = 4
        Me.LimitLabel1.Text = "xxx"
        Me.LimitLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LimitLabel1.Visible = False
        '
        'StatusLabel1
        '
        Me.StatusLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StatusLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel1.Location = New System.Drawing.Point(10, 36)
        Me.StatusLabel1.Name = "lblServicioExEstado1"
        Me.StatusLabel1.Size = New System.Drawing.Size(196, 48)
        Me.StatusLabel1.TabIndex = 5
        Me.StatusLabel1.Text = "xxx"
        Me.StatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLabel1.Visible = False
        '
        'StatusLabel2
        '
        Me.StatusLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StatusLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.Location = New System.Drawing.Point(10, 90)
        Me.StatusLabel2.Name = "lblServicioExEstado2"
        Me.StatusLabel2.Size = New System.Drawing.Size(196, 48)
        Me.StatusLabel2.TabIndex = 10
        Me.StatusLabel2.Text = "xxx"
        Me.StatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLabel2.Visible = False
        '
        'LimitLabel2
        '
        Me.LimitLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LimitLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LimitLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel2.Location = New System.Drawing.Point(535, 90)
        Me.LimitLabel2.Name = "lblServicioExLimite2"
        Me.LimitLabel2.Size = New System.Drawing.Size(319, 48)
        Me.LimitLabel2.TabIndex = 9
        Me.LimitLabel2.Text = "xxx"
        Me.LimitLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LimitLabel2.Visible = False
        '
        'DescriptionLabel2
        '
        Me.DescriptionLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DescriptionLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel2.Location = New System.Drawing.Point(226, 90)
        Me.DescriptionLabel2.Name = "lblServicioExID_descrip2"
        Me.DescriptionLabel2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.DescriptionLabel2.Size = New System.Drawing.Size(289, 48)
        Me.DescriptionLabel2.TabIndex = 7
        Me.DescriptionLabel2.Text = "xxx"
        Me.DescriptionLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescriptionLabel2.Visible = False
        '
        'StatusLabel3
        '
        Me.StatusLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StatusLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel3.Location = New System.Drawing.Point(10, 144)
        Me.StatusLabel3.Name = "lblServicioExEstado3"
        Me.StatusLabel3.Size = New System.Drawing.Size(196, 48)
        Me.StatusLabel3.TabIndex = 15
        Me.StatusLabel3.Text = "xxx"
        Me.StatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLabel3.Visible = False
        '
        'LimitLabel3
        '
        Me.LimitLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LimitLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LimitLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel3.Location = New System.Drawing.Point(535, 144)
        Me.LimitLabel3.Name = "lblServicioExLimite3"
        Me.LimitLabel3.Size = New System.Drawing.Size(319, 48)
        Me.LimitLabel3.TabIndex = 14
        Me.LimitLabel3.Text = "xxx"
        Me.LimitLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LimitLabel3.Visible = False
        '
        'DescriptionLabel3
        '
        Me.DescriptionLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DescriptionLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel3.Location = New System.Drawing.Point(226, 144)
        Me.DescriptionLabel3.Name = "lblServicioExID_descrip3"
        Me.DescriptionLabel3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.DescriptionLabel3.Size = New System.Drawing.Size(289, 48)
        Me.DescriptionLabel3.TabIndex = 12
        Me.DescriptionLabel3.Text = "xxx"
        Me.DescriptionLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescriptionLabel3.Visible = False
        '
        'StatusLabel4
        '
        Me.StatusLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StatusLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel4.Location = New System.Drawing.Point(10, 198)
        Me.StatusLabel4.Name = "lblServicioExEstado4"
        Me.StatusLabel4.Size = New System.Drawing.Size(196, 48)
        Me.StatusLabel4.TabIndex = 20
        Me.StatusLabel4.Text = "xxx"
        Me.StatusLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLabel4.Visible = False
        '
        'LimitLabel4
        '
        Me.LimitLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LimitLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LimitLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel4.Location = New System.Drawing.Point(535, 198)
        Me.LimitLabel4.Name = "lblServicioExLimite4"
        Me.LimitLabel4.Size = New System.Drawing.Size(319, 48)
        Me.LimitLabel4.TabIndex = 19
        Me.LimitLabel4.Text = "xxx"
        Me.LimitLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LimitLabel4.Visible = False
        '
        'DescriptionLabel4
        '
        Me.DescriptionLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DescriptionLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel4.Location = New System.Drawing.Point(226, 198)
        Me.DescriptionLabel4.Name = "lblServicioExID_descrip4"
        Me.DescriptionLabel4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.DescriptionLabel4.Size = New System.Drawing.Size(289, 48)
        Me.DescriptionLabel4.TabIndex = 17
        Me.DescriptionLabel4.Text = "xxx"
        Me.DescriptionLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescriptionLabel4.Visible = False
        '
        'StatusLabel5
        '
        Me.StatusLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StatusLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel5.Location = New System.Drawing.Point(10, 252)
        Me.StatusLabel5.Name = "lblServicioExEstado5"
        Me.StatusLabel5.Size = New System.Drawing.Size(196, 48)
        Me.StatusLabel5.TabIndex = 25
        Me.StatusLabel5.Text = "xxx"
        Me.StatusLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLabel5.Visible = False
        '
        'LimitLabel5
        '
        Me.LimitLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LimitLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LimitLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel5.Location = New System.Drawing.Point(535, 252)
        Me.LimitLabel5.Name = "lblServicioExLimite5"
        Me.LimitLabel5.Size = New System.Drawing.Size(319, 48)
        Me.LimitLabel5.TabIndex = 24
        Me.LimitLabel5.Text = "xxx"
        Me.LimitLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LimitLabel5.Visible = False
        '
        'DescriptionLabel5
        '
        Me.DescriptionLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DescriptionLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel5.Location = New System.Drawing.Point(226, 252)
        Me.DescriptionLabel5.Name = "lblServicioExID_descrip5"
        Me.DescriptionLabel5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.DescriptionLabel5.Size = New System.Drawing.Size(289, 48)
        Me.DescriptionLabel5.TabIndex = 22
        Me.DescriptionLabel5.Text = "xxx"
        Me.DescriptionLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescriptionLabel5.Visible = False
        '
        'ValidateButton
        '
        Me.ValidateButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ValidateButton.BackColor = System.Drawing.Color.Transparent
        Me.ValidateButton.ConHover = True
        Me.ValidateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ValidateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValidateButton.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ValidateButton.Image = Nothing
        Me.ValidateButton.Location = New System.Drawing.Point(487, 14)
        Me.ValidateButton.Name = "cmdValidar"
        Me.ValidateButton.Size = New System.Drawing.Size(163, 41)
        Me.ValidateButton.TabIndex = 22
        Me.ValidateButton.Text = "xxx"
        Me.ValidateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LimitHeaderLabel
        '
        Me.LimitHeaderLabel.BackColor = System.Drawing.Color.Transparent
        Me.LimitHeaderLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitHeaderLabel.Location = New System.Drawing.Point(535, 11)
        Me.LimitHeaderLabel.Name = "lblServicioExLimite"
        Me.LimitHeaderLabel.Size = New System.Drawing.Size(171, 23)
        Me.LimitHeaderLabel.TabIndex = 26
        Me.LimitHeaderLabel.Text = "xxx"
        Me.LimitHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusHeaderLabel
        '
        Me.StatusHeaderLabel.BackColor = System.Drawing.Color.Transparent
        Me.StatusHeaderLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusHeaderLabel.Location = New System.Drawing.Point(10, 11)
        Me.StatusHeaderLabel.Name = "lblServicioExEstado"
        Me.StatusHeaderLabel.Size = New System.Drawing.Size(131, 23)
        Me.StatusHeaderLabel.TabIndex = 27
        Me.StatusHeaderLabel.Text = "xxx"
        Me.StatusHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DescriptionHeaderLabel
        '
        Me.DescriptionHeaderLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionHeaderLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionHeaderLabel.Location = New System.Drawing.Point(226, 11)
        Me.DescriptionHeaderLabel.Name = "lblServicioExID_descrip"
        Me.DescriptionHeaderLabel.Size = New System.Drawing.Size(249, 23)
        Me.DescriptionHeaderLabel.TabIndex = 29
        Me.DescriptionHeaderLabel.Text = "xxx"
        Me.DescriptionHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormInfoModulosRenovables
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(867, 404)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormInfoModulosRenovables"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend Shadows WithEvents AcceptButton As CapaRecursos.BotonNaranja
    Friend WithEvents StatusLabel1 As System.Windows.Forms.Label
    Friend WithEvents LimitLabel1 As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel1 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel5 As System.Windows.Forms.Label
    Friend WithEvents LimitLabel5 As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel5 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel4 As System.Windows.Forms.Label
    Friend WithEvents LimitLabel4 As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel4 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel3 As System.Windows.Forms.Label
    Friend WithEvents LimitLabel3 As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel3 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
    Friend WithEvents LimitLabel2 As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel2 As System.Windows.Forms.Label
    Friend WithEvents ValidateButton As CapaRecursos.BotonNaranja
    Friend WithEvents DescriptionHeaderLabel As Label
    Friend WithEvents StatusHeaderLabel As Label
    Friend WithEvents LimitHeaderLabel As Label
End Class
