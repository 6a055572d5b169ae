<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBloqueoPorRed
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.PanelPregunta = New System.Windows.Forms.Panel
        Me.LabelNOSalir = New System.Windows.Forms.Label
        Me.LabelSiSalir = New System.Windows.Forms.Label
        Me.TellaNoLabelParpadeoPregunta = New CapaUtil.TellaNoLabelParpadeo
        Me.LabelSalirApp = New System.Windows.Forms.Label
        Me.PanelPregunta.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.Black
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance1.ForeColor = System.Drawing.Color.White
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(1024, 375)
        Me.UltraLabel1.TabIndex = 4
        Me.UltraLabel1.Text = "Red Desconectada"
        '
        'PanelPregunta
        '
        Me.PanelPregunta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPregunta.BackColor = System.Drawing.Color.Black
        Me.PanelPregunta.Controls.Add(Me.LabelNOSalir)
        Me.PanelPregunta.Controls.Add(Me.LabelSiSalir)
        Me.PanelPregunta.Controls.Add(Me.TellaNoLabelParpadeoPregunta)
        Me.PanelPregunta.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelPregunta.Location = New System.Drawing.Point(104, 181)
        Me.PanelPregunta.Name = "PanelPregunta"
        Me.PanelPregunta.Size = New System.Drawing.Size(815, 150)
        Me.PanelPregunta.TabIndex = 6
        Me.PanelPregunta.Visible = False
        '
        'LabelNOSalir
        '
        Me.LabelNOSalir.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelNOSalir.BackColor = System.Drawing.Color.White
        Me.LabelNOSalir.ForeColor = System.Drawing.Color.ForestGreen
        Me.LabelNOSalir.Location = New System.Drawing.Point(668, 73)
        Me.LabelNOSalir.Name = "LabelNOSalir"
        Me.LabelNOSalir.Size = New System.Drawing.Size(147, 57)
        Me.LabelNOSalir.TabIndex = 3
        Me.LabelNOSalir.Text = "NO"
        Me.LabelNOSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSiSalir
        '
        Me.LabelSiSalir.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelSiSalir.BackColor = System.Drawing.Color.White
        Me.LabelSiSalir.ForeColor = System.Drawing.Color.Red
        Me.LabelSiSalir.Location = New System.Drawing.Point(3, 73)
        Me.LabelSiSalir.Name = "LabelSiSalir"
        Me.LabelSiSalir.Size = New System.Drawing.Size(144, 57)
        Me.LabelSiSalir.TabIndex = 2
        Me.LabelSiSalir.Text = "SI"
        Me.LabelSiSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TellaNoLabelParpadeoPregunta
        '
        Me.TellaNoLabelParpadeoPregunta.Activo = False
        Me.TellaNoLabelParpadeoPregunta.BackColor = System.Drawing.Color.Black
        Me.TellaNoLabelParpadeoPregunta.BackColor1 = System.Drawing.Color.Blue
        Me.TellaNoLabelParpadeoPregunta.BackColor2 = System.Drawing.Color.Yellow
        Me.TellaNoLabelParpadeoPregunta.Dock = System.Windows.Forms.DockStyle.Top
        Me.TellaNoLabelParpadeoPregunta.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoLabelParpadeoPregunta.ForeColor = System.Drawing.Color.White
        Me.TellaNoLabelParpadeoPregunta.ForeColor1 = System.Drawing.Color.White
        Me.TellaNoLabelParpadeoPregunta.ForeColor2 = System.Drawing.Color.Red
        Me.TellaNoLabelParpadeoPregunta.Intervalo = 500.0R
        Me.TellaNoLabelParpadeoPregunta.Location = New System.Drawing.Point(0, 0)
        Me.TellaNoLabelParpadeoPregunta.Name = "TellaNoLabelParpadeoPregunta"
        Me.TellaNoLabelParpadeoPregunta.Size = New System.Drawing.Size(815, 61)
        Me.TellaNoLabelParpadeoPregunta.TabIndex = 1
        Me.TellaNoLabelParpadeoPregunta.Text = "¿Quiere salir completamente de la aplicación ?"
        Me.TellaNoLabelParpadeoPregunta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSalirApp
        '
        Me.LabelSalirApp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelSalirApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSalirApp.Location = New System.Drawing.Point(257, 254)
        Me.LabelSalirApp.Name = "LabelSalirApp"
        Me.LabelSalirApp.Size = New System.Drawing.Size(509, 57)
        Me.LabelSalirApp.TabIndex = 7
        Me.LabelSalirApp.Text = "SALIR DE LA APLICACIÓN"
        Me.LabelSalirApp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormBloqueoPorRed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(28.0!, 55.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 375)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelSalirApp)
        Me.Controls.Add(Me.PanelPregunta)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(14, 13, 14, 13)
        Me.Name = "FormBloqueoPorRed"
        Me.Opacity = 0.8R
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelPregunta.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PanelPregunta As System.Windows.Forms.Panel
    Friend WithEvents LabelNOSalir As System.Windows.Forms.Label
    Friend WithEvents LabelSiSalir As System.Windows.Forms.Label
    Friend WithEvents TellaNoLabelParpadeoPregunta As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents LabelSalirApp As System.Windows.Forms.Label

End Class
