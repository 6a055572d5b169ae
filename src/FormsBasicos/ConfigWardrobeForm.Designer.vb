<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigWardrobeForm
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Tipo = New CapaUtil.TellaNoEditorOption()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigGuardarropa = New CapaDatos.DsConfigGuardarropa()
        Me.Rango_Final = New CapaUtil.TellaNoEditorNumerico()
        Me.Rango_Inicial = New CapaUtil.TellaNoEditorNumerico()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.TipoLabel = New System.Windows.Forms.Label()
        Me.RangoFinalLabel = New System.Windows.Forms.Label()
        Me.RangoInicialLabel = New System.Windows.Forms.Label()
        Me.NombreLabel = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigGuardarropa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rango_Final, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rango_Inicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(711, 423)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(694, 342)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.Tipo)
        Me.GroupBox1.Controls.Add(Me.Rango_Final)
        Me.GroupBox1.Controls.Add(Me.Rango_Inicial)
        Me.GroupBox1.Controls.Add(Me.Descripcion)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.TipoLabel)
        Me.GroupBox1.Controls.Add(Me.RangoFinalLabel)
        Me.GroupBox1.Controls.Add(Me.RangoInicialLabel)
        Me.GroupBox1.Controls.Add(Me.NombreLabel)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(682, 336)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Tipo
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Tipo.Appearance = Appearance1
        Me.Tipo.BackColor = System.Drawing.Color.Transparent
        Me.Tipo.BloquearEdicion = False
        Me.Tipo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo", True))
        Me.Tipo.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Numeración Manual"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Numeración Automática"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Numeración Automática Reutilizable"
        Me.Tipo.Items.Add(ValueListItem1)
        Me.Tipo.Items.Add(ValueListItem2)
        Me.Tipo.Items.Add(ValueListItem3)
        Me.Tipo.ItemSpacingHorizontal = 2
        Me.Tipo.ItemSpacingVertical = 2
        Me.Tipo.Location = New System.Drawing.Point(222, 209)
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Size = New System.Drawing.Size(254, 68)
        Me.Tipo.TabIndex = 90
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "ConfigGuardarropa"
        Me.ConfigBindingSource.DataSource = Me.DsConfigGuardarropa
        '
        'DsConfigGuardarropa
        '
        Me.DsConfigGuardarropa.DataSetName = "DsConfigGuardarropa"
        Me.DsConfigGuardarropa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Rango_Final
        '
        Me.Rango_Final.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Rango_Final", True))
        Me.Rango_Final.Location = New System.Drawing.Point(222, 170)
        Me.Rango_Final.Name = "Rango_Final"
        Me.Rango_Final.Size = New System.Drawing.Size(74, 22)
        Me.Rango_Final.TabIndex = 89
        Me.Rango_Final.Value = Nothing
        '
        'Rango_Inicial
        '
        Me.Rango_Inicial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Rango_Inicial", True))
        Me.Rango_Inicial.Location = New System.Drawing.Point(222, 133)
        Me.Rango_Inicial.Name = "Rango_Inicial"
        Me.Rango_Inicial.Size = New System.Drawing.Size(74, 22)
        Me.Rango_Inicial.TabIndex = 88
        Me.Rango_Inicial.Value = Nothing
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(222, 95)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(366, 22)
        Me.Descripcion.TabIndex = 87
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(303, 59)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 85
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'TipoLabel
        '
        Me.TipoLabel.AutoSize = True
        Me.TipoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoLabel.Location = New System.Drawing.Point(95, 211)
        Me.TipoLabel.Name = "TipoLabel"
        Me.TipoLabel.Size = New System.Drawing.Size(31, 15)
        Me.TipoLabel.TabIndex = 8
        Me.TipoLabel.Text = "Tipo"
        '
        'RangoFinalLabel
        '
        Me.RangoFinalLabel.AutoSize = True
        Me.RangoFinalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RangoFinalLabel.Location = New System.Drawing.Point(95, 174)
        Me.RangoFinalLabel.Name = "Rango_FinalLabel"
        Me.RangoFinalLabel.Size = New System.Drawing.Size(116, 15)
        Me.RangoFinalLabel.TabIndex = 6
        Me.RangoFinalLabel.Text = "Rango Final Percha"
        '
        'RangoInicialLabel
        '
        Me.RangoInicialLabel.AutoSize = True
        Me.RangoInicialLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RangoInicialLabel.Location = New System.Drawing.Point(95, 137)
        Me.RangoInicialLabel.Name = "Rango_InicialLabel"
        Me.RangoInicialLabel.Size = New System.Drawing.Size(123, 15)
        Me.RangoInicialLabel.TabIndex = 4
        Me.RangoInicialLabel.Text = "Rango Inicial Percha"
        '
        'NombreLabel
        '
        Me.NombreLabel.AutoSize = True
        Me.NombreLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreLabel.Location = New System.Drawing.Point(95, 99)
        Me.NombreLabel.Name = "NombreLabel"
        Me.NombreLabel.Size = New System.Drawing.Size(52, 15)
        Me.NombreLabel.TabIndex = 2
        Me.NombreLabel.Text = "Nombre"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(95, 63)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(95, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código Armario"
        '
        'MainTabs
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance3
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.Appearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.ClientAreaAppearance = Appearance5
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Location = New System.Drawing.Point(7, 48)
        Me.MainTabs.Name = "UltraTabControl1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(698, 368)
        Me.MainTabs.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(694, 342)
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo.Location = New System.Drawing.Point(222, 60)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(73, 21)
        Me.Codigo.TabIndex = 91
        Me.Codigo.Value = Nothing
        '
        'ConfigWardrobeForm
        '
        Me.ClientSize = New System.Drawing.Size(711, 423)
        Me.Name = "FormConfigGuardarropa"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigGuardarropa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rango_Final, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rango_Inicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Tipo As CapaUtil.TellaNoEditorOption
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConfigGuardarropa As CapaDatos.DsConfigGuardarropa
    Friend WithEvents Rango_Final As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Rango_Inicial As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TipoLabel As System.Windows.Forms.Label
    Friend WithEvents RangoFinalLabel As System.Windows.Forms.Label
    Friend WithEvents RangoInicialLabel As System.Windows.Forms.Label
    Friend WithEvents NombreLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
End Class
