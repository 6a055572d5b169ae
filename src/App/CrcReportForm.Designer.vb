<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CrcReportForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AnalyzeButton As CapaRecursos.BotonNaranja
    Friend WithEvents ReportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Panel1 As Panel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim AppearanceBase1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim AppearanceBase3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.AnalyzeButton = New CapaRecursos.BotonNaranja()
        Me.ReportTextBox = New System.Windows.Forms.TextBox()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.AnalyzeButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 520)
        Me.PanelPie.Size = New System.Drawing.Size(911, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(911, 589)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'AnalyzeButton
        '
        Me.AnalyzeButton.BackColor = System.Drawing.Color.Transparent
        Me.AnalyzeButton.ConHover = True
        Me.AnalyzeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AnalyzeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnalyzeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AnalyzeButton.Image = Nothing
        Me.AnalyzeButton.Location = New System.Drawing.Point(705, 14)
        Me.AnalyzeButton.Name = "Analizar"
        Me.AnalyzeButton.Size = New System.Drawing.Size(179, 39)
        Me.AnalyzeButton.TabIndex = 0
        Me.AnalyzeButton.Text = "ANALIZAR"
        Me.AnalyzeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReportTextBox
        '
        Me.ReportTextBox.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportTextBox.Location = New System.Drawing.Point(5, 43)
        Me.ReportTextBox.Multiline = True
        Me.ReportTextBox.Name = "txtInforme"
        Me.ReportTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ReportTextBox.Size = New System.Drawing.Size(894, 463)
        Me.ReportTextBox.TabIndex = 1
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(24, 14)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.Size = New System.Drawing.Size(179, 39)
        Me.ExitButton.TabIndex = 2
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(32, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "TERMINAL (0=todos)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(336, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "FECHA INICIAL"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(578, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "FECHA FINAL"
        '
        'Terminal
        '
        Me.Terminal.Location = New System.Drawing.Point(171, 8)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(86, 27)
        Me.Terminal.TabIndex = 6
        Me.Terminal.Value = Nothing
        '
        'StartDateEditor
        '
        AppearanceBase1.BackColor = System.Drawing.Color.White
        AppearanceBase1.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = AppearanceBase1
        Me.StartDateEditor.DataFilter = ZFiltroGridFecha1
        Me.StartDateEditor.Location = New System.Drawing.Point(439, 8)
        Me.StartDateEditor.Name = "FechaIni"
        Me.StartDateEditor.Size = New System.Drawing.Size(120, 27)
        Me.StartDateEditor.TabIndex = 7
        '
        'EndDateEditor
        '
        AppearanceBase3.BackColor = System.Drawing.Color.White
        AppearanceBase3.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = AppearanceBase3
        Me.EndDateEditor.DataFilter = ZFiltroGridFecha2
        Me.EndDateEditor.Location = New System.Drawing.Point(674, 8)
        Me.EndDateEditor.Name = "FechaFin"
        Me.EndDateEditor.Size = New System.Drawing.Size(120, 27)
        Me.EndDateEditor.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ReportTextBox)
        Me.Panel1.Controls.Add(Me.EndDateEditor)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.StartDateEditor)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Terminal)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(904, 513)
        Me.Panel1.TabIndex = 9
        '
        'FormCRC_control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(911, 589)
        Me.Name = "FormCRC_control"
        Me.Text = "FormCRC_control"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
