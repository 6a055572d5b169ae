<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockCheckLabelForm
    Inherits System.Windows.Forms.Form
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FormatLabel = New CapaUtil.TellaNoLabelFormat()
        Me.CloseButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.FormatLabel)
        Me.Panel1.Controls.Add(Me.CloseButton)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Etiqueta"
        '
        'FormatLabel
        '
        Me.FormatLabel.Location = New System.Drawing.Point(162, 40)
        Me.FormatLabel.Name = "FormatLabel"
        Me.FormatLabel.Size = New System.Drawing.Size(120, 20)
        Me.FormatLabel.TabIndex = 1
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(12, 68)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(100, 40)
        Me.CloseButton.TabIndex = 2
        Me.CloseButton.Text = "CloseButton"
        Me.CloseButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'StockCheckLabelForm
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.ClientSize = New System.Drawing.Size(320, 130)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "StockCheckLabelForm"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CloseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As Panel
End Class
