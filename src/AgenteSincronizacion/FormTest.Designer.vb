<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTest
    Inherits FormBaseVisualAS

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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnSincronizarConCentral = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdTestCRYPTO = New System.Windows.Forms.Button()
        Me.cmdTestDownloadTcp = New System.Windows.Forms.Button()
        Me.cmdTestUploadTcp = New System.Windows.Forms.Button()
        Me.cmdTestECHO_Tcp = New System.Windows.Forms.Button()
        Me.cmdTestECHO = New System.Windows.Forms.Button()
        Me.cmdTestUpload = New System.Windows.Forms.Button()
        Me.cmdTestFechas = New System.Windows.Forms.Button()
        Me.cmdTestDownload = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdSalir = New CapaRecursos.BotonNaranja()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.GroupBox2)
        Me.PanelPpal.Controls.Add(Me.GroupBox1)
        Me.PanelPpal.Size = New System.Drawing.Size(800, 450)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnSincronizarConCentral)
        Me.GroupBox2.Location = New System.Drawing.Point(422, 74)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(311, 170)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "AGENTE CLIENTE"
        '
        'btnSincronizarConCentral
        '
        Me.btnSincronizarConCentral.BackColor = System.Drawing.Color.SteelBlue
        Me.btnSincronizarConCentral.ForeColor = System.Drawing.Color.White
        Me.btnSincronizarConCentral.Location = New System.Drawing.Point(34, 47)
        Me.btnSincronizarConCentral.Name = "btnSincronizarConCentral"
        Me.btnSincronizarConCentral.Size = New System.Drawing.Size(217, 43)
        Me.btnSincronizarConCentral.TabIndex = 4
        Me.btnSincronizarConCentral.Text = "SINCRONIZAR CON CENTRAL"
        Me.btnSincronizarConCentral.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdTestCRYPTO)
        Me.GroupBox1.Controls.Add(Me.cmdTestDownloadTcp)
        Me.GroupBox1.Controls.Add(Me.cmdTestUploadTcp)
        Me.GroupBox1.Controls.Add(Me.cmdTestECHO_Tcp)
        Me.GroupBox1.Controls.Add(Me.cmdTestECHO)
        Me.GroupBox1.Controls.Add(Me.cmdTestUpload)
        Me.GroupBox1.Controls.Add(Me.cmdTestFechas)
        Me.GroupBox1.Controls.Add(Me.cmdTestDownload)
        Me.GroupBox1.Location = New System.Drawing.Point(66, 73)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 301)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Varios"
        '
        'cmdTestCRYPTO
        '
        Me.cmdTestCRYPTO.Location = New System.Drawing.Point(185, 225)
        Me.cmdTestCRYPTO.Name = "cmdTestCRYPTO"
        Me.cmdTestCRYPTO.Size = New System.Drawing.Size(143, 43)
        Me.cmdTestCRYPTO.TabIndex = 10
        Me.cmdTestCRYPTO.Text = "TEST CRYPTO"
        Me.cmdTestCRYPTO.UseVisualStyleBackColor = True
        '
        'cmdTestDownloadTcp
        '
        Me.cmdTestDownloadTcp.Location = New System.Drawing.Point(184, 162)
        Me.cmdTestDownloadTcp.Name = "cmdTestDownloadTcp"
        Me.cmdTestDownloadTcp.Size = New System.Drawing.Size(143, 43)
        Me.cmdTestDownloadTcp.TabIndex = 9
        Me.cmdTestDownloadTcp.Text = "TEST DOWNLOAD TCP"
        Me.cmdTestDownloadTcp.UseVisualStyleBackColor = True
        '
        'cmdTestUploadTcp
        '
        Me.cmdTestUploadTcp.Location = New System.Drawing.Point(184, 102)
        Me.cmdTestUploadTcp.Name = "cmdTestUploadTcp"
        Me.cmdTestUploadTcp.Size = New System.Drawing.Size(143, 43)
        Me.cmdTestUploadTcp.TabIndex = 8
        Me.cmdTestUploadTcp.Text = "TEST UPLOAD TCP"
        Me.cmdTestUploadTcp.UseVisualStyleBackColor = True
        '
        'cmdTestECHO_Tcp
        '
        Me.cmdTestECHO_Tcp.Location = New System.Drawing.Point(182, 31)
        Me.cmdTestECHO_Tcp.Name = "cmdTestECHO_Tcp"
        Me.cmdTestECHO_Tcp.Size = New System.Drawing.Size(143, 43)
        Me.cmdTestECHO_Tcp.TabIndex = 7
        Me.cmdTestECHO_Tcp.Text = "TEST ECHO TCP"
        Me.cmdTestECHO_Tcp.UseVisualStyleBackColor = True
        '
        'cmdTestECHO
        '
        Me.cmdTestECHO.Location = New System.Drawing.Point(30, 32)
        Me.cmdTestECHO.Name = "cmdTestECHO"
        Me.cmdTestECHO.Size = New System.Drawing.Size(143, 43)
        Me.cmdTestECHO.TabIndex = 3
        Me.cmdTestECHO.Text = "TEST ECHO"
        Me.cmdTestECHO.UseVisualStyleBackColor = True
        '
        'cmdTestUpload
        '
        Me.cmdTestUpload.Location = New System.Drawing.Point(33, 102)
        Me.cmdTestUpload.Name = "cmdTestUpload"
        Me.cmdTestUpload.Size = New System.Drawing.Size(143, 43)
        Me.cmdTestUpload.TabIndex = 4
        Me.cmdTestUpload.Text = "TEST UPLOAD"
        Me.cmdTestUpload.UseVisualStyleBackColor = True
        '
        'cmdTestFechas
        '
        Me.cmdTestFechas.Location = New System.Drawing.Point(33, 226)
        Me.cmdTestFechas.Name = "cmdTestFechas"
        Me.cmdTestFechas.Size = New System.Drawing.Size(143, 43)
        Me.cmdTestFechas.TabIndex = 6
        Me.cmdTestFechas.Text = "TEST FECHAS"
        Me.cmdTestFechas.UseVisualStyleBackColor = True
        '
        'cmdTestDownload
        '
        Me.cmdTestDownload.Location = New System.Drawing.Point(33, 163)
        Me.cmdTestDownload.Name = "cmdTestDownload"
        Me.cmdTestDownload.Size = New System.Drawing.Size(143, 43)
        Me.cmdTestDownload.TabIndex = 5
        Me.cmdTestDownload.Text = "TEST DOWNLOAD"
        Me.cmdTestDownload.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.cmdSalir)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 385)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 65)
        Me.Panel1.TabIndex = 21
        '
        'cmdSalir
        '
        Me.cmdSalir.BackColor = System.Drawing.Color.Transparent
        Me.cmdSalir.ConHover = True
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.cmdSalir.Image = Nothing
        Me.cmdSalir.Location = New System.Drawing.Point(650, 11)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(130, 46)
        Me.cmdSalir.TabIndex = 19
        Me.cmdSalir.Text = "Salir"
        Me.cmdSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Name = "FormTest"
        Me.Text = "FormTest"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents btnSincronizarConCentral As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents cmdTestDownloadTcp As Button
    Friend WithEvents cmdTestUploadTcp As Button
    Friend WithEvents cmdTestECHO_Tcp As Button
    Friend WithEvents cmdTestECHO As Button
    Friend WithEvents cmdTestUpload As Button
    Friend WithEvents cmdTestFechas As Button
    Friend WithEvents cmdTestDownload As Button
    Friend WithEvents cmdTestCRYPTO As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents cmdSalir As CapaRecursos.BotonNaranja
End Class
