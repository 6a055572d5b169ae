<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zTotalDocumentoTpv
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.PanelTotalDoc = New System.Windows.Forms.Panel()
        Me.LblDocBultos = New System.Windows.Forms.Label()
        Me.LabelDocCambio = New System.Windows.Forms.Label()
        Me.LabelDocEntregado = New System.Windows.Forms.Label()
        Me.LabelDocTotal = New System.Windows.Forms.Label()
        Me.LblDocCambio = New TellaNoLabelFormat()
        Me.LblDocEntregado = New TellaNoLabelFormat()
        Me.LblDocTotal = New TellaNoLabelFormat()
        Me.PanelTotalDoc.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelTotalDoc
        '
        Me.PanelTotalDoc.BackColor = System.Drawing.Color.Navy
        Me.PanelTotalDoc.Controls.Add(Me.LblDocCambio)
        Me.PanelTotalDoc.Controls.Add(Me.LblDocEntregado)
        Me.PanelTotalDoc.Controls.Add(Me.LblDocTotal)
        Me.PanelTotalDoc.Controls.Add(Me.LblDocBultos)
        Me.PanelTotalDoc.Controls.Add(Me.LabelDocCambio)
        Me.PanelTotalDoc.Controls.Add(Me.LabelDocEntregado)
        Me.PanelTotalDoc.Controls.Add(Me.LabelDocTotal)
        Me.PanelTotalDoc.Location = New System.Drawing.Point(21, 18)
        Me.PanelTotalDoc.Name = "PanelTotalDoc"
        Me.PanelTotalDoc.Size = New System.Drawing.Size(369, 208)
        Me.PanelTotalDoc.TabIndex = 4
        '
        'LblDocBultos
        '
        Me.LblDocBultos.BackColor = System.Drawing.Color.White
        Me.LblDocBultos.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.LblDocBultos.ForeColor = System.Drawing.Color.Blue
        Me.LblDocBultos.Location = New System.Drawing.Point(15, 160)
        Me.LblDocBultos.Margin = New System.Windows.Forms.Padding(15, 5, 15, 15)
        Me.LblDocBultos.Name = "LblDocBultos"
        Me.LblDocBultos.Size = New System.Drawing.Size(339, 33)
        Me.LblDocBultos.TabIndex = 9
        Me.LblDocBultos.Text = "88888 ARTÍCULOS"
        Me.LblDocBultos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblDocBultos.Visible = False
        '
        'LabelDocCambio
        '
        Me.LabelDocCambio.BackColor = System.Drawing.Color.White
        Me.LabelDocCambio.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.LabelDocCambio.ForeColor = System.Drawing.Color.Blue
        Me.LabelDocCambio.Location = New System.Drawing.Point(15, 117)
        Me.LabelDocCambio.Margin = New System.Windows.Forms.Padding(15, 5, 0, 5)
        Me.LabelDocCambio.Name = "LabelDocCambio"
        Me.LabelDocCambio.Size = New System.Drawing.Size(185, 33)
        Me.LabelDocCambio.TabIndex = 5
        Me.LabelDocCambio.Text = "CAMBIO:"
        Me.LabelDocCambio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDocEntregado
        '
        Me.LabelDocEntregado.BackColor = System.Drawing.Color.White
        Me.LabelDocEntregado.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.LabelDocEntregado.ForeColor = System.Drawing.Color.Blue
        Me.LabelDocEntregado.Location = New System.Drawing.Point(15, 74)
        Me.LabelDocEntregado.Margin = New System.Windows.Forms.Padding(15, 5, 0, 5)
        Me.LabelDocEntregado.Name = "LabelDocEntregado"
        Me.LabelDocEntregado.Size = New System.Drawing.Size(185, 33)
        Me.LabelDocEntregado.TabIndex = 3
        Me.LabelDocEntregado.Text = "ENTREGADO:"
        Me.LabelDocEntregado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDocTotal
        '
        Me.LabelDocTotal.BackColor = System.Drawing.Color.White
        Me.LabelDocTotal.Font = New System.Drawing.Font("Arial", 24!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDocTotal.ForeColor = System.Drawing.Color.Blue
        Me.LabelDocTotal.Location = New System.Drawing.Point(15, 15)
        Me.LabelDocTotal.Margin = New System.Windows.Forms.Padding(15, 15, 0, 5)
        Me.LabelDocTotal.Name = "LabelDocTotal"
        Me.LabelDocTotal.Size = New System.Drawing.Size(158, 49)
        Me.LabelDocTotal.TabIndex = 1
        Me.LabelDocTotal.Text = "TOTAL:"
        Me.LabelDocTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDocCambio
        '
        Me.LblDocCambio.BackColor = System.Drawing.Color.White
        Me.LblDocCambio.Font = New System.Drawing.Font("Arial", 21!, System.Drawing.FontStyle.Bold)
        Me.LblDocCambio.ForeColor = System.Drawing.Color.Blue
        Me.LblDocCambio.Location = New System.Drawing.Point(200, 117)
        Me.LblDocCambio.Margin = New System.Windows.Forms.Padding(0, 5, 15, 5)
        Me.LblDocCambio.Name = "LblDocCambio"
        Me.LblDocCambio.Size = New System.Drawing.Size(154, 33)
        Me.LblDocCambio.TabIndex = 12
        Me.LblDocCambio.Text = "888888,88"
        Me.LblDocCambio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblDocCambio.Value = New Decimal(New Integer() {88888888, 0, 0, 131072})
        Me.LblDocCambio.VerCeros = False
        Me.LblDocCambio.VerDecimales = zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LblDocCambio.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblDocEntregado
        '
        Me.LblDocEntregado.BackColor = System.Drawing.Color.White
        Me.LblDocEntregado.Font = New System.Drawing.Font("Arial", 21!, System.Drawing.FontStyle.Bold)
        Me.LblDocEntregado.ForeColor = System.Drawing.Color.Blue
        Me.LblDocEntregado.Location = New System.Drawing.Point(200, 74)
        Me.LblDocEntregado.Margin = New System.Windows.Forms.Padding(0, 5, 15, 5)
        Me.LblDocEntregado.Name = "LblDocEntregado"
        Me.LblDocEntregado.Size = New System.Drawing.Size(154, 33)
        Me.LblDocEntregado.TabIndex = 11
        Me.LblDocEntregado.Text = "888888,88"
        Me.LblDocEntregado.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblDocEntregado.Value = New Decimal(New Integer() {88888888, 0, 0, 131072})
        Me.LblDocEntregado.VerCeros = False
        Me.LblDocEntregado.VerDecimales = zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LblDocEntregado.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblDocTotal
        '
        Me.LblDocTotal.BackColor = System.Drawing.Color.White
        Me.LblDocTotal.Font = New System.Drawing.Font("Arial", 24!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDocTotal.ForeColor = System.Drawing.Color.Blue
        Me.LblDocTotal.Location = New System.Drawing.Point(173, 15)
        Me.LblDocTotal.Margin = New System.Windows.Forms.Padding(0, 15, 15, 5)
        Me.LblDocTotal.Name = "LblDocTotal"
        Me.LblDocTotal.Size = New System.Drawing.Size(181, 49)
        Me.LblDocTotal.TabIndex = 10
        Me.LblDocTotal.Text = "888888,88"
        Me.LblDocTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblDocTotal.Value = New Decimal(New Integer() {88888888, 0, 0, 131072})
        Me.LblDocTotal.VerDecimales = zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LblDocTotal.VerFechaLimite = New Date(CType(0, Long))
        '
        'zTotalDocumentoTpv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.PanelTotalDoc)
        Me.Name = "zTotalDocumentoTpv"
        Me.Size = New System.Drawing.Size(410, 244)
        Me.PanelTotalDoc.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelTotalDoc As System.Windows.Forms.Panel
    Friend WithEvents LblDocCambio As TellaNoLabelFormat
    Friend WithEvents LblDocEntregado As TellaNoLabelFormat
    Friend WithEvents LblDocTotal As TellaNoLabelFormat
    Friend WithEvents LblDocBultos As System.Windows.Forms.Label
    Friend WithEvents LabelDocCambio As System.Windows.Forms.Label
    Friend WithEvents LabelDocEntregado As System.Windows.Forms.Label
    Friend WithEvents LabelDocTotal As System.Windows.Forms.Label

End Class
