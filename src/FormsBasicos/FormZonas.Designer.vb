<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormZonas
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Tipo_Precio_Oferta = New CapaUtil.TellaNoEditorNumerico
        Me.ZonasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsZonas = New CapaDatos.DsZonas
        Me.Label3 = New System.Windows.Forms.Label
        Me.Dto_Oferta = New CapaUtil.TellaNoEditorNumerico
        Me.Label2 = New System.Windows.Forms.Label
        Me.Tipo_Oferta = New CapaUtil.TellaNoEditorOption
        Me.Label1 = New System.Windows.Forms.Label
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.LblDescripcion = New System.Windows.Forms.Label
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto
        Me.UltraTabControl1 = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Tipo_Precio_Oferta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZonasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsZonas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dto_Oferta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Oferta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.UltraTabControl1)
        Me.PanelPpal.Size = New System.Drawing.Size(698, 378)
        Me.PanelPpal.Controls.SetChildIndex(Me.UltraTabControl1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(615, 268)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Tipo_Precio_Oferta)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Dto_Oferta)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Tipo_Oferta)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.LblDescripcion)
        Me.GroupBox1.Controls.Add(Me.Descripcion)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(579, 219)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Tipo_Precio_Oferta
        '
        Me.Tipo_Precio_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ZonasBindingSource, "Tipo_Precio_Oferta", True))
        Me.Tipo_Precio_Oferta.Location = New System.Drawing.Point(494, 142)
        Me.Tipo_Precio_Oferta.Name = "Tipo_Precio_Oferta"
        Me.Tipo_Precio_Oferta.Size = New System.Drawing.Size(62, 22)
        Me.Tipo_Precio_Oferta.TabIndex = 82
        Me.Tipo_Precio_Oferta.Value = Nothing
        '
        'ZonasBindingSource
        '
        Me.ZonasBindingSource.DataMember = "Zonas"
        Me.ZonasBindingSource.DataSource = Me.DsZonas
        '
        'DsZonas
        '
        Me.DsZonas.DataSetName = "DsZonas"
        Me.DsZonas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(349, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 15)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "%Dto. Oferta"
        '
        'Dto_Oferta
        '
        Me.Dto_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ZonasBindingSource, "Dto_Oferta", True))
        Me.Dto_Oferta.Location = New System.Drawing.Point(494, 169)
        Me.Dto_Oferta.Name = "Dto_Oferta"
        Me.Dto_Oferta.Size = New System.Drawing.Size(62, 22)
        Me.Dto_Oferta.TabIndex = 80
        Me.Dto_Oferta.Value = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(349, 145)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 15)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Tipo Precio Oferta (0-5)"
        '
        'Tipo_Oferta
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Tipo_Oferta.Appearance = Appearance1
        Me.Tipo_Oferta.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Oferta.BloquearEdicion = False
        Me.Tipo_Oferta.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ZonasBindingSource, "Tipo_Oferta", True))
        Me.Tipo_Oferta.ItemAppearance = Appearance2
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance3
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "NO Activar Oferta Zona"
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance4
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Oferta Precio"
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        ValueListItem3.Appearance = Appearance5
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Oferta %Dto."
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        ValueListItem4.Appearance = Appearance6
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Oferta Artículo"
        Me.Tipo_Oferta.Items.Add(ValueListItem1)
        Me.Tipo_Oferta.Items.Add(ValueListItem2)
        Me.Tipo_Oferta.Items.Add(ValueListItem3)
        Me.Tipo_Oferta.Items.Add(ValueListItem4)
        Me.Tipo_Oferta.ItemSpacingHorizontal = 2
        Me.Tipo_Oferta.ItemSpacingVertical = 2
        Me.Tipo_Oferta.Location = New System.Drawing.Point(108, 133)
        Me.Tipo_Oferta.Name = "Tipo_Oferta"
        Me.Tipo_Oferta.Size = New System.Drawing.Size(206, 82)
        Me.Tipo_Oferta.TabIndex = 77
        Me.Tipo_Oferta.TextIndentation = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 15)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "Oferta General"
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(170, 29)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 75
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(19, 32)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ZonasBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(108, 29)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(56, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(19, 58)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 2
        Me.LblDescripcion.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ZonasBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(108, 55)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(448, 22)
        Me.Descripcion.TabIndex = 3
        '
        'UltraTabControl1
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Me.UltraTabControl1.ActiveTabAppearance = Appearance7
        Me.UltraTabControl1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraTabControl1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraTabControl1.ClientAreaAppearance = Appearance9
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Location = New System.Drawing.Point(38, 59)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(619, 294)
        Me.UltraTabControl1.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.UltraTabControl1.TabStop = False
        Me.UltraTabControl1.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(615, 268)
        '
        'FormZonas
        '
        Me.ClientSize = New System.Drawing.Size(698, 378)
        Me.Name = "FormZonas"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Tipo_Precio_Oferta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZonasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsZonas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dto_Oferta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Oferta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraTabControl1 As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ZonasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsZonas As CapaDatos.DsZonas
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Tipo_Oferta As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Dto_Oferta As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tipo_Precio_Oferta As CapaUtil.TellaNoEditorNumerico
End Class
