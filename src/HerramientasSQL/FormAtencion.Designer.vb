<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAtencion
    Inherits CapaUtil.FormBaseVisualConPie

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAtencion))
        Me.LabelMsgAviso = New System.Windows.Forms.Label()
        Me.LabelAtencion = New System.Windows.Forms.Label()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.LabelPassword = New System.Windows.Forms.Label()
        Me.AceptarBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.CancelarBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelarBotonNaranja)
        Me.PanelPie.Controls.Add(Me.AceptarBotonNaranja)
        Me.PanelPie.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelPie.Location = New System.Drawing.Point(0, 300)
        Me.PanelPie.Size = New System.Drawing.Size(630, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.LabelPassword)
        Me.PanelPpal.Controls.Add(Me.PasswordTextBox)
        Me.PanelPpal.Controls.Add(Me.LabelMsgAviso)
        Me.PanelPpal.Controls.Add(Me.LabelAtencion)
        Me.PanelPpal.Size = New System.Drawing.Size(630, 369)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LabelAtencion, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LabelMsgAviso, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PasswordTextBox, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LabelPassword, 0)
        '
        'LabelMsgAviso
        '
        Me.LabelMsgAviso.BackColor = System.Drawing.Color.Gray
        Me.LabelMsgAviso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelMsgAviso.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMsgAviso.ForeColor = System.Drawing.Color.White
        Me.LabelMsgAviso.Location = New System.Drawing.Point(12, 40)
        Me.LabelMsgAviso.Name = "LabelMsgAviso"
        Me.LabelMsgAviso.Size = New System.Drawing.Size(606, 202)
        Me.LabelMsgAviso.TabIndex = 2
        Me.LabelMsgAviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAtencion
        '
        Me.LabelAtencion.BackColor = System.Drawing.Color.Red
        Me.LabelAtencion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelAtencion.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAtencion.ForeColor = System.Drawing.Color.White
        Me.LabelAtencion.Location = New System.Drawing.Point(12, 9)
        Me.LabelAtencion.Name = "LabelAtencion"
        Me.LabelAtencion.Size = New System.Drawing.Size(606, 31)
        Me.LabelAtencion.TabIndex = 3
        Me.LabelAtencion.Text = "¡¡¡ ATENCIÓN !!!     ¡¡¡ ATENCIÓN !!!     ¡¡¡ ATENCIÓN !!!"
        Me.LabelAtencion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Location = New System.Drawing.Point(186, 254)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(232, 26)
        Me.PasswordTextBox.TabIndex = 4
        '
        'LabelPassword
        '
        Me.LabelPassword.AutoSize = True
        Me.LabelPassword.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPassword.Location = New System.Drawing.Point(12, 258)
        Me.LabelPassword.Name = "LabelPassword"
        Me.LabelPassword.Size = New System.Drawing.Size(167, 16)
        Me.LabelPassword.TabIndex = 5
        Me.LabelPassword.Text = "PASSWORD DE ACCESO:"
        '
        'AceptarBotonNaranja
        '
        Me.AceptarBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.AceptarBotonNaranja.ConHover = True
        Me.AceptarBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AceptarBotonNaranja.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AceptarBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.botonOK
        Me.AceptarBotonNaranja.Image = Nothing
        Me.AceptarBotonNaranja.Location = New System.Drawing.Point(348, 11)
        Me.AceptarBotonNaranja.Name = "AceptarBotonNaranja"
        Me.AceptarBotonNaranja.Size = New System.Drawing.Size(150, 45)
        Me.AceptarBotonNaranja.TabIndex = 10
        Me.AceptarBotonNaranja.Text = "Aceptar"
        Me.AceptarBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelarBotonNaranja
        '
        Me.CancelarBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.CancelarBotonNaranja.ConHover = True
        Me.CancelarBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelarBotonNaranja.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelarBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.botonCancelar
        Me.CancelarBotonNaranja.Image = Nothing
        Me.CancelarBotonNaranja.Location = New System.Drawing.Point(131, 11)
        Me.CancelarBotonNaranja.Name = "CancelarBotonNaranja"
        Me.CancelarBotonNaranja.Size = New System.Drawing.Size(150, 45)
        Me.CancelarBotonNaranja.TabIndex = 11
        Me.CancelarBotonNaranja.Text = "Salir"
        Me.CancelarBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormAtencion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 369)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "FormAtencion"
        Me.Text = "Herramientas SQL"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelMsgAviso As Label
    Friend WithEvents LabelAtencion As Label
    Friend WithEvents PasswordTextBox As TextBox
    Friend WithEvents LabelPassword As Label
    Friend WithEvents CancelarBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents AceptarBotonNaranja As CapaRecursos.BotonNaranja
End Class
