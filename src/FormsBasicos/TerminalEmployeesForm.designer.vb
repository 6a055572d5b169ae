<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TerminalEmployeesForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LinePorAlmacen_Codigo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.SortOrderLabel = New System.Windows.Forms.Label()
        Me.TipoOrdenacion_Empleados = New CapaUtil.TellaNoEditorOption()
        Me.TerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTerminales = New CapaDatos.DsTerminales()
        Me.EmployeesGrid = New CapaUtil.TellaNoGrid()
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CamarerosTerminal_CamarerosGeneral = New CapaUtil.TellaNoEditorOption()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Descripcion = New CapaUtil.TellaNoLabelAsociado()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.TipoOrdenacion_Empleados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTerminales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CamarerosTerminal_CamarerosGeneral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(691, 620)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox19)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(660, 480)
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.White
        Me.GroupBox19.Controls.Add(Me.SortOrderLabel)
        Me.GroupBox19.Controls.Add(Me.TipoOrdenacion_Empleados)
        Me.GroupBox19.Controls.Add(Me.EmployeesGrid)
        Me.GroupBox19.Controls.Add(Me.CamarerosTerminal_CamarerosGeneral)
        Me.GroupBox19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.Location = New System.Drawing.Point(13, 3)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(610, 463)
        Me.GroupBox19.TabIndex = 2
        Me.GroupBox19.TabStop = False
        '
        'SortOrderLabel
        '
        Me.SortOrderLabel.AutoSize = True
        Me.SortOrderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SortOrderLabel.Location = New System.Drawing.Point(60, 415)
        Me.SortOrderLabel.Name = "Contador_Pedidos_CompraLabel"
        Me.SortOrderLabel.Size = New System.Drawing.Size(117, 15)
        Me.SortOrderLabel.TabIndex = 4
        Me.SortOrderLabel.Text = "Tipo de Ordenación"
        '
        'TipoOrdenacion_Empleados
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.TipoOrdenacion_Empleados.Appearance = Appearance3
        Me.TipoOrdenacion_Empleados.BackColor = System.Drawing.Color.Transparent
        Me.TipoOrdenacion_Empleados.BloquearEdicion = False
        Me.TipoOrdenacion_Empleados.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TipoOrdenacion_Empleados.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "TipoOrdenacion_Empleados", True))
        Me.TipoOrdenacion_Empleados.ItemAppearance = LinePorAlmacen_Codigo_Appearance
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "Ordenado por Código Empleado"
        ValueListItem6.DataValue = 2
        ValueListItem6.DisplayText = "Ordenado Según Posición"
        Me.TipoOrdenacion_Empleados.Items.Add(ValueListItem5)
        Me.TipoOrdenacion_Empleados.Items.Add(ValueListItem6)
        Me.TipoOrdenacion_Empleados.ItemSpacingHorizontal = 2
        Me.TipoOrdenacion_Empleados.ItemSpacingVertical = 2
        Me.TipoOrdenacion_Empleados.Location = New System.Drawing.Point(190, 415)
        Me.TipoOrdenacion_Empleados.Name = "TipoOrdenacion_Empleados"
        Me.TipoOrdenacion_Empleados.Size = New System.Drawing.Size(279, 41)
        Me.TipoOrdenacion_Empleados.TabIndex = 3
        '
        'TerminalsBindingSource
        '
        Me.TerminalsBindingSource.DataMember = "Terminales"
        Me.TerminalsBindingSource.DataSource = Me.DsTerminales
        '
        'DsTerminales
        '
        Me.DsTerminales.DataSetName = "DsTerminales"
        Me.DsTerminales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmployeesGrid
        '
        Me.EmployeesGrid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EmployeesGrid.ArribaAbajo = False
        Me.EmployeesGrid.AsignarLayoutEdicion = True
        Me.EmployeesGrid.AsignarLayoutLectura = False
        Me.EmployeesGrid.BloquearEdicion = False
        Me.EmployeesGrid.DataSource = Me.EmployeesBindingSource
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EmployeesGrid.DisplayLayout.Appearance = Appearance4
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.EmployeesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.EmployeesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.EmployeesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.EmployeesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.EmployeesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.EmployeesGrid.DisplayLayout.Override.HeaderAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.EmployeesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EmployeesGrid.DisplayLayout.Override.RowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EmployeesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance13
        Me.EmployeesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.EmployeesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeesGrid.Location = New System.Drawing.Point(51, 81)
        Me.EmployeesGrid.Name = "TerminalesEmpleados"
        Me.EmployeesGrid.Size = New System.Drawing.Size(508, 315)
        Me.EmployeesGrid.TabIndex = 2
        '
        'EmployeesBindingSource
        '
        Me.EmployeesBindingSource.DataMember = "FK_TerminalesEmpleados_Terminales"
        Me.EmployeesBindingSource.DataSource = Me.TerminalsBindingSource
        '
        'CamarerosTerminal_CamarerosGeneral
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.CamarerosTerminal_CamarerosGeneral.Appearance = Appearance14
        Me.CamarerosTerminal_CamarerosGeneral.BackColor = System.Drawing.Color.Transparent
        Me.CamarerosTerminal_CamarerosGeneral.BloquearEdicion = False
        Me.CamarerosTerminal_CamarerosGeneral.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.CamarerosTerminal_CamarerosGeneral.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "CamarerosTerminal_CamarerosGeneral", True))
        Me.CamarerosTerminal_CamarerosGeneral.ItemAppearance = Appearance15
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Mostrar y Seleccionar Todos los Empleados"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Mostrar y Seleccionar Sólo los Siguientes Empleados"
        Me.CamarerosTerminal_CamarerosGeneral.Items.Add(ValueListItem1)
        Me.CamarerosTerminal_CamarerosGeneral.Items.Add(ValueListItem2)
        Me.CamarerosTerminal_CamarerosGeneral.ItemSpacingHorizontal = 2
        Me.CamarerosTerminal_CamarerosGeneral.ItemSpacingVertical = 2
        Me.CamarerosTerminal_CamarerosGeneral.Location = New System.Drawing.Point(121, 29)
        Me.CamarerosTerminal_CamarerosGeneral.Name = "CamarerosTerminal_CamarerosGeneral"
        Me.CamarerosTerminal_CamarerosGeneral.Size = New System.Drawing.Size(369, 43)
        Me.CamarerosTerminal_CamarerosGeneral.TabIndex = 1
        '
        'TabControl
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance1
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.Appearance = Appearance2
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.ClientAreaAppearance = Appearance17
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(12, 102)
        Me.TabControl.Name = "UltraTabControl1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(664, 506)
        Me.TabControl.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(660, 480)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.Codigo)
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.LblDescripcion)
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Location = New System.Drawing.Point(12, 46)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(664, 50)
        Me.Panel1.TabIndex = 33
        '
        'Descripcion
        '
        Me.Descripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Descripcion.Cfg01_ControlEnlace = Nothing
        Me.Descripcion.cfg02_TablaLectura = Nothing
        Me.Descripcion.cfg03_ColumnaLectura = Nothing
        Me.Descripcion.cfg04_ColumnaMostrar = Nothing
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TerminalsBindingSource, "Descripcion", True))
        Me.Descripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion.Location = New System.Drawing.Point(297, 14)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(326, 20)
        Me.Descripcion.TabIndex = 1
        Me.Descripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Descripcion.UseMnemonic = False
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(96, 13)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(55, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(157, 13)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 85
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(216, 16)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 2
        Me.LblDescripcion.Text = "Descripción"
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(22, 16)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(56, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Terminal"
        '
        'TerminalEmployeesForm
        '
        Me.ClientSize = New System.Drawing.Size(691, 620)
        Me.Name = "FormTerminalesEmpleados"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.TipoOrdenacion_Empleados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTerminales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CamarerosTerminal_CamarerosGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents TerminalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTerminales As CapaDatos.DsTerminales
    Friend WithEvents CamarerosTerminal_CamarerosGeneral As CapaUtil.TellaNoEditorOption
    Friend WithEvents Descripcion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EmployeesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents EmployeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TipoOrdenacion_Empleados As CapaUtil.TellaNoEditorOption
    Friend WithEvents SortOrderLabel As System.Windows.Forms.Label
End Class
