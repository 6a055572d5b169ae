<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PresenceControlReasonForm
    Inherits CapaUtil.zFormBase

    'Requerido por el diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.MainTabStrip = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ReasonsDataSet = New CapaDatos.DsMotivosModificacion_ControlPresencia()
        Me.ReasonsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabStrip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabStrip.SuspendLayout()
        CType(Me.ReasonsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReasonsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabStrip)
        Me.PanelPpal.Size = New System.Drawing.Size(706, 347)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(675, 244)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.LblCodigo)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.LblDescripcion)
        Me.GroupBox2.Controls.Add(Me.Descripcion)
        Me.GroupBox2.Location = New System.Drawing.Point(27, 49)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(620, 166)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(173, 50)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 79
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(21, 51)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReasonsBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(115, 49)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(52, 22)
        Me.Codigo.TabIndex = 76
        Me.Codigo.Value = Nothing
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(21, 79)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 77
        Me.LblDescripcion.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReasonsBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(115, 77)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(485, 22)
        Me.Descripcion.TabIndex = 78
        '
        'MainTabStrip
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabStrip.ActiveTabAppearance = Appearance1
        Me.MainTabStrip.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabStrip.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabStrip.ClientAreaAppearance = Appearance3
        Me.MainTabStrip.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabStrip.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabStrip.Location = New System.Drawing.Point(12, 52)
        Me.MainTabStrip.Name = "Marco"
        Me.MainTabStrip.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabStrip.Size = New System.Drawing.Size(679, 270)
        Me.MainTabStrip.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabStrip.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabStrip.TabStop = False
        Me.MainTabStrip.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(675, 244)
        '
        'ReasonsDataSet
        '
        Me.ReasonsDataSet.DataSetName = "DsMotivosModificacion_ControlPresencia"
        Me.ReasonsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReasonsBindingSource
        '
        Me.ReasonsBindingSource.DataMember = "MotivosModificacion_ControlPresencia"
        Me.ReasonsBindingSource.DataSource = Me.ReasonsDataSet
        '
        'FormMotivosModificacion_ControlPresencia
        '
        Me.ClientSize = New System.Drawing.Size(706, 347)
        Me.Name = "FormMotivosModificacion_ControlPresencia"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabStrip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabStrip.ResumeLayout(False)
        CType(Me.ReasonsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReasonsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabStrip As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ReasonsBindingSource As BindingSource
    Friend WithEvents ReasonsDataSet As CapaDatos.DsMotivosModificacion_ControlPresencia
End Class
