<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigSubscripcionesExtendidas
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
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
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TipoFinalizacionComadas = New CapaUtil.TellaNoEditorOption()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigSubscripcionesExtendidas = New CapaDatos.DsConfigSubscripcionesExtendidas()
        Me.QueueSizeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.SearchPluButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblPlu = New CapaUtil.TellaNoLabelAsociado()
        Me.ArticuloParaInactivo = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Sinqro_SellingPointId = New CapaUtil.TellaNoEditorNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CrearClienteSiMarketId = New CapaUtil.TellaNoEditorTexto()
        Me.CrearClienteCheck = New CapaUtil.TellaNoEditorCheck()
        Me.CrearClienteExplanationLabel = New System.Windows.Forms.Label()
        Me.LblCrearClienteSiMarketId = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.DeleteLineButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.TipoFinalizacionComadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigSubscripcionesExtendidas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QueueSizeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticuloParaInactivo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Sinqro_SellingPointId, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CrearClienteSiMarketId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.BottomToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(842, 582)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.Panel3)
        Me.UltraTabPageControl3.Controls.Add(Me.Panel2)
        Me.UltraTabPageControl3.Controls.Add(Me.Panel1)
        Me.UltraTabPageControl3.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(770, 445)
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.TipoFinalizacionComadas)
        Me.Panel3.Controls.Add(Me.QueueSizeEditor)
        Me.Panel3.Controls.Add(Me.SearchPluButton)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.LblPlu)
        Me.Panel3.Controls.Add(Me.ArticuloParaInactivo)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(31, 237)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(700, 182)
        Me.Panel3.TabIndex = 414
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(19, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 15)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "Recibir comandas"
        '
        'TipoFinalizacionComadas
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.TipoFinalizacionComadas.Appearance = Appearance1
        Me.TipoFinalizacionComadas.BackColor = System.Drawing.Color.Transparent
        Me.TipoFinalizacionComadas.BloquearEdicion = False
        Me.TipoFinalizacionComadas.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TipoFinalizacionComadas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "TipoFinalizacionComadas", True))
        Me.TipoFinalizacionComadas.ItemAppearance = Appearance2
        ValueListItem1.DataValue = CType(-1S, Short)
        ValueListItem1.DisplayText = "En el estado en el que las recibamos"
        ValueListItem2.DataValue = CType(0S, Short)
        ValueListItem2.DisplayText = "Automáticas (preaceptadas)"
        ValueListItem3.DataValue = CType(1S, Short)
        ValueListItem3.DisplayText = "Intermedias (pendientes de validación)"
        Me.TipoFinalizacionComadas.Items.Add(ValueListItem1)
        Me.TipoFinalizacionComadas.Items.Add(ValueListItem2)
        Me.TipoFinalizacionComadas.Items.Add(ValueListItem3)
        Me.TipoFinalizacionComadas.ItemSpacingHorizontal = 2
        Me.TipoFinalizacionComadas.ItemSpacingVertical = 2
        Me.TipoFinalizacionComadas.Location = New System.Drawing.Point(151, 28)
        Me.TipoFinalizacionComadas.Name = "TipoFinalizacionComadas"
        Me.TipoFinalizacionComadas.Size = New System.Drawing.Size(237, 57)
        Me.TipoFinalizacionComadas.TabIndex = 82
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_SubscripcionesExtendidas"
        Me.ConfigBindingSource.DataSource = Me.DsConfigSubscripcionesExtendidas
        '
        'DsConfigSubscripcionesExtendidas
        '
        Me.DsConfigSubscripcionesExtendidas.DataSetName = "DsConfigSubscripcionesExtendidas"
        Me.DsConfigSubscripcionesExtendidas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'QueueSizeEditor
        '
        Me.QueueSizeEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "TamanyoColaComandasRecibidas", True))
        Me.QueueSizeEditor.Location = New System.Drawing.Point(204, 97)
        Me.QueueSizeEditor.Name = "TamanyoColaPedidos"
        Me.QueueSizeEditor.Size = New System.Drawing.Size(77, 22)
        Me.QueueSizeEditor.TabIndex = 83
        Me.QueueSizeEditor.Value = Nothing
        '
        'SearchPluButton
        '
        Me.SearchPluButton.CausesValidation = False
        Me.SearchPluButton.Cfg01_ControlEnlace = Nothing
        Me.SearchPluButton.Cfg02_TablaSQL = Nothing
        Me.SearchPluButton.Cfg03_ColumnasSQL = "*"
        Me.SearchPluButton.Cfg04_WhereSQL = ""
        Me.SearchPluButton.Cfg05_OrderBySQL = ""
        Me.SearchPluButton.Cfg06_Enlazado_A_Clave = False
        Me.SearchPluButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchPluButton.Location = New System.Drawing.Point(322, 140)
        Me.SearchPluButton.Name = "BuscarPlu"
        Me.SearchPluButton.Size = New System.Drawing.Size(35, 20)
        Me.SearchPluButton.TabIndex = 408
        Me.SearchPluButton.TabStop = False
        Me.SearchPluButton.Text = "..."
        Me.SearchPluButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchPluButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(19, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 15)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "Tamaño Cola Pedidos"
        '
        'LblPlu
        '
        Me.LblPlu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblPlu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPlu.Cfg01_ControlEnlace = Nothing
        Me.LblPlu.cfg02_TablaLectura = Nothing
        Me.LblPlu.cfg03_ColumnaLectura = Nothing
        Me.LblPlu.cfg04_ColumnaMostrar = Nothing
        Me.LblPlu.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPlu.Location = New System.Drawing.Point(363, 140)
        Me.LblPlu.Name = "LblPlu"
        Me.LblPlu.Size = New System.Drawing.Size(320, 20)
        Me.LblPlu.TabIndex = 407
        Me.LblPlu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblPlu.UseMnemonic = False
        '
        'ArticuloParaInactivo
        '
        Me.ArticuloParaInactivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ArticuloParaInactivo", True))
        Me.ArticuloParaInactivo.Location = New System.Drawing.Point(204, 138)
        Me.ArticuloParaInactivo.Name = "ArticuloParaInactivo"
        Me.ArticuloParaInactivo.Size = New System.Drawing.Size(111, 22)
        Me.ArticuloParaInactivo.TabIndex = 85
        Me.ArticuloParaInactivo.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(19, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 15)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "Código Artículo para Inactivos"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Sinqro_SellingPointId)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(31, 154)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(700, 77)
        Me.Panel2.TabIndex = 413
        '
        'Sinqro_SellingPointId
        '
        Me.Sinqro_SellingPointId.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Sinqro_SellingPointId", True))
        Me.Sinqro_SellingPointId.Location = New System.Drawing.Point(169, 27)
        Me.Sinqro_SellingPointId.Name = "Sinqro_SellingPointId"
        Me.Sinqro_SellingPointId.Size = New System.Drawing.Size(112, 22)
        Me.Sinqro_SellingPointId.TabIndex = 78
        Me.Sinqro_SellingPointId.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(19, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 15)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "SellingPointId Sinqro"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CrearClienteSiMarketId)
        Me.Panel1.Controls.Add(Me.CrearClienteCheck)
        Me.Panel1.Controls.Add(Me.CrearClienteExplanationLabel)
        Me.Panel1.Controls.Add(Me.LblCrearClienteSiMarketId)
        Me.Panel1.Location = New System.Drawing.Point(31, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(700, 123)
        Me.Panel1.TabIndex = 412
        '
        'CrearClienteSiMarketId
        '
        Me.CrearClienteSiMarketId.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CrearClienteSiMarketId", True))
        Me.CrearClienteSiMarketId.Location = New System.Drawing.Point(259, 59)
        Me.CrearClienteSiMarketId.Name = "CrearClienteSiMarketId"
        Me.CrearClienteSiMarketId.Size = New System.Drawing.Size(424, 22)
        Me.CrearClienteSiMarketId.TabIndex = 412
        '
        'CrearClienteCheck
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CrearClienteCheck.Appearance = Appearance3
        Me.CrearClienteCheck.BackColor = System.Drawing.Color.Transparent
        Me.CrearClienteCheck.BitAsociado = 0
        Me.CrearClienteCheck.BloquearEdicion = False
        Me.CrearClienteCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "CrearCliente_RecibirComandas", True))
        Me.CrearClienteCheck.Location = New System.Drawing.Point(22, 22)
        Me.CrearClienteCheck.Name = "CrearCliente"
        Me.CrearClienteCheck.Size = New System.Drawing.Size(247, 20)
        Me.CrearClienteCheck.TabIndex = 77
        Me.CrearClienteCheck.Text = "Crear Clientes al Recibir Comandas"
        '
        'CrearClienteExplanationLabel
        '
        Me.CrearClienteExplanationLabel.BackColor = System.Drawing.Color.Transparent
        Me.CrearClienteExplanationLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CrearClienteExplanationLabel.Location = New System.Drawing.Point(19, 84)
        Me.CrearClienteExplanationLabel.Name = "LblCrearClienteSiMarketIdExplicacion"
        Me.CrearClienteExplanationLabel.Size = New System.Drawing.Size(369, 37)
        Me.CrearClienteExplanationLabel.TabIndex = 411
        Me.CrearClienteExplanationLabel.Text = "- Indicar códigos de plataformas o MarketId separados por comas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Nexora Link para Wordpress es MarketId 1."
        '
        'LblCrearClienteSiMarketId
        '
        Me.LblCrearClienteSiMarketId.AutoSize = True
        Me.LblCrearClienteSiMarketId.BackColor = System.Drawing.Color.Transparent
        Me.LblCrearClienteSiMarketId.Location = New System.Drawing.Point(19, 61)
        Me.LblCrearClienteSiMarketId.Name = "LblCrearClienteSiMarketId"
        Me.LblCrearClienteSiMarketId.Size = New System.Drawing.Size(234, 15)
        Me.LblCrearClienteSiMarketId.TabIndex = 410
        Me.LblCrearClienteSiMarketId.Text = "Crear clientes solo de estas plataformas:"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(28, -4)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(46, 22)
        Me.Codigo.TabIndex = 75
        Me.Codigo.Value = Nothing
        Me.Codigo.Visible = False
        '
        'TabControl
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance4
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Me.TabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.Appearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.ClientAreaAppearance = Appearance6
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.TabControl.Location = New System.Drawing.Point(30, 71)
        Me.TabControl.Name = "UltraTabControl2"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.TabControl.Size = New System.Drawing.Size(774, 471)
        Me.TabControl.TabIndex = 35
        Appearance10.BackColor = System.Drawing.Color.White
        UltraTab1.ActiveAppearance = Appearance10
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Parámetros de Configuración"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(770, 445)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteLineButton})
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 557)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(842, 25)
        Me.BottomToolStrip.TabIndex = 40
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'DeleteLineButton
        '
        Me.DeleteLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DeleteLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteLineButton.Name = "TsbBorrarLinea"
        Me.DeleteLineButton.Size = New System.Drawing.Size(122, 22)
        Me.DeleteLineButton.Text = "Borrar Configuración"
        '
        'FormConfigSubscripcionesExtendidas
        '
        Me.ClientSize = New System.Drawing.Size(842, 582)
        Me.Name = "FormConfigSubscripcionesExtendidas"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.TipoFinalizacionComadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigSubscripcionesExtendidas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QueueSizeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticuloParaInactivo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Sinqro_SellingPointId, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CrearClienteSiMarketId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CrearClienteCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DsConfigSubscripcionesExtendidas As CapaDatos.DsConfigSubscripcionesExtendidas
    Friend WithEvents Sinqro_SellingPointId As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TipoFinalizacionComadas As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents QueueSizeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents DeleteLineButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ArticuloParaInactivo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SearchPluButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblPlu As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents CrearClienteExplanationLabel As Label
    Friend WithEvents LblCrearClienteSiMarketId As Label
    Friend WithEvents CrearClienteSiMarketId As CapaUtil.TellaNoEditorTexto
End Class
