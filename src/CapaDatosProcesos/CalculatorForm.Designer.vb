Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalculatorForm
    Inherits FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.FirstButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SecondButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Calculator
        '
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(0, 14)
        Me.Calculator.Name = "Calculator"
        Me.Calculator.Size = New System.Drawing.Size(213, 266)
        Me.Calculator.TabIndex = 0
        '
        'FirstButton
        '
        Me.FirstButton.BackColor = System.Drawing.Color.White
        Me.FirstButton.Location = New System.Drawing.Point(0, 280)
        Me.FirstButton.Name = "FirstButton"
        Me.FirstButton.Size = New System.Drawing.Size(213, 29)
        Me.FirstButton.TabIndex = 5
        Me.FirstButton.Text = "EN EFECTIVO"
        Me.FirstButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SecondButton
        '
        Me.SecondButton.BackColor = System.Drawing.Color.White
        Me.SecondButton.Location = New System.Drawing.Point(0, 315)
        Me.SecondButton.Name = "SecondButton"
        Me.SecondButton.Size = New System.Drawing.Size(213, 29)
        Me.SecondButton.TabIndex = 6
        Me.SecondButton.Text = "CON TARJETA"
        Me.SecondButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.AmountLabel.Location = New System.Drawing.Point(48, 0)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(126, 17)
        Me.AmountLabel.TabIndex = 1
        Me.AmountLabel.Text = "PAGO TARJETA"
        '
        'CalculatorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(215, 377)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.SecondButton)
        Me.Controls.Add(Me.FirstButton)
        Me.Controls.Add(Me.Calculator)
        Me.Name = "FormPagoTarj"
        Me.Controls.SetChildIndex(Me.Calculator, 0)
        Me.Controls.SetChildIndex(Me.FirstButton, 0)
        Me.Controls.SetChildIndex(Me.SecondButton, 0)
        Me.Controls.SetChildIndex(Me.AmountLabel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Calculator As zCalculadora
    Friend WithEvents FirstButton As TellaNoBotonSinFoco
    Friend WithEvents SecondButton As TellaNoBotonSinFoco
    Friend WithEvents AmountLabel As Label
End Class
