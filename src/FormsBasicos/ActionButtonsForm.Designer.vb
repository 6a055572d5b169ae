Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ActionButtonsForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.FirstButton = New TellaNoBotonClick
        Me.SecondButton = New TellaNoBotonClick
        Me.ThirdButton = New TellaNoBotonClick
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(396, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "¿Aplicar los cambios a los perfiles de terminal?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FirstButton
        '
        Me.FirstButton.Location = New System.Drawing.Point(12, 64)
        Me.FirstButton.Name = "FirstButton"
        Me.FirstButton.Size = New System.Drawing.Size(124, 48)
        Me.FirstButton.Text = "NO"
        Me.FirstButton.TabIndex = 1
        '
        'SecondButton
        '
        Me.SecondButton.Location = New System.Drawing.Point(148, 64)
        Me.SecondButton.Name = "SecondButton"
        Me.SecondButton.Size = New System.Drawing.Size(124, 48)
        Me.SecondButton.Text = "SELECCIONAR"
        Me.SecondButton.TabIndex = 2
        '
        'ThirdButton
        '
        Me.ThirdButton.Location = New System.Drawing.Point(284, 64)
        Me.ThirdButton.Name = "ThirdButton"
        Me.ThirdButton.Size = New System.Drawing.Size(124, 48)
        Me.ThirdButton.Text = "TODOS"
        Me.ThirdButton.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.FirstButton)
        Me.Panel1.Controls.Add(Me.SecondButton)
        Me.Panel1.Controls.Add(Me.ThirdButton)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(420, 124)
        Me.Panel1.TabIndex = 0
        '
        'ActionButtonsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 124)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ActionButtonsForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Perfiles de Terminal"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FirstButton As TellaNoBotonClick
    Friend WithEvents SecondButton As TellaNoBotonClick
    Friend WithEvents ThirdButton As TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
