<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConexionVerDatosForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents ConnectionGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents UserValueBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataPortBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents WcfPortBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents WcfIpBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DataIpBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DescriptionBox As CapaUtil.TellaNoLabelFormat
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.ConnectionGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UserValueBox = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DataPortBox = New CapaUtil.TellaNoLabelFormat()
        Me.WcfPortBox = New CapaUtil.TellaNoLabelFormat()
        Me.WcfIpBox = New CapaUtil.TellaNoLabelFormat()
        Me.DataIpBox = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DescriptionBox = New CapaUtil.TellaNoLabelFormat()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ConnectionGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 186)
        Me.PanelPie.Size = New System.Drawing.Size(799, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ConnectionGroupBox)
        Me.PanelPpal.Size = New System.Drawing.Size(799, 255)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ConnectionGroupBox, 0)
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(320, 11)
        Me.ExitButton.Name = "SalirBotonNaranja"
        Me.ExitButton.Size = New System.Drawing.Size(122, 45)
        Me.ExitButton.TabIndex = 0
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConnectionGroupBox
        '
        Me.ConnectionGroupBox.BackColor = System.Drawing.Color.White
        Me.ConnectionGroupBox.Controls.Add(Me.Label7)
        Me.ConnectionGroupBox.Controls.Add(Me.UserValueBox)
        Me.ConnectionGroupBox.Controls.Add(Me.Label6)
        Me.ConnectionGroupBox.Controls.Add(Me.DataPortBox)
        Me.ConnectionGroupBox.Controls.Add(Me.WcfPortBox)
        Me.ConnectionGroupBox.Controls.Add(Me.WcfIpBox)
        Me.ConnectionGroupBox.Controls.Add(Me.DataIpBox)
        Me.ConnectionGroupBox.Controls.Add(Me.Label4)
        Me.ConnectionGroupBox.Controls.Add(Me.Label3)
        Me.ConnectionGroupBox.Controls.Add(Me.Label2)
        Me.ConnectionGroupBox.Controls.Add(Me.Label1)
        Me.ConnectionGroupBox.Controls.Add(Me.DescriptionBox)
        Me.ConnectionGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectionGroupBox.Location = New System.Drawing.Point(6, 12)
        Me.ConnectionGroupBox.Name = "ConexionActualGroupBox"
        Me.ConnectionGroupBox.Size = New System.Drawing.Size(781, 159)
        Me.ConnectionGroupBox.TabIndex = 51
        Me.ConnectionGroupBox.TabStop = False
        Me.ConnectionGroupBox.Text = "Conexión Actual"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(405, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 15)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Usuario"
        '
        'UserValueBox
        '
        Me.UserValueBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UserValueBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserValueBox.Location = New System.Drawing.Point(509, 36)
        Me.UserValueBox.Name = "zlbf_usuario"
        Me.UserValueBox.Size = New System.Drawing.Size(253, 20)
        Me.UserValueBox.TabIndex = 49
        Me.UserValueBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UserValueBox.Value = Nothing
        Me.UserValueBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(405, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 15)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "Puerto Servidor"
        '
        'DataPortBox
        '
        Me.DataPortBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataPortBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataPortBox.Location = New System.Drawing.Point(509, 66)
        Me.DataPortBox.Name = "zlbf_puertodatos"
        Me.DataPortBox.Size = New System.Drawing.Size(253, 20)
        Me.DataPortBox.TabIndex = 48
        Me.DataPortBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DataPortBox.Value = Nothing
        Me.DataPortBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'WcfPortBox
        '
        Me.WcfPortBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WcfPortBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WcfPortBox.Location = New System.Drawing.Point(509, 95)
        Me.WcfPortBox.Name = "zlbf_puertwcf"
        Me.WcfPortBox.Size = New System.Drawing.Size(253, 20)
        Me.WcfPortBox.TabIndex = 44
        Me.WcfPortBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.WcfPortBox.Value = Nothing
        Me.WcfPortBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'WcfIpBox
        '
        Me.WcfIpBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WcfIpBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WcfIpBox.Location = New System.Drawing.Point(101, 95)
        Me.WcfIpBox.Name = "zlbf_ipwcf"
        Me.WcfIpBox.Size = New System.Drawing.Size(268, 20)
        Me.WcfIpBox.TabIndex = 46
        Me.WcfIpBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.WcfIpBox.Value = Nothing
        Me.WcfIpBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'DataIpBox
        '
        Me.DataIpBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataIpBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataIpBox.Location = New System.Drawing.Point(101, 66)
        Me.DataIpBox.Name = "zlbf_ipdatos"
        Me.DataIpBox.Size = New System.Drawing.Size(268, 20)
        Me.DataIpBox.TabIndex = 47
        Me.DataIpBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DataIpBox.Value = Nothing
        Me.DataIpBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 15)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Ruta Servidor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(405, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 15)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Puerto Datos"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 15)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Ruta Datos"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 15)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Descripción"
        '
        'DescriptionBox
        '
        Me.DescriptionBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescriptionBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionBox.Location = New System.Drawing.Point(101, 36)
        Me.DescriptionBox.Name = "zlbf_descripcion"
        Me.DescriptionBox.Size = New System.Drawing.Size(268, 20)
        Me.DescriptionBox.TabIndex = 45
        Me.DescriptionBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DescriptionBox.Value = Nothing
        Me.DescriptionBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'ConexionVerDatosForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 255)
        Me.Name = "FormConexionVerDatos"
        Me.Text = "Conexión Actual"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ConnectionGroupBox.ResumeLayout(False)
        Me.ConnectionGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
