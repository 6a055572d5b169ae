''' <summary>
''' A ToolStripRENVEREL whose background is made transparent when it is constructed.
''' </summary>
Public Class TellaNoToolStrip
    Inherits ToolStripRENVEREL

    Public Sub New()
        ' Crear color transparente
        Me.BackColor = Color.Transparent
    End Sub

End Class
