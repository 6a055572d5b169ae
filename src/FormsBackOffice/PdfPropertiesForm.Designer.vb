<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PdfPropertiesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ViewPdfButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ChangeFileButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FileNameLabel = New System.Windows.Forms.Label()
        Me.PdfSaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ViewPdfButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.ChangeFileButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 62)
        Me.PanelPie.Size = New System.Drawing.Size(528, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(528, 131)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.FileNameLabel)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(515, 49)
        Me.Panel1.TabIndex = 0
        '
        'ViewPdfButton
        '
        Me.ViewPdfButton.Appearance = Appearance1
        Me.ViewPdfButton.BackColor = System.Drawing.Color.Transparent
        Me.ViewPdfButton.ConHover = True
        Me.ViewPdfButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ViewPdfButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewPdfButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ViewPdfButton.Image = Nothing
        Me.ViewPdfButton.Location = New System.Drawing.Point(373, 16)
        Me.ViewPdfButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ViewPdfButton.Name = "TellaNoBotonVisualizar"
        Me.ViewPdfButton.PressedAppearance = Appearance1
        Me.ViewPdfButton.Size = New System.Drawing.Size(134, 34)
        Me.ViewPdfButton.TabIndex = 82
        Me.ViewPdfButton.Text = "Visualizar PDF"
        Me.ViewPdfButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ViewPdfButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(20, 16)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ExitButton.Name = "TellaNoBotonSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(136, 34)
        Me.ExitButton.TabIndex = 81
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ChangeFileButton
        '
        Me.ChangeFileButton.Appearance = Appearance3
        Me.ChangeFileButton.BackColor = System.Drawing.Color.Transparent
        Me.ChangeFileButton.ConHover = True
        Me.ChangeFileButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ChangeFileButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeFileButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ChangeFileButton.Image = Nothing
        Me.ChangeFileButton.Location = New System.Drawing.Point(196, 16)
        Me.ChangeFileButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ChangeFileButton.Name = "TellaNoBotonCambiar"
        Me.ChangeFileButton.PressedAppearance = Appearance3
        Me.ChangeFileButton.Size = New System.Drawing.Size(137, 34)
        Me.ChangeFileButton.TabIndex = 77
        Me.ChangeFileButton.Text = "Cambiar Fichero"
        Me.ChangeFileButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChangeFileButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 16)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 15)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Fichero"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FileNameLabel
        '
        Me.FileNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FileNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FileNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNameLabel.Location = New System.Drawing.Point(67, 13)
        Me.FileNameLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.FileNameLabel.Name = "LabelNombreFichero"
        Me.FileNameLabel.Size = New System.Drawing.Size(435, 20)
        Me.FileNameLabel.TabIndex = 75
        Me.FileNameLabel.Text = "NomDirectorio"
        Me.FileNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PdfPropertiesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(528, 131)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimumSize = New System.Drawing.Size(530, 158)
        Me.Name = "FormPDFPropiedadesGeneracion"
        Me.ShowInTaskbar = False
        Me.Text = "PROPIEDADES DE GENERACIÓN EN PDF"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FileNameLabel As System.Windows.Forms.Label
    Friend WithEvents ChangeFileButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ViewPdfButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PdfSaveDialog As System.Windows.Forms.SaveFileDialog
End Class
