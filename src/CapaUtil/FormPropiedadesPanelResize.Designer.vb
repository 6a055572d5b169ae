<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPropiedadesPanelResize
    Inherits FormBaseVisual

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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ButtonTexto = New CapaUtil.TellaNoBotonClick()
        Me.ButtonImagen = New CapaUtil.TellaNoBotonClick()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ButtonBorde = New CapaUtil.TellaNoBotonClick()
        Me.ButtonCondiciones = New CapaUtil.TellaNoBotonClick()
        Me.ButtonSalir = New CapaUtil.TellaNoBotonClick()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ColorFondoTellaNoEditorColor = New CapaUtil.TellaNoEditorColor()
        Me.Panel1.SuspendLayout()
        CType(Me.ColorFondoTellaNoEditorColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonTexto
        '
        Me.ButtonTexto.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonTexto.Location = New System.Drawing.Point(0, 0)
        Me.ButtonTexto.Name = "ButtonTexto"
        Me.ButtonTexto.Size = New System.Drawing.Size(169, 33)
        Me.ButtonTexto.TabIndex = 37
        Me.ButtonTexto.Text = "Texto"
        Me.ButtonTexto.UseVisualStyleBackColor = True
        '
        'ButtonImagen
        '
        Me.ButtonImagen.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonImagen.Location = New System.Drawing.Point(0, 33)
        Me.ButtonImagen.Name = "ButtonImagen"
        Me.ButtonImagen.Size = New System.Drawing.Size(169, 33)
        Me.ButtonImagen.TabIndex = 28
        Me.ButtonImagen.Text = "Imagen"
        Me.ButtonImagen.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ButtonBorde
        '
        Me.ButtonBorde.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonBorde.Location = New System.Drawing.Point(0, 66)
        Me.ButtonBorde.Name = "ButtonBorde"
        Me.ButtonBorde.Size = New System.Drawing.Size(169, 33)
        Me.ButtonBorde.TabIndex = 33
        Me.ButtonBorde.Text = "Borde"
        Me.ButtonBorde.UseVisualStyleBackColor = True
        '
        'ButtonCondiciones
        '
        Me.ButtonCondiciones.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonCondiciones.Location = New System.Drawing.Point(0, 160)
        Me.ButtonCondiciones.Name = "ButtonCondiciones"
        Me.ButtonCondiciones.Size = New System.Drawing.Size(169, 33)
        Me.ButtonCondiciones.TabIndex = 36
        Me.ButtonCondiciones.Text = "Condiciones"
        Me.ButtonCondiciones.UseVisualStyleBackColor = True
        '
        'ButtonSalir
        '
        Me.ButtonSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonSalir.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonSalir.Location = New System.Drawing.Point(0, 193)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.Size = New System.Drawing.Size(169, 33)
        Me.ButtonSalir.TabIndex = 38
        Me.ButtonSalir.Text = "Salir"
        Me.ButtonSalir.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ColorFondoTellaNoEditorColor)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 99)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(169, 61)
        Me.Panel1.TabIndex = 40
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(64, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 15)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Fondo"
        '
        'ColorFondoTellaNoEditorColor
        '
        Me.ColorFondoTellaNoEditorColor.AllowEmpty = False
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.ColorFondoTellaNoEditorColor.Appearance = Appearance1
        Me.ColorFondoTellaNoEditorColor.DefaultColor = System.Drawing.Color.White
        Me.ColorFondoTellaNoEditorColor.Location = New System.Drawing.Point(11, 29)
        Me.ColorFondoTellaNoEditorColor.Name = "ColorFondoTellaNoEditorColor"
        Me.ColorFondoTellaNoEditorColor.Size = New System.Drawing.Size(144, 22)
        Me.ColorFondoTellaNoEditorColor.TabIndex = 39
        Me.ColorFondoTellaNoEditorColor.Text = "White"
        '
        'FormPropiedadesPanelResize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(169, 270)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonSalir)
        Me.Controls.Add(Me.ButtonCondiciones)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonBorde)
        Me.Controls.Add(Me.ButtonImagen)
        Me.Controls.Add(Me.ButtonTexto)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FormPropiedadesPanelResize"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Propiedades"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ColorFondoTellaNoEditorColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonImagen As CapaUtil.TellaNoBotonClick
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents FontDialog1 As FontDialog
    Friend WithEvents ButtonBorde As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonCondiciones As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonTexto As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSalir As CapaUtil.TellaNoBotonClick
    Friend WithEvents ColorFondoTellaNoEditorColor As CapaUtil.TellaNoEditorColor
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
End Class
