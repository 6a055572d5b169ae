<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PLUVending2
    Inherits System.Windows.Forms.UserControl

    'UserControl invalida a Dispose para limpiar la lista de componentes.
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

    'Requerido por Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TimerAviso = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'TimerAviso
        '
        '
        'PLUVending2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "PLUVending2"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TimerAviso As Timer
End Class
