<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zContenedorPLUs
    Inherits System.Windows.Forms.Control

    ''' <summary>
    ''' LLamada por el propio Framework para destruir el control y liberar 
    ''' los recursos utilizados por el propio control
    ''' </summary>
    ''' <param name="disposing">Llamada por el usuario o por el colector de basura</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            'Si no se ha destruido aún
            If Not Me.disposedValue Then
                'Liberar los recursos pertinentes (Si hubiera alguno)
                'Y Quitar la información enganchada a otros métodos para que no exitan 
                'Referencias que hagan que no se libere la información dentro del Garbage collect
                Call zLiberarRecursos()
            End If
            Me.disposedValue = True
            ' Se llama cuando llega al colector automático o a un Dispose
            ' Se llama con un parámetro boolean que puede ser True o False
            '   True para ser llamado por el usuario
            '   False para ser llamado por el colector
            ' Si se llama por un usuario se puede acceder a objetos aún vivos,
            ' en la máquina del Framework o la virtual, sin embargo el orden de llamada 
            ' de colector automático no es predecible.
            If disposing Then
                If components IsNot Nothing Then components.Dispose()
            End If
        Finally
            ' Llamar explicitamente al destructor del padre 
            '(Que llamara con true o false como valor de disposing)
            MyBase.Dispose(disposing)
        End Try

    End Sub

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de componentes requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de componentes. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

End Class
