<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInfoConReloj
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
        Me.components = New System.ComponentModel.Container()
        Me.Linea1 = New System.Windows.Forms.Label()
        Me.Linea2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LabelReloj = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Linea1
        '
        Me.Linea1.AutoSize = True
        Me.Linea1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linea1.Location = New System.Drawing.Point(21, 7)
        Me.Linea1.Name = "Linea1"
        Me.Linea1.Size = New System.Drawing.Size(25, 20)
        Me.Linea1.TabIndex = 0
        Me.Linea1.Text = "xx"
        '
        'Linea2
        '
        Me.Linea2.AutoSize = True
        Me.Linea2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linea2.Location = New System.Drawing.Point(21, 35)
        Me.Linea2.Name = "Linea2"
        Me.Linea2.Size = New System.Drawing.Size(24, 16)
        Me.Linea2.TabIndex = 1
        Me.Linea2.Text = "yy"
        '
        'Timer1
        '
        '
        'LabelReloj
        '
        Me.LabelReloj.AutoSize = True
        Me.LabelReloj.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelReloj.Location = New System.Drawing.Point(256, 61)
        Me.LabelReloj.Name = "LabelReloj"
        Me.LabelReloj.Size = New System.Drawing.Size(108, 39)
        Me.LabelReloj.TabIndex = 2
        Me.LabelReloj.Text = "00:00"
        '
        'FormInfoConReloj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(620, 99)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelReloj)
        Me.Controls.Add(Me.Linea2)
        Me.Controls.Add(Me.Linea1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormInfoConReloj"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PROGRESS"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Linea1 As System.Windows.Forms.Label
    Friend WithEvents Linea2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LabelReloj As System.Windows.Forms.Label
End Class
