<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zBotoneraTPV
    Inherits System.Windows.Forms.Control

    'Control reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If Not disposedValue Then
                'Aquí liberaremos los recursos no administrados (unmanaged resources)
                zLiberarRecursos()
            End If

            disposedValue = True

            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Llamamos al evento padre
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de componentes
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de componentes necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de componentes.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
    End Sub

End Class
