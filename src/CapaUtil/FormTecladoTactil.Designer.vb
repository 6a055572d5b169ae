<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTecladoTactil
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Teclado = New CapaUtil.zTecladoTactil()
        Me.SuspendLayout()
        '
        'Teclado
        '
        Me.Teclado.BackColor = System.Drawing.SystemColors.Control
        Me.Teclado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Teclado.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Teclado.Location = New System.Drawing.Point(2, 2)
        Me.Teclado.Name = "Teclado"
        Me.Teclado.Size = New System.Drawing.Size(700, 320)
        Me.Teclado.TabIndex = 0
        Me.Teclado.zColorFondoTitulo = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Teclado.zColorFuenteTitulo = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Teclado.zControlTexto = Nothing
        Me.Teclado.zCursores = True
        Me.Teclado.zEntradaTexto = True
        Me.Teclado.zEnviarPulsacionToParentOwner = False
        Me.Teclado.zPosicionFija = False
        Me.Teclado.zTitulo = "Descripción Teclado"
        Me.Teclado.zVisualizarTitulo = True
        '
        'FormTecladoTactil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(704, 324)
        Me.ControlBox = False
        Me.Controls.Add(Me.Teclado)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTecladoTactil"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Teclado As CapaUtil.zTecladoTactil
End Class
