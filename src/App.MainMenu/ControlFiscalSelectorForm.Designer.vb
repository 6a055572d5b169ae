<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ControlFiscalSelectorForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.ActivateButton = New System.Windows.Forms.Button()
        Me.RadioOption1 = New System.Windows.Forms.RadioButton()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.RadioOption2 = New System.Windows.Forms.RadioButton()
        Me.RadioOption3 = New System.Windows.Forms.RadioButton()
        Me.RadioOption4 = New System.Windows.Forms.RadioButton()
        Me.RadioOption5 = New System.Windows.Forms.RadioButton()
        Me.RadioOption6 = New System.Windows.Forms.RadioButton()
        Me.RadioOption7 = New System.Windows.Forms.RadioButton()
        Me.RadioOption8 = New System.Windows.Forms.RadioButton()
        Me.ViewDocumentButton = New System.Windows.Forms.Button()
        Me.GeneratePdfButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(265, 386)
        Me.ExitButton.Name = "cmdSalir"
        Me.ExitButton.Size = New System.Drawing.Size(104, 46)
        Me.ExitButton.TabIndex = 0
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'ActivateButton
        '
        Me.ActivateButton.Location = New System.Drawing.Point(383, 386)
        Me.ActivateButton.Name = "cmdActivar"
        Me.ActivateButton.Size = New System.Drawing.Size(104, 46)
        Me.ActivateButton.TabIndex = 1
        Me.ActivateButton.Text = "ACTIVAR"
        Me.ActivateButton.UseVisualStyleBackColor = True
        '
        'RadioOption1
        '
        Me.RadioOption1.AutoSize = True
        Me.RadioOption1.Location = New System.Drawing.Point(77, 85)
        Me.RadioOption1.Name = "RadioButton1"
        Me.RadioOption1.Size = New System.Drawing.Size(90, 17)
        Me.RadioOption1.TabIndex = 2
        Me.RadioOption1.TabStop = True
        Me.RadioOption1.Tag = ""
        Me.RadioOption1.Text = "RadioButton1"
        Me.RadioOption1.UseVisualStyleBackColor = True
        '
        'HeaderLabel
        '
        Me.HeaderLabel.BackColor = System.Drawing.Color.LimeGreen
        Me.HeaderLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.Location = New System.Drawing.Point(0, 0)
        Me.HeaderLabel.Name = "Label1"
        Me.HeaderLabel.Size = New System.Drawing.Size(546, 61)
        Me.HeaderLabel.TabIndex = 7
        Me.HeaderLabel.Text = "Control Fiscal Instalado para desarrollo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hay que reiniciar l" &
    "a aplicación)"
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioOption2
        '
        Me.RadioOption2.AutoSize = True
        Me.RadioOption2.Location = New System.Drawing.Point(77, 110)
        Me.RadioOption2.Name = "RadioButton2"
        Me.RadioOption2.Size = New System.Drawing.Size(90, 17)
        Me.RadioOption2.TabIndex = 8
        Me.RadioOption2.TabStop = True
        Me.RadioOption2.Tag = ""
        Me.RadioOption2.Text = "RadioButton2"
        Me.RadioOption2.UseVisualStyleBackColor = True
        '
        'RadioOption3
        '
        Me.RadioOption3.AutoSize = True
        Me.RadioOption3.Location = New System.Drawing.Point(77, 135)
        Me.RadioOption3.Name = "RadioButton3"
        Me.RadioOption3.Size = New System.Drawing.Size(90, 17)
        Me.RadioOption3.TabIndex = 9
        Me.RadioOption3.TabStop = True
        Me.RadioOption3.Tag = ""
        Me.RadioOption3.Text = "RadioButton3"
        Me.RadioOption3.UseVisualStyleBackColor = True
        '
        'RadioOption4
        '
        Me.RadioOption4.AutoSize = True
        Me.RadioOption4.Location = New System.Drawing.Point(77, 160)
        Me.RadioOption4.Name = "RadioButton4"
        Me.RadioOption4.Size = New System.Drawing.Size(90, 17)
        Me.RadioOption4.TabIndex = 10
        Me.RadioOption4.TabStop = True
        Me.RadioOption4.Tag = ""
        Me.RadioOption4.Text = "RadioButton4"
        Me.RadioOption4.UseVisualStyleBackColor = True
        '
        'RadioOption5
        '
        Me.RadioOption5.AutoSize = True
        Me.RadioOption5.Location = New System.Drawing.Point(77, 185)
        Me.RadioOption5.Name = "RadioButton5"
        Me.RadioOption5.Size = New System.Drawing.Size(90, 17)
        Me.RadioOption5.TabIndex = 11
        Me.RadioOption5.TabStop = True
        Me.RadioOption5.Tag = ""
        Me.RadioOption5.Text = "RadioButton5"
        Me.RadioOption5.UseVisualStyleBackColor = True
        '
        'RadioOption6
        '
        Me.RadioOption6.AutoSize = True
        Me.RadioOption6.Location = New System.Drawing.Point(77, 210)
        Me.RadioOption6.Name = "RadioButton6"
        Me.RadioOption6.Size = New System.Drawing.Size(90, 17)
        Me.RadioOption6.TabIndex = 12
        Me.RadioOption6.TabStop = True
        Me.RadioOption6.Tag = ""
        Me.RadioOption6.Text = "RadioButton6"
        Me.RadioOption6.UseVisualStyleBackColor = True
        '
        'RadioOption7
        '
        Me.RadioOption7.AutoSize = True
        Me.RadioOption7.Location = New System.Drawing.Point(77, 235)
        Me.RadioOption7.Name = "RadioButton7"
        Me.RadioOption7.Size = New System.Drawing.Size(90, 17)
        Me.RadioOption7.TabIndex = 13
        Me.RadioOption7.TabStop = True
        Me.RadioOption7.Tag = ""
        Me.RadioOption7.Text = "RadioButton7"
        Me.RadioOption7.UseVisualStyleBackColor = True
        '
        'RadioOption8
        '
        Me.RadioOption8.AutoSize = True
        Me.RadioOption8.Location = New System.Drawing.Point(77, 260)
        Me.RadioOption8.Name = "RadioButton8"
        Me.RadioOption8.Size = New System.Drawing.Size(90, 17)
        Me.RadioOption8.TabIndex = 14
        Me.RadioOption8.TabStop = True
        Me.RadioOption8.Tag = ""
        Me.RadioOption8.Text = "RadioButton8"
        Me.RadioOption8.UseVisualStyleBackColor = True
        '
        'ViewDocumentButton
        '
        Me.ViewDocumentButton.Location = New System.Drawing.Point(147, 386)
        Me.ViewDocumentButton.Name = "cmdVerDocumento"
        Me.ViewDocumentButton.Size = New System.Drawing.Size(104, 46)
        Me.ViewDocumentButton.TabIndex = 15
        Me.ViewDocumentButton.Text = "VER DOCUMENTO"
        Me.ViewDocumentButton.UseVisualStyleBackColor = True
        '
        'GeneratePdfButton
        '
        Me.GeneratePdfButton.Location = New System.Drawing.Point(29, 386)
        Me.GeneratePdfButton.Name = "cmdDeclaracionResponsable"
        Me.GeneratePdfButton.Size = New System.Drawing.Size(104, 46)
        Me.GeneratePdfButton.TabIndex = 16
        Me.GeneratePdfButton.Text = "GENERAR PDF VERIFACTU"
        Me.GeneratePdfButton.UseVisualStyleBackColor = True
        '
        'ControlFiscalSelectorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 455)
        Me.Controls.Add(Me.GeneratePdfButton)
        Me.Controls.Add(Me.ViewDocumentButton)
        Me.Controls.Add(Me.RadioOption8)
        Me.Controls.Add(Me.RadioOption7)
        Me.Controls.Add(Me.RadioOption6)
        Me.Controls.Add(Me.RadioOption5)
        Me.Controls.Add(Me.RadioOption4)
        Me.Controls.Add(Me.RadioOption3)
        Me.Controls.Add(Me.RadioOption2)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.RadioOption1)
        Me.Controls.Add(Me.ActivateButton)
        Me.Controls.Add(Me.ExitButton)
        Me.Name = "FormSelectorControlFiscalDesarrollo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormSelectorControlFiscalDesarrollo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ExitButton As Button
    Friend WithEvents ActivateButton As Button
    Friend WithEvents RadioOption1 As RadioButton
    Friend WithEvents HeaderLabel As Label
    Friend WithEvents RadioOption2 As RadioButton
    Friend WithEvents RadioOption3 As RadioButton
    Friend WithEvents RadioOption4 As RadioButton
    Friend WithEvents RadioOption5 As RadioButton
    Friend WithEvents RadioOption6 As RadioButton
    Friend WithEvents RadioOption7 As RadioButton
    Friend WithEvents RadioOption8 As RadioButton
    Friend WithEvents ViewDocumentButton As Button
    Friend WithEvents GeneratePdfButton As Button
End Class
