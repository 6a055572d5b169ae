<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PoblacionesForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.Codigo = New CapaUtil.TellaNoEditorTexto
        Me.PoblacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PoblacionesDataSet = New CapaDatos.DsPoblaciones
        Me.LblPoblacion = New System.Windows.Forms.Label
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto
        Me.LblProvincia = New System.Windows.Forms.Label
        Me.Provincia = New CapaUtil.TellaNoEditorTexto
        Me.PestanyaTabs = New CapaUtil.TellaNoPestanya
        Me.SharedControlsPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoblacionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoblacionesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PestanyaTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PestanyaTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PestanyaTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(709, 318)
        Me.PanelPpal.Controls.SetChildIndex(Me.PestanyaTabs, 0)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(681, 206)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.LblCodigo)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.LblPoblacion)
        Me.GroupBox2.Controls.Add(Me.Poblacion)
        Me.GroupBox2.Controls.Add(Me.LblProvincia)
        Me.GroupBox2.Controls.Add(Me.Provincia)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(645, 165)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.BackColor = System.Drawing.SystemColors.Control
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(226, 36)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 81
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = False
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(34, 37)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PoblacionesBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(120, 35)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 76
        '
        'PoblacionesBindingSource
        '
        Me.PoblacionesBindingSource.DataMember = "Poblaciones"
        Me.PoblacionesBindingSource.DataSource = Me.PoblacionesDataSet
        '
        'PoblacionesDataSet
        '
        Me.PoblacionesDataSet.DataSetName = "DsPoblaciones"
        Me.PoblacionesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblPoblacion
        '
        Me.LblPoblacion.AutoSize = True
        Me.LblPoblacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoblacion.Location = New System.Drawing.Point(34, 74)
        Me.LblPoblacion.Name = "LblPoblacion"
        Me.LblPoblacion.Size = New System.Drawing.Size(63, 15)
        Me.LblPoblacion.TabIndex = 77
        Me.LblPoblacion.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PoblacionesBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(120, 72)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(491, 22)
        Me.Poblacion.TabIndex = 78
        '
        'LblProvincia
        '
        Me.LblProvincia.AutoSize = True
        Me.LblProvincia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProvincia.Location = New System.Drawing.Point(34, 110)
        Me.LblProvincia.Name = "LblProvincia"
        Me.LblProvincia.Size = New System.Drawing.Size(60, 15)
        Me.LblProvincia.TabIndex = 79
        Me.LblProvincia.Text = "Provincia"
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PoblacionesBindingSource, "Provincia", True))
        Me.Provincia.Location = New System.Drawing.Point(120, 108)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(491, 22)
        Me.Provincia.TabIndex = 80
        '
        'TellaNoPestanya1
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.PestanyaTabs.ActiveTabAppearance = Appearance1
        Me.PestanyaTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PestanyaTabs.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PestanyaTabs.ClientAreaAppearance = Appearance3
        Me.PestanyaTabs.Controls.Add(Me.SharedControlsPage)
        Me.PestanyaTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.PestanyaTabs.Location = New System.Drawing.Point(12, 57)
        Me.PestanyaTabs.Name = "TellaNoPestanya1"
        Me.PestanyaTabs.SharedControlsPage = Me.SharedControlsPage
        Me.PestanyaTabs.Size = New System.Drawing.Size(685, 232)
        Me.PestanyaTabs.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Datos Generales"
        Me.PestanyaTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.PestanyaTabs.TabStop = False
        Me.PestanyaTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.SystemDrawing
        '
        'UltraTabSharedControlsPage2
        '
        Me.SharedControlsPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SharedControlsPage.Name = "UltraTabSharedControlsPage2"
        Me.SharedControlsPage.Size = New System.Drawing.Size(681, 206)
        '
        'FormPoblaciones
        '
        Me.ClientSize = New System.Drawing.Size(709, 318)
        Me.Name = "FormPoblaciones"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoblacionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoblacionesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PestanyaTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PestanyaTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PoblacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PoblacionesDataSet As CapaDatos.DsPoblaciones
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblPoblacion As System.Windows.Forms.Label
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblProvincia As System.Windows.Forms.Label
    Friend WithEvents Provincia As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PestanyaTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents SharedControlsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl

End Class
