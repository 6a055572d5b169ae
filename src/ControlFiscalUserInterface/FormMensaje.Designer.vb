<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormMensaje
  Inherits System.Windows.Forms.Form

  'Form reemplaza a Dispose para limpiar la lista de componentes.
  <System.Diagnostics.DebuggerNonUserCode()>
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
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
    Me.lblAviso = New System.Windows.Forms.Label()
    Me.LblCaption = New System.Windows.Forms.Label()
    Me.Boton1 = New System.Windows.Forms.Button()
    Me.Boton2 = New System.Windows.Forms.Button()
    Me.Boton3 = New System.Windows.Forms.Button()
    Me.Icono = New System.Windows.Forms.PictureBox()
    CType(Me.Icono, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'lblAviso
    '
    Me.lblAviso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.lblAviso.BackColor = System.Drawing.Color.Transparent
    Me.lblAviso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblAviso.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAviso.ForeColor = System.Drawing.Color.White
    Me.lblAviso.Location = New System.Drawing.Point(77, 42)
    Me.lblAviso.Name = "lblAviso"
    Me.lblAviso.Size = New System.Drawing.Size(344, 65)
    Me.lblAviso.TabIndex = 33
    Me.lblAviso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'LblCaption
    '
    Me.LblCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.LblCaption.Dock = System.Windows.Forms.DockStyle.Top
    Me.LblCaption.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.LblCaption.Location = New System.Drawing.Point(0, 0)
    Me.LblCaption.Name = "LblCaption"
    Me.LblCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.LblCaption.Size = New System.Drawing.Size(432, 35)
    Me.LblCaption.TabIndex = 75
    Me.LblCaption.Text = "¡ A T E N C I Ó N !"
    Me.LblCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Boton1
    '
    Me.Boton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Boton1.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Boton1.Location = New System.Drawing.Point(302, 123)
    Me.Boton1.Name = "Boton1"
    Me.Boton1.Size = New System.Drawing.Size(120, 50)
    Me.Boton1.TabIndex = 81
    Me.Boton1.Text = "XXX"
    '
    'Boton2
    '
    Me.Boton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Boton2.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Boton2.Location = New System.Drawing.Point(158, 123)
    Me.Boton2.Name = "Boton2"
    Me.Boton2.Size = New System.Drawing.Size(120, 50)
    Me.Boton2.TabIndex = 80
    Me.Boton2.Text = "XXX"
    '
    'Boton3
    '
    Me.Boton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Boton3.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Boton3.Location = New System.Drawing.Point(14, 123)
    Me.Boton3.Name = "Boton3"
    Me.Boton3.Size = New System.Drawing.Size(120, 50)
    Me.Boton3.TabIndex = 79
    Me.Boton3.Text = "XXX"
    '
    'Icono
    '
    Me.Icono.BackColor = System.Drawing.Color.Transparent
    Me.Icono.Image = My.Resources.Resources.Ico_Error
    Me.Icono.Location = New System.Drawing.Point(6, 42)
    Me.Icono.Name = "Icono"
    Me.Icono.Size = New System.Drawing.Size(64, 64)
    Me.Icono.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.Icono.TabIndex = 3
    Me.Icono.TabStop = False
    '
    'FormMensaje
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.WhiteSmoke
    Me.ClientSize = New System.Drawing.Size(432, 180)
    Me.ControlBox = False
    Me.Controls.Add(Me.Icono)
    Me.Controls.Add(Me.lblAviso)
    Me.Controls.Add(Me.LblCaption)
    Me.Controls.Add(Me.Boton1)
    Me.Controls.Add(Me.Boton2)
    Me.Controls.Add(Me.Boton3)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
    Me.KeyPreview = True
    Me.Name = "FormMensaje"
    Me.ShowIcon = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    CType(Me.Icono, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents LblCaption As Label
  Friend WithEvents Boton3 As Button
  Friend WithEvents Boton1 As Button
  Friend WithEvents Boton2 As Button
  Friend WithEvents Icono As PictureBox
  Friend WithEvents lblAviso As Label
End Class
