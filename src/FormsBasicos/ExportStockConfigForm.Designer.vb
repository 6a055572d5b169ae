<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportStockConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FinalWarehouseAssociatedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.InitialWarehouseAssociatedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.FinalWarehouseSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.BtnBucarAlmIni = New CapaUtil.TellaNoBotonBuscador()
        Me.AlmacenFinal = New CapaUtil.TellaNoEditorNumerico()
        Me.DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigExportStock = New CapaDatos.DsConfigExportStock()
        Me.AlmacenInicial = New CapaUtil.TellaNoEditorNumerico()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Exportar = New CapaUtil.TellaNoEditorCheck()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AlmacenFinal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigExportStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlmacenInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(729, 419)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(675, 304)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.FinalWarehouseAssociatedLabel)
        Me.GroupBox2.Controls.Add(Me.InitialWarehouseAssociatedLabel)
        Me.GroupBox2.Controls.Add(Me.FinalWarehouseSearchButton)
        Me.GroupBox2.Controls.Add(Me.BtnBucarAlmIni)
        Me.GroupBox2.Controls.Add(Me.AlmacenFinal)
        Me.GroupBox2.Controls.Add(Me.AlmacenInicial)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Exportar)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Location = New System.Drawing.Point(27, 34)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(620, 226)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'FinalWarehouseAssociatedLabel
        '
        Me.FinalWarehouseAssociatedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalWarehouseAssociatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalWarehouseAssociatedLabel.Cfg01_ControlEnlace = Nothing
        Me.FinalWarehouseAssociatedLabel.cfg02_TablaLectura = Nothing
        Me.FinalWarehouseAssociatedLabel.cfg03_ColumnaLectura = Nothing
        Me.FinalWarehouseAssociatedLabel.cfg04_ColumnaMostrar = Nothing
        Me.FinalWarehouseAssociatedLabel.Location = New System.Drawing.Point(291, 135)
        Me.FinalWarehouseAssociatedLabel.Name = "LblAlmaFin"
        Me.FinalWarehouseAssociatedLabel.Size = New System.Drawing.Size(271, 22)
        Me.FinalWarehouseAssociatedLabel.TabIndex = 429
        Me.FinalWarehouseAssociatedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FinalWarehouseAssociatedLabel.UseMnemonic = False
        '
        'InitialWarehouseAssociatedLabel
        '
        Me.InitialWarehouseAssociatedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialWarehouseAssociatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialWarehouseAssociatedLabel.Cfg01_ControlEnlace = Nothing
        Me.InitialWarehouseAssociatedLabel.cfg02_TablaLectura = Nothing
        Me.InitialWarehouseAssociatedLabel.cfg03_ColumnaLectura = Nothing
        Me.InitialWarehouseAssociatedLabel.cfg04_ColumnaMostrar = Nothing
        Me.InitialWarehouseAssociatedLabel.Location = New System.Drawing.Point(291, 102)
        Me.InitialWarehouseAssociatedLabel.Name = "LblAlmaIni"
        Me.InitialWarehouseAssociatedLabel.Size = New System.Drawing.Size(271, 22)
        Me.InitialWarehouseAssociatedLabel.TabIndex = 428
        Me.InitialWarehouseAssociatedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InitialWarehouseAssociatedLabel.UseMnemonic = False
        '
        'FinalWarehouseSearchButton
        '
        Me.FinalWarehouseSearchButton.CausesValidation = False
        Me.FinalWarehouseSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FinalWarehouseSearchButton.Cfg02_TablaSQL = Nothing
        Me.FinalWarehouseSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FinalWarehouseSearchButton.Cfg04_WhereSQL = ""
        Me.FinalWarehouseSearchButton.Cfg05_OrderBySQL = ""
        Me.FinalWarehouseSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FinalWarehouseSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalWarehouseSearchButton.Location = New System.Drawing.Point(249, 135)
        Me.FinalWarehouseSearchButton.Name = "BtnBuscarAlmFin"
        Me.FinalWarehouseSearchButton.Size = New System.Drawing.Size(36, 22)
        Me.FinalWarehouseSearchButton.TabIndex = 427
        Me.FinalWarehouseSearchButton.TabStop = False
        Me.FinalWarehouseSearchButton.Text = ". . ."
        Me.FinalWarehouseSearchButton.UseVisualStyleBackColor = True
        '
        'BtnBucarAlmIni
        '
        Me.BtnBucarAlmIni.CausesValidation = False
        Me.BtnBucarAlmIni.Cfg01_ControlEnlace = Nothing
        Me.BtnBucarAlmIni.Cfg02_TablaSQL = Nothing
        Me.BtnBucarAlmIni.Cfg03_ColumnasSQL = "*"
        Me.BtnBucarAlmIni.Cfg04_WhereSQL = ""
        Me.BtnBucarAlmIni.Cfg05_OrderBySQL = ""
        Me.BtnBucarAlmIni.Cfg06_Enlazado_A_Clave = False
        Me.BtnBucarAlmIni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBucarAlmIni.Location = New System.Drawing.Point(249, 102)
        Me.BtnBucarAlmIni.Name = "BtnBucarAlmIni"
        Me.BtnBucarAlmIni.Size = New System.Drawing.Size(36, 22)
        Me.BtnBucarAlmIni.TabIndex = 426
        Me.BtnBucarAlmIni.TabStop = False
        Me.BtnBucarAlmIni.Text = ". . ."
        Me.BtnBucarAlmIni.UseVisualStyleBackColor = True
        '
        'AlmacenFinal
        '
        Me.AlmacenFinal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "AlmacenFinal", True))
        Me.AlmacenFinal.Location = New System.Drawing.Point(192, 135)
        Me.AlmacenFinal.Name = "AlmacenFinal"
        Me.AlmacenFinal.Size = New System.Drawing.Size(51, 22)
        Me.AlmacenFinal.TabIndex = 425
        Me.AlmacenFinal.Value = Nothing
        '
        'DataBindingSource
        '
        Me.DataBindingSource.DataMember = "DtConfigExportStock"
        Me.DataBindingSource.DataSource = Me.DsConfigExportStock
        '
        'DsConfigExportStock
        '
        Me.DsConfigExportStock.DataSetName = "DsConfigExportStock"
        Me.DsConfigExportStock.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AlmacenInicial
        '
        Me.AlmacenInicial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "AlmacenInicial", True))
        Me.AlmacenInicial.Location = New System.Drawing.Point(192, 102)
        Me.AlmacenInicial.Name = "AlmacenInicial"
        Me.AlmacenInicial.Size = New System.Drawing.Size(51, 22)
        Me.AlmacenInicial.TabIndex = 424
        Me.AlmacenInicial.Value = Nothing
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(56, 139)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 15)
        Me.Label10.TabIndex = 423
        Me.Label10.Text = "Almacén Final"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(56, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 15)
        Me.Label7.TabIndex = 422
        Me.Label7.Text = "Almacén Inicial"
        '
        'Exportar
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Exportar.Appearance = Appearance1
        Me.Exportar.BackColor = System.Drawing.Color.Transparent
        Me.Exportar.BitAsociado = 0
        Me.Exportar.BloquearEdicion = False
        Me.Exportar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Exportar.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.DataBindingSource, "Exportar", True))
        Me.Exportar.Location = New System.Drawing.Point(52, 48)
        Me.Exportar.Name = "Exportar"
        Me.Exportar.Size = New System.Drawing.Size(301, 20)
        Me.Exportar.TabIndex = 421
        Me.Exportar.Text = "Exportar movimientos a descontar en almacén"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1000, 20)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 76
        Me.Codigo.Value = Nothing
        '
        'MainTabControl
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance2
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance4
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(22, 61)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(679, 330)
        Me.MainTabControl.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(675, 304)
        '
        'ExportStockConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(729, 419)
        Me.Name = "FormConfigExportStock"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.AlmacenFinal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigExportStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlmacenInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DsConfigExportStock As CapaDatos.DsConfigExportStock
    Friend WithEvents DataBindingSource As BindingSource
    Friend WithEvents Exportar As CapaUtil.TellaNoEditorCheck
    Friend WithEvents FinalWarehouseSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents BtnBucarAlmIni As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AlmacenFinal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AlmacenInicial As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents FinalWarehouseAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents InitialWarehouseAssociatedLabel As CapaUtil.TellaNoLabelAsociado
End Class
