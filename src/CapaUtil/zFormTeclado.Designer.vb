<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zFormTeclado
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
        Me.ZTecladoTactil1 = New CapaUtil.zTecladoTactil()
        Me.SuspendLayout()
        '
        'ZTecladoTactil1
        '
        Me.ZTecladoTactil1.BackColor = System.Drawing.SystemColors.Control
        Me.ZTecladoTactil1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ZTecladoTactil1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZTecladoTactil1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZTecladoTactil1.Location = New System.Drawing.Point(0, 0)
        Me.ZTecladoTactil1.Name = "ZTecladoTactil1"
        Me.ZTecladoTactil1.Size = New System.Drawing.Size(700, 250)
        Me.ZTecladoTactil1.TabIndex = 0
        Me.ZTecladoTactil1.zColorFondoTitulo = System.Drawing.Color.White
        Me.ZTecladoTactil1.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.ZTecladoTactil1.zControlTexto = Nothing
        Me.ZTecladoTactil1.zCursores = True
        Me.ZTecladoTactil1.zEntradaTexto = False
        Me.ZTecladoTactil1.zEnviarPulsacionToParentOwner = True
        Me.ZTecladoTactil1.zPosicionFija = False
        Me.ZTecladoTactil1.zTitulo = "Descripción Teclado"
        Me.ZTecladoTactil1.zVisualizarTitulo = False
        '
        'zFormTeclado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(700, 250)
        Me.ControlBox = False
        Me.Controls.Add(Me.ZTecladoTactil1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "zFormTeclado"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ZTecladoTactil1 As CapaUtil.zTecladoTactil
End Class
