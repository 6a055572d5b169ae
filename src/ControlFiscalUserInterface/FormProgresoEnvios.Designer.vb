<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormProgresoEnvios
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
        Me.Titulo = New System.Windows.Forms.Label
        Me.cmdCancelar = New System.Windows.Forms.Button
        Me.Icono = New System.Windows.Forms.PictureBox
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.cmdAceptar = New System.Windows.Forms.Button
        Me.lblProgreso = New System.Windows.Forms.TextBox
        CType(Me.Icono, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Titulo
        '
        Me.Titulo.BackColor = System.Drawing.Color.Navy
        Me.Titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Titulo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titulo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Titulo.Location = New System.Drawing.Point(0, 0)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(664, 44)
        Me.Titulo.TabIndex = 7
        Me.Titulo.Text = "TICKETBAI: PROGRESO DE ENVÍOS WEB"
        Me.Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdCancelar.Location = New System.Drawing.Point(242, 334)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(181, 44)
        Me.cmdCancelar.TabIndex = 27
        Me.cmdCancelar.Text = "CANCELAR"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'Icono
        '
        Me.Icono.BackColor = System.Drawing.Color.Transparent
        Me.Icono.Image = My.Resources.Resources.Ico_Error
        Me.Icono.Location = New System.Drawing.Point(18, 70)
        Me.Icono.Name = "Icono"
        Me.Icono.Size = New System.Drawing.Size(64, 64)
        Me.Icono.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Icono.TabIndex = 35
        Me.Icono.TabStop = False
        Me.Icono.Visible = False
        '
        'BackgroundWorker1
        '
        '
        'cmdAceptar
        '
        Me.cmdAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAceptar.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmdAceptar.Location = New System.Drawing.Point(428, 334)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.Size = New System.Drawing.Size(181, 44)
        Me.cmdAceptar.TabIndex = 36
        Me.cmdAceptar.Text = "ACEPTAR"
        Me.cmdAceptar.UseVisualStyleBackColor = True
        Me.cmdAceptar.Visible = False
        '
        'lblProgreso
        '
        Me.lblProgreso.BackColor = System.Drawing.Color.LightGray
        Me.lblProgreso.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblProgreso.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblProgreso.Location = New System.Drawing.Point(90, 70)
        Me.lblProgreso.Multiline = True
        Me.lblProgreso.Name = "lblProgreso"
        Me.lblProgreso.ReadOnly = True
        Me.lblProgreso.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.lblProgreso.Size = New System.Drawing.Size(564, 253)
        Me.lblProgreso.TabIndex = 37
        '
        'FormProgresoEnvios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(664, 396)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblProgreso)
        Me.Controls.Add(Me.cmdAceptar)
        Me.Controls.Add(Me.Icono)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.Titulo)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormProgresoEnvios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Icono, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Titulo As System.Windows.Forms.Label
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents Icono As System.Windows.Forms.PictureBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents cmdAceptar As System.Windows.Forms.Button
    Friend WithEvents lblProgreso As System.Windows.Forms.TextBox
End Class
