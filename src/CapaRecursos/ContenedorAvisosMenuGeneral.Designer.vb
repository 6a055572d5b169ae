<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContenedorAvisosMenuGeneral
    Inherits System.Windows.Forms.FlowLayoutPanel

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
        SuspendLayout()
        '
        ' ContenedorAvisosMenuGeneral
        '
        AutoScroll = True
        FlowDirection = FlowDirection.BottomUp
        Location = New Point(0, 0)
        Margin = New Padding(0)
        Name = "FlowLayoutPanelAvisos"
        RightToLeft = RightToLeft.Yes
        BackColor = Color.Transparent
        Name = "ContenedorAvisosMenuGeneral"
        Size = New Size(502, 150)
        ResumeLayout(False)
    End Sub

End Class
