<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShippingOptionsForm
    Inherits CapaUtil.zFormBase

    'El siguiente procedimiento es necesario para el Diseñador de Windows Forms
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ShippingOptionsDataSet = New CapaDatos_Comunicaciones.DsOpcionesDeEnvio()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.OptionsFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckedListDataSet = New CapaDatos.DsGenericoCheckedListbox()
        Me.OptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        CType(Me.ShippingOptionsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CheckedListDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.OptionsFlowPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.OptionsFlowPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ShippingOptionsDataSet
        '
        Me.ShippingOptionsDataSet.DataSetName = "DsOpcionesDeEnvio"
        Me.ShippingOptionsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(375, 12)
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
        Me.LblCodigo.Location = New System.Drawing.Point(175, 14)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(269, 12)
        Me.Codigo.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Codigo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 76
        Me.Codigo.Value = Nothing
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "PlantillaEnvioCabecera"
        Me.HeaderBindingSource.DataSource = Me.ShippingOptionsDataSet
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(429, 14)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 77
        Me.LblDescripcion.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(520, 11)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(269, 22)
        Me.Descripcion.TabIndex = 78
        '
        'OptionsFlowPanel
        '
        Me.OptionsFlowPanel.BackColor = System.Drawing.Color.White
        Me.OptionsFlowPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.OptionsFlowPanel.Location = New System.Drawing.Point(12, 93)
        Me.OptionsFlowPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.OptionsFlowPanel.Name = "FlowLayoutPanelOpciones"
        Me.OptionsFlowPanel.Size = New System.Drawing.Size(964, 599)
        Me.OptionsFlowPanel.TabIndex = 30
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.Codigo)
        Me.Panel1.Controls.Add(Me.LblDescripcion)
        Me.Panel1.Location = New System.Drawing.Point(12, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(964, 44)
        Me.Panel1.TabIndex = 31
        '
        'CheckedListDataSet
        '
        Me.CheckedListDataSet.DataSetName = "DsGenericoCheckedListbox"
        Me.CheckedListDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OptionsBindingSource
        '
        Me.OptionsBindingSource.DataMember = "Opciones"
        Me.OptionsBindingSource.DataSource = Me.CheckedListDataSet
        '
        'TypesBindingSource
        '
        Me.TypesBindingSource.DataMember = "Tipos"
        Me.TypesBindingSource.DataSource = Me.CheckedListDataSet
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "PlantillaEnvioLineas"
        Me.LinesBindingSource.DataSource = Me.ShippingOptionsDataSet
        '
        'ShippingOptionsForm
        '
        Me.ClientSize = New System.Drawing.Size(988, 704)
        Me.Name = "FormComuEnvioOpciones"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ShippingOptionsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CheckedListDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescripcion As Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HeaderBindingSource As BindingSource
    Friend WithEvents ShippingOptionsDataSet As CapaDatos_Comunicaciones.DsOpcionesDeEnvio
    Friend WithEvents OptionsFlowPanel As FlowLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents CheckedListDataSet As CapaDatos.DsGenericoCheckedListbox
    Friend WithEvents OptionsBindingSource As BindingSource
    Friend WithEvents TypesBindingSource As BindingSource
    Friend WithEvents LinesBindingSource As BindingSource
End Class
