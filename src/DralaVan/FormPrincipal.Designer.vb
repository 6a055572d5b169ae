<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPrincipal
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblPuertoIPALL = New System.Windows.Forms.Label()
        Me.txtIPALL = New System.Windows.Forms.TextBox()
        Me.btnIPALL = New System.Windows.Forms.Button()
        Me.txtSalir = New System.Windows.Forms.Button()
        Me.lblInstancia = New System.Windows.Forms.Label()
        Me.txtInstancia = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblPuertoIPALL
        '
        Me.lblPuertoIPALL.AutoSize = True
        Me.lblPuertoIPALL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuertoIPALL.Location = New System.Drawing.Point(12, 72)
        Me.lblPuertoIPALL.Name = "lblPuertoIPALL"
        Me.lblPuertoIPALL.Size = New System.Drawing.Size(72, 15)
        Me.lblPuertoIPALL.TabIndex = 6
        Me.lblPuertoIPALL.Text = "Puerto IPAll"
        '
        'txtIPALL
        '
        Me.txtIPALL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIPALL.Location = New System.Drawing.Point(118, 68)
        Me.txtIPALL.Name = "txtIPALL"
        Me.txtIPALL.Size = New System.Drawing.Size(71, 21)
        Me.txtIPALL.TabIndex = 5
        Me.txtIPALL.Text = "60012"
        Me.txtIPALL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnIPALL
        '
        Me.btnIPALL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIPALL.Location = New System.Drawing.Point(195, 68)
        Me.btnIPALL.Name = "btnIPALL"
        Me.btnIPALL.Size = New System.Drawing.Size(96, 23)
        Me.btnIPALL.TabIndex = 4
        Me.btnIPALL.Text = "Asignar"
        Me.btnIPALL.UseVisualStyleBackColor = True
        '
        'txtSalir
        '
        Me.txtSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalir.Location = New System.Drawing.Point(235, 291)
        Me.txtSalir.Name = "txtSalir"
        Me.txtSalir.Size = New System.Drawing.Size(149, 42)
        Me.txtSalir.TabIndex = 7
        Me.txtSalir.Text = "SALIR"
        Me.txtSalir.UseVisualStyleBackColor = True
        '
        'lblInstancia
        '
        Me.lblInstancia.AutoSize = True
        Me.lblInstancia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstancia.Location = New System.Drawing.Point(12, 32)
        Me.lblInstancia.Name = "lblInstancia"
        Me.lblInstancia.Size = New System.Drawing.Size(86, 15)
        Me.lblInstancia.TabIndex = 9
        Me.lblInstancia.Text = "Instancia SQL"
        '
        'txtInstancia
        '
        Me.txtInstancia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInstancia.Location = New System.Drawing.Point(118, 28)
        Me.txtInstancia.Name = "txtInstancia"
        Me.txtInstancia.Size = New System.Drawing.Size(121, 21)
        Me.txtInstancia.TabIndex = 8
        Me.txtInstancia.Text = "ALLATIXCF"
        '
        'FormPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(415, 358)
        Me.Controls.Add(Me.lblInstancia)
        Me.Controls.Add(Me.txtInstancia)
        Me.Controls.Add(Me.txtSalir)
        Me.Controls.Add(Me.lblPuertoIPALL)
        Me.Controls.Add(Me.txtIPALL)
        Me.Controls.Add(Me.btnIPALL)
        Me.Name = "FormPrincipal"
        Me.Text = "UTILIDADES SQL"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPuertoIPALL As Label
    Friend WithEvents txtIPALL As TextBox
    Friend WithEvents btnIPALL As Button
    Friend WithEvents txtSalir As Button
    Friend WithEvents lblInstancia As Label
    Friend WithEvents txtInstancia As TextBox
End Class
