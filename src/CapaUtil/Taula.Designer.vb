<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Taula
    Inherits System.Windows.Forms.Control

    Private components As System.ComponentModel.IContainer

    ' La clase Control reemplaza el método Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If

            If Not mTexturaMesa Is Nothing Then
                mTexturaMesa.Dispose()
                mTexturaMesa = Nothing
            End If

            If Not f Is Nothing Then f.Dispose()
            If Not sf Is Nothing Then sf.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        SuspendLayout()
        ResumeLayout(False)
    End Sub

End Class
