<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CashDrawerForm
    Inherits Syncfusion.Windows.Forms.MetroForm

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.LabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.ContentPanel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(12, 24)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(339, 26)
        Me.AmountLabel.TabIndex = 72
        Me.AmountLabel.Text = "Procesando transacción .."
        '
        'LabelFormat
        '
        Me.LabelFormat.VerDecimales2 = 2
        Me.LabelFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat.Location = New System.Drawing.Point(220, 73)
        Me.LabelFormat.Name = "LabelFormat"
        Me.LabelFormat.Size = New System.Drawing.Size(131, 22)
        Me.LabelFormat.TabIndex = 70
        Me.LabelFormat.Text = "1150,00 €"
        Me.LabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat.VerMoneda = True
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(12, 71)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(202, 22)
        Me.TitleLabel.TabIndex = 69
        Me.TitleLabel.Text = "Importe de la operación:"
        '
        'ContentPanel
        '
        Me.ContentPanel.Controls.Add(Me.MessageLabel)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContentPanel.ForeColor = System.Drawing.Color.White
        Me.ContentPanel.Location = New System.Drawing.Point(0, 169)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(361, 35)
        Me.ContentPanel.TabIndex = 68
        '
        'MessageLabel
        '
        Me.MessageLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessageLabel.AutoEllipsis = True
        Me.MessageLabel.AutoSize = True
        Me.MessageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.ForeColor = System.Drawing.Color.Black
        Me.MessageLabel.Location = New System.Drawing.Point(85, 1)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(206, 23)
        Me.MessageLabel.TabIndex = 4
        Me.MessageLabel.Text = "Cancelar operación"
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogoPictureBox.Image = Global.CapaDatosProcesos.My.Resources.Resources.onlybooking_Transparent
        Me.LogoPictureBox.Location = New System.Drawing.Point(97, 23)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(171, 47)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox.TabIndex = 73
        Me.LogoPictureBox.TabStop = False
        '
        'CashDrawerForm
        '
        Me.ClientSize = New System.Drawing.Size(361, 204)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.LabelFormat)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ContentPanel)
        Me.Name = "CashDrawerForm"
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents AmountLabel As Label
    Friend WithEvents LabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TitleLabel As Label
    Friend WithEvents ContentPanel As Panel
    Public WithEvents MessageLabel As Label
    Friend WithEvents LogoPictureBox As PictureBox
    Private WithEvents ProsegurClient As Perifericos.CajonAutomatico.Prosegur.ClienteProsegurAsync
End Class
