<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBackOffice_SafePay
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
        Me.btnSalir = New System.Windows.Forms.Button()
        Me.btnOpenCover = New System.Windows.Forms.Button()
        Me.btnReleaseFrontCassette = New System.Windows.Forms.Button()
        Me.btnReleaseRearCassette = New System.Windows.Forms.Button()
        Me.btnDump0 = New System.Windows.Forms.Button()
        Me.btnDump1 = New System.Windows.Forms.Button()
        Me.btnDump3 = New System.Windows.Forms.Button()
        Me.btnDump2 = New System.Windows.Forms.Button()
        Me.btnLogin = New System.Windows.Forms.Button()
        Me.btnLogOff = New System.Windows.Forms.Button()
        Me.btnCashCount = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelTitulo = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.Silver
        Me.btnSalir.Location = New System.Drawing.Point(111, 239)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(200, 37)
        Me.btnSalir.TabIndex = 0
        Me.btnSalir.Text = "SALIR"
        Me.btnSalir.UseVisualStyleBackColor = False
        '
        'btnOpenCover
        '
        Me.btnOpenCover.BackColor = System.Drawing.Color.Silver
        Me.btnOpenCover.Location = New System.Drawing.Point(4, 4)
        Me.btnOpenCover.Name = "btnOpenCover"
        Me.btnOpenCover.Size = New System.Drawing.Size(200, 37)
        Me.btnOpenCover.TabIndex = 1
        Me.btnOpenCover.Text = "OPEN COVER"
        Me.btnOpenCover.UseVisualStyleBackColor = False
        '
        'btnReleaseFrontCassette
        '
        Me.btnReleaseFrontCassette.BackColor = System.Drawing.Color.Silver
        Me.btnReleaseFrontCassette.Enabled = False
        Me.btnReleaseFrontCassette.Location = New System.Drawing.Point(4, 50)
        Me.btnReleaseFrontCassette.Name = "btnReleaseFrontCassette"
        Me.btnReleaseFrontCassette.Size = New System.Drawing.Size(200, 37)
        Me.btnReleaseFrontCassette.TabIndex = 2
        Me.btnReleaseFrontCassette.Text = "RELEASE FRONT CASSETTE"
        Me.btnReleaseFrontCassette.UseVisualStyleBackColor = False
        '
        'btnReleaseRearCassette
        '
        Me.btnReleaseRearCassette.BackColor = System.Drawing.Color.Silver
        Me.btnReleaseRearCassette.Enabled = False
        Me.btnReleaseRearCassette.Location = New System.Drawing.Point(4, 96)
        Me.btnReleaseRearCassette.Name = "btnReleaseRearCassette"
        Me.btnReleaseRearCassette.Size = New System.Drawing.Size(200, 37)
        Me.btnReleaseRearCassette.TabIndex = 3
        Me.btnReleaseRearCassette.Text = "RELEASE REAR CASSETTE"
        Me.btnReleaseRearCassette.UseVisualStyleBackColor = False
        '
        'btnDump0
        '
        Me.btnDump0.BackColor = System.Drawing.Color.Silver
        Me.btnDump0.Location = New System.Drawing.Point(4, 142)
        Me.btnDump0.Name = "btnDump0"
        Me.btnDump0.Size = New System.Drawing.Size(200, 37)
        Me.btnDump0.TabIndex = 4
        Me.btnDump0.Text = "DUMP TO 0"
        Me.btnDump0.UseVisualStyleBackColor = False
        '
        'btnDump1
        '
        Me.btnDump1.BackColor = System.Drawing.Color.Silver
        Me.btnDump1.Location = New System.Drawing.Point(216, 142)
        Me.btnDump1.Name = "btnDump1"
        Me.btnDump1.Size = New System.Drawing.Size(200, 37)
        Me.btnDump1.TabIndex = 5
        Me.btnDump1.Text = "DUMP TO BASE"
        Me.btnDump1.UseVisualStyleBackColor = False
        '
        'btnDump3
        '
        Me.btnDump3.BackColor = System.Drawing.Color.Silver
        Me.btnDump3.Location = New System.Drawing.Point(216, 188)
        Me.btnDump3.Name = "btnDump3"
        Me.btnDump3.Size = New System.Drawing.Size(200, 37)
        Me.btnDump3.TabIndex = 7
        Me.btnDump3.Text = "DUMP TO AMOUNT"
        Me.btnDump3.UseVisualStyleBackColor = False
        '
        'btnDump2
        '
        Me.btnDump2.BackColor = System.Drawing.Color.Silver
        Me.btnDump2.Location = New System.Drawing.Point(4, 188)
        Me.btnDump2.Name = "btnDump2"
        Me.btnDump2.Size = New System.Drawing.Size(200, 37)
        Me.btnDump2.TabIndex = 6
        Me.btnDump2.Text = "DUMP TO WORK"
        Me.btnDump2.UseVisualStyleBackColor = False
        '
        'btnLogin
        '
        Me.btnLogin.BackColor = System.Drawing.Color.Silver
        Me.btnLogin.Location = New System.Drawing.Point(216, 4)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(200, 37)
        Me.btnLogin.TabIndex = 8
        Me.btnLogin.Text = "LOGIN"
        Me.btnLogin.UseVisualStyleBackColor = False
        '
        'btnLogOff
        '
        Me.btnLogOff.BackColor = System.Drawing.Color.Silver
        Me.btnLogOff.Location = New System.Drawing.Point(216, 50)
        Me.btnLogOff.Name = "btnLogOff"
        Me.btnLogOff.Size = New System.Drawing.Size(200, 37)
        Me.btnLogOff.TabIndex = 9
        Me.btnLogOff.Text = "LOGOFF"
        Me.btnLogOff.UseVisualStyleBackColor = False
        '
        'btnCashCount
        '
        Me.btnCashCount.BackColor = System.Drawing.Color.Silver
        Me.btnCashCount.Location = New System.Drawing.Point(216, 96)
        Me.btnCashCount.Name = "btnCashCount"
        Me.btnCashCount.Size = New System.Drawing.Size(200, 37)
        Me.btnCashCount.TabIndex = 10
        Me.btnCashCount.Text = "CASHCOUNT"
        Me.btnCashCount.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.btnOpenCover)
        Me.Panel1.Controls.Add(Me.btnCashCount)
        Me.Panel1.Controls.Add(Me.btnSalir)
        Me.Panel1.Controls.Add(Me.btnLogOff)
        Me.Panel1.Controls.Add(Me.btnReleaseFrontCassette)
        Me.Panel1.Controls.Add(Me.btnLogin)
        Me.Panel1.Controls.Add(Me.btnReleaseRearCassette)
        Me.Panel1.Controls.Add(Me.btnDump3)
        Me.Panel1.Controls.Add(Me.btnDump0)
        Me.Panel1.Controls.Add(Me.btnDump2)
        Me.Panel1.Controls.Add(Me.btnDump1)
        Me.Panel1.Location = New System.Drawing.Point(6, 45)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(422, 283)
        Me.Panel1.TabIndex = 11
        '
        'LabelTitulo
        '
        Me.LabelTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LabelTitulo.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.LabelTitulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTitulo.Location = New System.Drawing.Point(0, 0)
        Me.LabelTitulo.Name = "LabelTitulo"
        Me.LabelTitulo.Size = New System.Drawing.Size(435, 40)
        Me.LabelTitulo.TabIndex = 12
        Me.LabelTitulo.Text = "BACKOFFICE"
        Me.LabelTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormBackOffice_SafePay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(434, 334)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelTitulo)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormBackOffice_SafePay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BACKOFFICE"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSalir As Button
    Friend WithEvents btnOpenCover As Button
    Friend WithEvents btnReleaseFrontCassette As Button
    Friend WithEvents btnReleaseRearCassette As Button
    Friend WithEvents btnDump0 As Button
    Friend WithEvents btnDump1 As Button
    Friend WithEvents btnDump3 As Button
    Friend WithEvents btnDump2 As Button
    Friend WithEvents btnLogin As System.Windows.Forms.Button
    Friend WithEvents btnLogOff As System.Windows.Forms.Button
    Friend WithEvents btnCashCount As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelTitulo As System.Windows.Forms.Label
End Class
