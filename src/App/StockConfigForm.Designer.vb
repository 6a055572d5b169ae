<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nlinea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Local")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Prioridad")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ip")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InstanciaSQL")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Usuario")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Password")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Multiempresa")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn_probar = New CapaUtil.TellaNoBotonClick()
        Me.txt_descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConsultaStockOnline = New CapaDatos_Comunicaciones.DsConsultaStockOnline()
        Me.codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.EstadoTextBox = New System.Windows.Forms.TextBox()
        Me.LineasLocalesGrid = New CapaUtil.TellaNoGrid()
        Me.LineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.txt_descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConsultaStockOnline, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.LineasLocalesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(715, 621)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(18, 16)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 55
        Me.DescripcionLabel.Text = "Descripción"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btn_probar)
        Me.Panel1.Controls.Add(Me.txt_descripcion)
        Me.Panel1.Controls.Add(Me.DescripcionLabel)
        Me.Panel1.Location = New System.Drawing.Point(5, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(706, 64)
        Me.Panel1.TabIndex = 59
        '
        'btn_probar
        '
        Me.btn_probar.CausesValidation = False
        Me.btn_probar.Location = New System.Drawing.Point(581, 6)
        Me.btn_probar.Name = "btn_probar"
        Me.btn_probar.Size = New System.Drawing.Size(116, 49)
        Me.btn_probar.TabIndex = 63
        Me.btn_probar.TabStop = False
        Me.btn_probar.Text = "Probar Conexiones"
        Me.btn_probar.UseVisualStyleBackColor = True
        '
        'txt_descripcion
        '
        Me.txt_descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Descripcion", True))
        Me.txt_descripcion.Location = New System.Drawing.Point(99, 14)
        Me.txt_descripcion.Name = "txt_descripcion"
        Me.txt_descripcion.Size = New System.Drawing.Size(462, 22)
        Me.txt_descripcion.TabIndex = 62
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_ConsultaStock"
        Me.ConfigBindingSource.DataSource = Me.DsConsultaStockOnline
        '
        'DsConsultaStockOnline
        '
        Me.DsConsultaStockOnline.DataSetName = "DsConsultaStockOnline"
        Me.DsConsultaStockOnline.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'codigo
        '
        Me.codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.codigo.Location = New System.Drawing.Point(9, 372)
        Me.codigo.Name = "codigo"
        Me.codigo.Size = New System.Drawing.Size(84, 22)
        Me.codigo.TabIndex = 61
        Me.codigo.Value = Nothing
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.EstadoTextBox)
        Me.Panel2.Controls.Add(Me.LineasLocalesGrid)
        Me.Panel2.Controls.Add(Me.codigo)
        Me.Panel2.Location = New System.Drawing.Point(3, 116)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(706, 502)
        Me.Panel2.TabIndex = 60
        '
        'EstadoTextBox
        '
        Me.EstadoTextBox.Location = New System.Drawing.Point(7, 369)
        Me.EstadoTextBox.Multiline = True
        Me.EstadoTextBox.Name = "txt_estado"
        Me.EstadoTextBox.ReadOnly = True
        Me.EstadoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EstadoTextBox.Size = New System.Drawing.Size(691, 124)
        Me.EstadoTextBox.TabIndex = 1
        '
        'LineasLocalesGrid
        '
        Me.LineasLocalesGrid.ArribaAbajo = False
        Me.LineasLocalesGrid.AsignarLayoutEdicion = False
        Me.LineasLocalesGrid.AsignarLayoutLectura = True
        Me.LineasLocalesGrid.BloquearEdicion = False
        Me.LineasLocalesGrid.DataSource = Me.LineasBindingSource
        Me.LineasLocalesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 54
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 75
        UltraGridColumn3.Header.Caption = "Descripción de Local"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 84
        UltraGridColumn4.Header.VisiblePosition = 7
        UltraGridColumn4.Width = 66
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.Width = 80
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn6.Width = 80
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn7.Width = 80
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn8.Width = 80
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Width = 75
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.LineasLocalesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LineasLocalesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.BackColor2 = System.Drawing.Color.SlateGray
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LineasLocalesGrid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.LineasLocalesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LineasLocalesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance4
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Appearance6.ForeColor = System.Drawing.Color.Black
        Me.LineasLocalesGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Me.LineasLocalesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance2
        Me.LineasLocalesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance5.BackColor = System.Drawing.Color.SlateGray
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Me.LineasLocalesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance5
        Me.LineasLocalesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineasLocalesGrid.Location = New System.Drawing.Point(6, 3)
        Me.LineasLocalesGrid.Name = "ug_lineaslocales"
        Me.LineasLocalesGrid.Size = New System.Drawing.Size(695, 363)
        Me.LineasLocalesGrid.TabIndex = 0
        '
        'LineasBindingSource
        '
        Me.LineasBindingSource.DataMember = "FK_Config_ConsultaStock_Lineas_Config_ConsultaStock"
        Me.LineasBindingSource.DataSource = Me.ConfigBindingSource
        '
        'StockConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(715, 621)
        Me.Name = "FormConfig_ConsultaStockOnline"
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txt_descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConsultaStockOnline, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.LineasLocalesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents txt_descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents DsConsultaStockOnline As CapaDatos_Comunicaciones.DsConsultaStockOnline
    Friend WithEvents codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LineasBindingSource As BindingSource
    Friend WithEvents LineasLocalesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents EstadoTextBox As TextBox
    Friend WithEvents DescripcionLabel As Label
    Friend WithEvents btn_probar As CapaUtil.TellaNoBotonClick
End Class
