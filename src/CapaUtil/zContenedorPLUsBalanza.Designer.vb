<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zContenedorPLUsBalanza
    Inherits System.Windows.Forms.Control

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If Not Me.disposedValue Then
                'Todavía no se han liberado recursos.
                Me.zLiberarRecursos()
            End If

            Me.disposedValue = True

            If disposing Then
                If Not (components Is Nothing) Then
                    'Liberación explícita: Disposing=True indica que es una liberación explícita.
                    components.Dispose()
                End If
            End If

        Finally
            'No olvidar siempre realizar la llamada al método de la clase
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

End Class
