<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CommentsDialog
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim CustomAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CustomAppearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 279)
        Me.PanelPie.Size = New System.Drawing.Size(951, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(951, 348)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(6, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(938, 258)
        Me.Panel1.TabIndex = 22
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(22, 204)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(892, 38)
        Me.Label4.TabIndex = 64
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 141)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(892, 38)
        Me.Label3.TabIndex = 63
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(892, 38)
        Me.Label2.TabIndex = 62
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(892, 38)
        Me.Label1.TabIndex = 61
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnCancelar
        '
        Me.CancelButton.Appearance = CustomAppearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = 2
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(48, 16)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = CustomAppearance1
        Me.CancelButton.Size = New System.Drawing.Size(140, 35)
        Me.CancelButton.TabIndex = 51
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.CANCELAR
        '
        'BtnAceptar
        '
        Me.AcceptButton.Appearance = CustomAppearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = 1
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(761, 16)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = CustomAppearance2
        Me.AcceptButton.Size = New System.Drawing.Size(140, 35)
        Me.AcceptButton.TabIndex = 50
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FormTpvAvisoComentarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(951, 348)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvAvisoComentarios"
        Me.ShowInTaskbar = False
        Me.Text = "COMENTARIOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
