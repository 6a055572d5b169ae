<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ConfigEncargosRapidosForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.LineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CabeceraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigReservasDataSet = New CapaDatos.DsConfigReservas()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FechaActual_PorDefecto = New CapaUtil.TellaNoEditorCheck()
        Me.Control_Cantidad = New CapaUtil.TellaNoEditorOption()
        Me.Intervalo = New CapaUtil.TellaNoEditorOption()
        Me.Hora_Final = New CapaUtil.TellaNoEditorNumerico()
        Me.Hora_inicial = New CapaUtil.TellaNoEditorNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabeceraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigReservasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Control_Cantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Intervalo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hora_Final, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hora_inicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.PanelPpal.Size = New System.Drawing.Size(763, 553)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodigoTellaNoEditorNumerico, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Grid)
        Me.UltraTabPageControl1.Controls.Add(Me.Label2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(746, 471)
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.LineasBindingSource
        appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance10
        Appearance53.BackColor = System.Drawing.Color.White
        Appearance53.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance53.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance53.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance53
        Appearance57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance57
        Appearance56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance56
        Appearance58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance58
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance12
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance11
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance13
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(5, 173)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(735, 293)
        Me.Grid.TabIndex = 1
        '
        'LineasBindingSource
        '
        Me.LineasBindingSource.DataMember = "FK_Config_Reservas_Lineas_Config_Reservas_Cabecera"
        Me.LineasBindingSource.DataSource = Me.CabeceraBindingSource
        '
        'CabeceraBindingSource
        '
        Me.CabeceraBindingSource.DataMember = "Config_Reservas_Cabecera"
        Me.CabeceraBindingSource.DataSource = Me.ConfigReservasDataSet
        '
        'ConfigReservasDataSet
        '
        Me.ConfigReservasDataSet.DataSetName = "DsConfigReservas"
        Me.ConfigReservasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(3, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(194, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Conjunto de Artículos a Controlar"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.FechaActual_PorDefecto)
        Me.GroupBox1.Controls.Add(Me.Control_Cantidad)
        Me.GroupBox1.Controls.Add(Me.Intervalo)
        Me.GroupBox1.Controls.Add(Me.Hora_Final)
        Me.GroupBox1.Controls.Add(Me.Hora_inicial)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DescripcionLabel)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(735, 143)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'FechaActual_PorDefecto
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.FechaActual_PorDefecto.Appearance = Appearance6
        Me.FechaActual_PorDefecto.BackColor = System.Drawing.Color.Transparent
        Me.FechaActual_PorDefecto.BitAsociado = 0
        Me.FechaActual_PorDefecto.BloquearEdicion = False
        Me.FechaActual_PorDefecto.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CabeceraBindingSource, "FechaActual_PorDefecto", True))
        Me.FechaActual_PorDefecto.Location = New System.Drawing.Point(443, 84)
        Me.FechaActual_PorDefecto.Name = "FechaActual_PorDefecto"
        Me.FechaActual_PorDefecto.Size = New System.Drawing.Size(241, 20)
        Me.FechaActual_PorDefecto.TabIndex = 10
        Me.FechaActual_PorDefecto.Text = "Utilizar Fecha Tpv por Defecto"
        '
        'Control_Cantidad
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.Control_Cantidad.Appearance = Appearance7
        Me.Control_Cantidad.BackColor = System.Drawing.Color.Transparent
        Me.Control_Cantidad.BloquearEdicion = False
        Me.Control_Cantidad.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Control_Cantidad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "Control_Cantidad", True))
        Me.Control_Cantidad.ItemAppearance = Appearance24
        ValueListItem9.DataValue = 0
        ValueListItem9.DisplayText = "Control de Cantidad por Día"
        ValueListItem10.DataValue = 1
        ValueListItem10.DisplayText = "Control de Cantidad por Turno Activo"
        Me.Control_Cantidad.Items.Add(ValueListItem9)
        Me.Control_Cantidad.Items.Add(ValueListItem10)
        Me.Control_Cantidad.Location = New System.Drawing.Point(443, 38)
        Me.Control_Cantidad.Name = "Control_Cantidad"
        Me.Control_Cantidad.Size = New System.Drawing.Size(251, 32)
        Me.Control_Cantidad.TabIndex = 9
        '
        'Intervalo
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9.0!
        Me.Intervalo.Appearance = Appearance15
        Me.Intervalo.BackColor = System.Drawing.Color.Transparent
        Me.Intervalo.BloquearEdicion = False
        Me.Intervalo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Intervalo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "Intervalo", True))
        Me.Intervalo.ItemAppearance = Appearance14
        Me.Intervalo.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "15 Minutos"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "20 Minutos"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "30 Minutos"
        Me.Intervalo.Items.Add(ValueListItem1)
        Me.Intervalo.Items.Add(ValueListItem2)
        Me.Intervalo.Items.Add(ValueListItem3)
        Me.Intervalo.ItemSpacingHorizontal = 2
        Me.Intervalo.ItemSpacingVertical = 2
        Me.Intervalo.Location = New System.Drawing.Point(312, 38)
        Me.Intervalo.Name = "Intervalo"
        Me.Intervalo.Size = New System.Drawing.Size(96, 66)
        Me.Intervalo.TabIndex = 8
        '
        'Hora_Final
        '
        Me.Hora_Final.AutoSize = False
        Me.Hora_Final.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "Hora_Final", True))
        Me.Hora_Final.Location = New System.Drawing.Point(130, 74)
        Me.Hora_Final.Name = "Hora_Final"
        Me.Hora_Final.Size = New System.Drawing.Size(48, 22)
        Me.Hora_Final.TabIndex = 7
        Me.Hora_Final.Value = Nothing
        '
        'Hora_inicial
        '
        Me.Hora_inicial.AutoSize = False
        Me.Hora_inicial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "Hora_inicial", True))
        Me.Hora_inicial.Location = New System.Drawing.Point(130, 38)
        Me.Hora_inicial.Name = "Hora_inicial"
        Me.Hora_inicial.Size = New System.Drawing.Size(48, 22)
        Me.Hora_inicial.TabIndex = 6
        Me.Hora_inicial.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(41, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Hora Final"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(238, 41)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(56, 15)
        Me.DescripcionLabel.TabIndex = 2
        Me.DescripcionLabel.Text = "Intervalo"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(41, 41)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(70, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Hora Inicial"
        '
        'MainTabControl
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance16
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance17.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance18
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 48)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1})
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(750, 497)
        Me.MainTabControl.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.GroupBox1)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(746, 471)
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(1500, 39)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(100, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 5
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        '
        'FormConfigEncargosRapidos
        '
        Me.ClientSize = New System.Drawing.Size(763, 553)
        Me.Name = "FormConfigEncargosRapidos"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabeceraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigReservasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Control_Cantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Intervalo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hora_Final, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hora_inicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents DescripcionLabel As System.Windows.Forms.Label
    Private WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Control_Cantidad As CapaUtil.TellaNoEditorOption
    Friend WithEvents CabeceraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigReservasDataSet As CapaDatos.DsConfigReservas
    Friend WithEvents Intervalo As CapaUtil.TellaNoEditorOption
    Friend WithEvents Hora_Final As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Hora_inicial As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LineasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FechaActual_PorDefecto As CapaUtil.TellaNoEditorCheck
End Class
