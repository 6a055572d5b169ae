<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Salon
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.TimerMoverMesa = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Salon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBuffered = True
        Me.MinimumSize = New System.Drawing.Size(100, 100)
        Me.Name = "Salon"
        Me.Size = New System.Drawing.Size(748, 401)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TimerMoverMesa As System.Windows.Forms.Timer

End Class
