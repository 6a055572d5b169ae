<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zFormImprimirListadosCrystal
    Inherits CapaUtil.FormBaseVisual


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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(zFormImprimirListadosCrystal))
        Me.VisorCr = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GrabarFichero = New System.Windows.Forms.SaveFileDialog()
        Me.ToolStrip1 = New CapaUtil.TellaNoToolStrip()
        Me.FormatoExp = New System.Windows.Forms.ToolStripComboBox()
        Me.Exportar = New System.Windows.Forms.ToolStripButton()
        Me.Impresion = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImpresionInkJet = New System.Windows.Forms.ToolStripButton()
        Me.Graficos = New System.Windows.Forms.ToolStripButton()
        Me.Salir = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.EnvioMail = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ToolStrip1)
        Me.PanelPpal.Size = New System.Drawing.Size(1043, 704)
        '
        'VisorCr
        '
        Me.VisorCr.ActiveViewIndex = -1
        Me.VisorCr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VisorCr.Cursor = System.Windows.Forms.Cursors.Default
        Me.VisorCr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VisorCr.EnableDrillDown = False
        Me.VisorCr.InitialFocus = CrystalDecisions.Windows.Forms.UIComponent.None
        Me.VisorCr.Location = New System.Drawing.Point(0, 0)
        Me.VisorCr.Name = "VisorCr"
        Me.VisorCr.ShowCloseButton = False
        Me.VisorCr.ShowCopyButton = False
        Me.VisorCr.ShowExportButton = False
        Me.VisorCr.ShowGroupTreeButton = False
        Me.VisorCr.ShowLogo = False
        Me.VisorCr.ShowParameterPanelButton = False
        Me.VisorCr.ShowPrintButton = False
        Me.VisorCr.ShowRefreshButton = False
        Me.VisorCr.Size = New System.Drawing.Size(1043, 661)
        Me.VisorCr.TabIndex = 22
        Me.VisorCr.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 43)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FormatoExp, Me.Exportar, Me.Impresion, Me.ToolStripSeparator2, Me.ImpresionInkJet, Me.Graficos, Me.EnvioMail, Me.Salir})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 661)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ToolStrip1.Size = New System.Drawing.Size(1043, 43)
        Me.ToolStrip1.TabIndex = 23
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'FormatoExp
        '
        Me.FormatoExp.AutoSize = False
        Me.FormatoExp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FormatoExp.Items.AddRange(New Object() {"Word", "Excel", "PDF", "Text", "PDF x páginas"})
        Me.FormatoExp.Name = "FormatoExp"
        Me.FormatoExp.Size = New System.Drawing.Size(160, 23)
        Me.FormatoExp.Text = "Formato Exportaciones"
        '
        'Exportar
        '
        Me.Exportar.AutoSize = False
        Me.Exportar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Exportar.Image = Global.ReportUtilCRXI.My.Resources.Resources.ico_export_g
        Me.Exportar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Exportar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Exportar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Exportar.Name = "Exportar"
        Me.Exportar.Size = New System.Drawing.Size(140, 40)
        Me.Exportar.Text = "Exportar"
        '
        'Impresion
        '
        Me.Impresion.AutoSize = False
        Me.Impresion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Impresion.Image = Global.ReportUtilCRXI.My.Resources.Resources.F3
        Me.Impresion.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Impresion.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Impresion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Impresion.Name = "Impresion"
        Me.Impresion.Size = New System.Drawing.Size(140, 40)
        Me.Impresion.Text = "Impresora Ticket"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 43)
        '
        'ImpresionInkJet
        '
        Me.ImpresionInkJet.AutoSize = False
        Me.ImpresionInkJet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ImpresionInkJet.Image = Global.ReportUtilCRXI.My.Resources.Resources.F3
        Me.ImpresionInkJet.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImpresionInkJet.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImpresionInkJet.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImpresionInkJet.Name = "ImpresionInkJet"
        Me.ImpresionInkJet.Size = New System.Drawing.Size(140, 40)
        Me.ImpresionInkJet.Text = "Impresion DIN-A4"
        '
        'Graficos
        '
        Me.Graficos.AutoSize = False
        Me.Graficos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Graficos.Image = Global.ReportUtilCRXI.My.Resources.Resources.ico_estadisticas_g2
        Me.Graficos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Graficos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Graficos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Graficos.Name = "Graficos"
        Me.Graficos.Size = New System.Drawing.Size(140, 40)
        Me.Graficos.Text = "Gráficos"
        '
        'Salir
        '
        Me.Salir.AutoSize = False
        Me.Salir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Salir.Image = Global.ReportUtilCRXI.My.Resources.Resources.Esc
        Me.Salir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Salir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Salir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Salir.Name = "Salir"
        Me.Salir.Size = New System.Drawing.Size(140, 40)
        Me.Salir.Text = "Salir"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.VisorCr)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1043, 661)
        Me.Panel1.TabIndex = 24
        '
        'EnvioMail
        '
        Me.EnvioMail.AutoSize = False
        Me.EnvioMail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EnvioMail.Image = CType(resources.GetObject("EnvioMail.Image"), System.Drawing.Image)
        Me.EnvioMail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EnvioMail.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EnvioMail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EnvioMail.Name = "EnvioMail"
        Me.EnvioMail.Size = New System.Drawing.Size(140, 40)
        Me.EnvioMail.Text = "Enviar x EMail"
        '
        'zFormImprimirListadosCrystal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(1043, 704)
        Me.KeyPreview = True
        Me.Name = "zFormImprimirListadosCrystal"
        Me.ShowInTaskbar = False
        Me.Text = "LISTADOS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip1 As CapaUtil.TellaNoToolStrip
    Friend WithEvents Salir As System.Windows.Forms.ToolStripButton
    Friend WithEvents FormatoExp As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents Exportar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Impresion As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImpresionInkJet As System.Windows.Forms.ToolStripButton
    Friend WithEvents Graficos As System.Windows.Forms.ToolStripButton
    Friend WithEvents GrabarFichero As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents VisorCr As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents EnvioMail As ToolStripButton
End Class
