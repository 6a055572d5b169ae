<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CtrlOpcionesAvanzadasUg
    Inherits System.Windows.Forms.UserControl

    'UserControl invalida a Dispose para limpiar la lista de componentes.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CtrlOpcionesAvanzadasUg))
        Me.ToolStripOpcionesAvanzadas = New CapaUtil.ToolStripRENVEREL()
        Me.ToolStripFiltros = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripAgrupar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownImprimir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownExportar = New System.Windows.Forms.ToolStripButton()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.UltraGridPrintDocument1 = New Infragistics.Win.UltraWinGrid.UltraGridPrintDocument(Me.components)
        Me.ToolStripTotalizar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripOpcionesAvanzadas.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripOpcionesAvanzadas
        '
        Me.ToolStripOpcionesAvanzadas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripOpcionesAvanzadas.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripOpcionesAvanzadas.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripOpcionesAvanzadas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripFiltros, Me.ToolStripAgrupar, Me.ToolStripTotalizar, Me.ToolStripSeparator1, Me.ToolStripDropDownImprimir, Me.ToolStripDropDownExportar})
        Me.ToolStripOpcionesAvanzadas.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripOpcionesAvanzadas.Name = "ToolStripOpcionesAvanzadas"
        Me.ToolStripOpcionesAvanzadas.Size = New System.Drawing.Size(844, 31)
        Me.ToolStripOpcionesAvanzadas.TabIndex = 405
        Me.ToolStripOpcionesAvanzadas.Text = "Opciones Avanzadas"
        '
        'ToolStripFiltros
        '
        Me.ToolStripFiltros.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripFiltros.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripFiltros.Name = "ToolStripFiltros"
        Me.ToolStripFiltros.Size = New System.Drawing.Size(61, 28)
        Me.ToolStripFiltros.Text = "Filtrar"
        '
        'ToolStripAgrupar
        '
        Me.ToolStripAgrupar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripAgrupar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripAgrupar.Name = "ToolStripAgrupar"
        Me.ToolStripAgrupar.Size = New System.Drawing.Size(81, 28)
        Me.ToolStripAgrupar.Text = "Agrupar"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripDropDownImprimir
        '
        Me.ToolStripDropDownImprimir.Image = My.Resources.ResourcesBase.F3
        Me.ToolStripDropDownImprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownImprimir.Name = "ToolStripDropDownImprimir"
        Me.ToolStripDropDownImprimir.Size = New System.Drawing.Size(99, 28)
        Me.ToolStripDropDownImprimir.Text = "Imprimir"
        '
        'ToolStripDropDownExportar
        '
        Me.ToolStripDropDownExportar.Image = My.Resources.Resources.ico_export_n
        Me.ToolStripDropDownExportar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownExportar.Name = "ToolStripDropDownExportar"
        Me.ToolStripDropDownExportar.Size = New System.Drawing.Size(168, 28)
        Me.ToolStripDropDownExportar.Text = "Exportar a Excel"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ToolStripTotalizar
        '
        Me.ToolStripTotalizar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripTotalizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripTotalizar.Name = "ToolStripTotalizar"
        Me.ToolStripTotalizar.Size = New System.Drawing.Size(85, 28)
        Me.ToolStripTotalizar.Text = "Totalizar"
        '
        'GridConsultaAvanzada
        '
        Me.Controls.Add(Me.ToolStripOpcionesAvanzadas)
        Me.Name = "GridConsultaAvanzada"
        Me.Size = New System.Drawing.Size(844, 31)
        Me.ToolStripOpcionesAvanzadas.ResumeLayout(False)
        Me.ToolStripOpcionesAvanzadas.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripOpcionesAvanzadas As ToolStripRENVEREL
    Friend WithEvents ToolStripFiltros As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripAgrupar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownExportar As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents UltraGridPrintDocument1 As Infragistics.Win.UltraWinGrid.UltraGridPrintDocument
    Friend WithEvents ToolStripTotalizar As System.Windows.Forms.ToolStripButton
End Class
