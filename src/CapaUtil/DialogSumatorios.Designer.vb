<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogSumatorios
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.CheckBoxContar = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSumar = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMedia = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMinimo = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMaximo = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(12, 137)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Aceptar"
        '
        'CheckBoxContar
        '
        Me.CheckBoxContar.AutoSize = True
        Me.CheckBoxContar.Location = New System.Drawing.Point(13, 12)
        Me.CheckBoxContar.Name = "CheckBoxContar"
        Me.CheckBoxContar.Size = New System.Drawing.Size(57, 17)
        Me.CheckBoxContar.TabIndex = 1
        Me.CheckBoxContar.Text = "Contar"
        Me.CheckBoxContar.UseVisualStyleBackColor = True
        '
        'CheckBoxSumar
        '
        Me.CheckBoxSumar.AutoSize = True
        Me.CheckBoxSumar.Location = New System.Drawing.Point(13, 35)
        Me.CheckBoxSumar.Name = "CheckBoxSumar"
        Me.CheckBoxSumar.Size = New System.Drawing.Size(56, 17)
        Me.CheckBoxSumar.TabIndex = 2
        Me.CheckBoxSumar.Text = "Sumar"
        Me.CheckBoxSumar.UseVisualStyleBackColor = True
        '
        'CheckBoxMedia
        '
        Me.CheckBoxMedia.AutoSize = True
        Me.CheckBoxMedia.Location = New System.Drawing.Point(13, 58)
        Me.CheckBoxMedia.Name = "CheckBoxMedia"
        Me.CheckBoxMedia.Size = New System.Drawing.Size(55, 17)
        Me.CheckBoxMedia.TabIndex = 3
        Me.CheckBoxMedia.Text = "Media"
        Me.CheckBoxMedia.UseVisualStyleBackColor = True
        '
        'CheckBoxMinimo
        '
        Me.CheckBoxMinimo.AutoSize = True
        Me.CheckBoxMinimo.Location = New System.Drawing.Point(13, 104)
        Me.CheckBoxMinimo.Name = "CheckBoxMinimo"
        Me.CheckBoxMinimo.Size = New System.Drawing.Size(61, 17)
        Me.CheckBoxMinimo.TabIndex = 5
        Me.CheckBoxMinimo.Text = "Mínimo"
        Me.CheckBoxMinimo.UseVisualStyleBackColor = True
        '
        'CheckBoxMaximo
        '
        Me.CheckBoxMaximo.AutoSize = True
        Me.CheckBoxMaximo.Location = New System.Drawing.Point(13, 81)
        Me.CheckBoxMaximo.Name = "CheckBoxMaximo"
        Me.CheckBoxMaximo.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxMaximo.TabIndex = 4
        Me.CheckBoxMaximo.Text = "Máximo"
        Me.CheckBoxMaximo.UseVisualStyleBackColor = True
        '
        'DialogSumatorios
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(88, 172)
        Me.ControlBox = False
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.CheckBoxMinimo)
        Me.Controls.Add(Me.CheckBoxMaximo)
        Me.Controls.Add(Me.CheckBoxMedia)
        Me.Controls.Add(Me.CheckBoxSumar)
        Me.Controls.Add(Me.CheckBoxContar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogSumatorios"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sumatorios"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents CheckBoxContar As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSumar As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMedia As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMinimo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMaximo As System.Windows.Forms.CheckBox
End Class
