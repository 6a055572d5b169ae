<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPosicionYTamanyo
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
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxAnchura = New System.Windows.Forms.TextBox()
        Me.TextBoxAltura = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxY = New System.Windows.Forms.TextBox()
        Me.TextBoxX = New System.Windows.Forms.TextBox()
        Me.ButtonCambiar = New CapaUtil.TellaNoBotonClick()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PanelPpal.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.SuspendLayout
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GroupBox1)
        Me.PanelPpal.Controls.Add(Me.ButtonCambiar)
        Me.PanelPpal.Size = New System.Drawing.Size(195, 139)
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Location = New System.Drawing.Point(81, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 15)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Anchura"
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Location = New System.Drawing.Point(82, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 15)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Altura"
        '
        'TextBoxAnchura
        '
        Me.TextBoxAnchura.Location = New System.Drawing.Point(140, 54)
        Me.TextBoxAnchura.Name = "TextBoxAnchura"
        Me.TextBoxAnchura.Size = New System.Drawing.Size(45, 21)
        Me.TextBoxAnchura.TabIndex = 41
        '
        'TextBoxAltura
        '
        Me.TextBoxAltura.Location = New System.Drawing.Point(140, 19)
        Me.TextBoxAltura.Name = "TextBoxAltura"
        Me.TextBoxAltura.Size = New System.Drawing.Size(45, 21)
        Me.TextBoxAltura.TabIndex = 40
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(6, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 15)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Y"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 15)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "X"
        '
        'TextBoxY
        '
        Me.TextBoxY.Location = New System.Drawing.Point(26, 55)
        Me.TextBoxY.Name = "TextBoxY"
        Me.TextBoxY.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxY.TabIndex = 37
        '
        'TextBoxX
        '
        Me.TextBoxX.Location = New System.Drawing.Point(27, 19)
        Me.TextBoxX.Name = "TextBoxX"
        Me.TextBoxX.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxX.TabIndex = 36
        '
        'ButtonCambiar
        '
        Me.ButtonCambiar.Location = New System.Drawing.Point(53, 91)
        Me.ButtonCambiar.Name = "ButtonCambiar"
        Me.ButtonCambiar.Size = New System.Drawing.Size(88, 32)
        Me.ButtonCambiar.TabIndex = 44
        Me.ButtonCambiar.Text = "Cambiar"
        Me.ButtonCambiar.UseVisualStyleBackColor = true
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBoxX)
        Me.GroupBox1.Controls.Add(Me.TextBoxY)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBoxAltura)
        Me.GroupBox1.Controls.Add(Me.TextBoxAnchura)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 87)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = false
        '
        'FormPosicionYTamanyo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 15!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(195, 139)
        Me.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KeyPreview = true
        Me.MaximumSize = New System.Drawing.Size(207, 175)
        Me.MinimumSize = New System.Drawing.Size(207, 175)
        Me.Name = "FormPosicionYTamanyo"
        Me.RightToLeftLayout = true
        Me.ShowInTaskbar = false
        Me.Text = "Posición y Tamaño"
        Me.PanelPpal.ResumeLayout(false)
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAnchura As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAltura As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxY As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxX As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCambiar As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
