<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAyudaPDF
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
        Dim PdfViewerPrinterSettings1 As Syncfusion.Windows.PdfViewer.PdfViewerPrinterSettings = New Syncfusion.Windows.PdfViewer.PdfViewerPrinterSettings()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAyudaPDF))
        Me.treeView1 = New System.Windows.Forms.TreeView()
        Me.pdfViewerControl1 = New Syncfusion.Windows.Forms.PdfViewer.PdfViewerControl()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.pdfViewerControl1)
        Me.PanelPpal.Controls.Add(Me.treeView1)
        Me.PanelPpal.Size = New System.Drawing.Size(1041, 622)
        '
        'treeView1
        '
        Me.treeView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.treeView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.treeView1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.treeView1.ForeColor = System.Drawing.Color.White
        Me.treeView1.Location = New System.Drawing.Point(-3, -1)
        Me.treeView1.Margin = New System.Windows.Forms.Padding(10)
        Me.treeView1.Name = "treeView1"
        Me.treeView1.Size = New System.Drawing.Size(311, 623)
        Me.treeView1.TabIndex = 6
        '
        'pdfViewerControl1
        '
        Me.pdfViewerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pdfViewerControl1.EnableNotificationBar = True
        Me.pdfViewerControl1.IsBookmarkEnabled = True
        Me.pdfViewerControl1.Location = New System.Drawing.Point(307, 0)
        Me.pdfViewerControl1.Name = "pdfViewerControl1"
        Me.pdfViewerControl1.PageBorderThickness = 1
        PdfViewerPrinterSettings1.PrintLocation = CType(resources.GetObject("PdfViewerPrinterSettings1.PrintLocation"), System.Drawing.PointF)
        Me.pdfViewerControl1.PrinterSettings = PdfViewerPrinterSettings1
        Me.pdfViewerControl1.ScrollDisplacementValue = 0
        Me.pdfViewerControl1.ShowHorizontalScrollBar = True
        Me.pdfViewerControl1.ShowToolBar = True
        Me.pdfViewerControl1.ShowVerticalScrollBar = True
        Me.pdfViewerControl1.Size = New System.Drawing.Size(731, 622)
        Me.pdfViewerControl1.TabIndex = 7
        Me.pdfViewerControl1.Text = "pdfViewerControl1"
        Me.pdfViewerControl1.ZoomMode = Syncfusion.Windows.Forms.PdfViewer.ZoomMode.Default
        '
        'FormAyudaPDF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1041, 622)
        Me.ControlBox = True
        Me.Name = "FormAyudaPDF"
        Me.Text = "Ayuda"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents treeView1 As TreeView
    Private WithEvents pdfViewerControl1 As Syncfusion.Windows.Forms.PdfViewer.PdfViewerControl
End Class
