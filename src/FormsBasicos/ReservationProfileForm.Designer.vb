<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservationProfileForm
    Inherits CapaUtil.zFormBase


    ''' <summary>
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ultraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraInicial_Comida")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraFinal_Comida")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Intervalo_Comida")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraInicial_Cena")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraFinal_Cena")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Intervalo_Cena")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroMesasDe_2")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroMesasDe_4")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroMesasDe_5")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroMesasDe_6")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroMesasDe_8")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroMesasDe_10")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TiempoMesaOcupada = New CapaUtil.TellaNoEditorNumerico()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReservationDataSet = New CapaDatos.DsPerfilReservas()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.FastFoodTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Grid_Lineas = New CapaUtil.TellaNoGrid()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.TiempoMesaOcupada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FastFoodTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FastFoodTabs.SuspendLayout()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FastFoodTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 559)
        Me.PanelPpal.Controls.SetChildIndex(Me.FastFoodTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Grid_Lineas)
        Me.UltraTabPageControl1.Controls.Add(Me.Label2)
        Me.UltraTabPageControl1.Controls.Add(Me.TiempoMesaOcupada)
        Me.UltraTabPageControl1.Controls.Add(Me.Label1)
        Me.UltraTabPageControl1.Controls.Add(Me.Descripcion)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl1.Controls.Add(Me.DescripcionLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoBuscar)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(967, 444)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(878, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Minutos"
        '
        'TiempoMesaOcupada
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Appearance10.FontData.BoldAsString = "False"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 8.0!
        Me.TiempoMesaOcupada.Appearance = Appearance10
        Me.TiempoMesaOcupada.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "TiempoMesaOcupada", True))
        Me.TiempoMesaOcupada.Location = New System.Drawing.Point(824, 45)
        Me.TiempoMesaOcupada.Name = "TiempoMesaOcupada"
        Me.TiempoMesaOcupada.Size = New System.Drawing.Size(48, 21)
        Me.TiempoMesaOcupada.TabIndex = 83
        Me.TiempoMesaOcupada.Value = Nothing
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "PerfilReservas_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.ReservationDataSet
        '
        'ReservationDataSet
        '
        Me.ReservationDataSet.DataSetName = "DsPerfilReservas"
        Me.ReservationDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(638, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 15)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Tiempo Medio Mesa Ocupada"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(156, 45)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(445, 22)
        Me.Descripcion.TabIndex = 81
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(156, 18)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(64, 22)
        Me.Codigo.TabIndex = 80
        Me.Codigo.Value = Nothing
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(23, 47)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 53
        Me.DescripcionLabel.Text = "Descripción"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(23, 21)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 51
        Me.CodigoLabel.Text = "Código"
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
        Me.CodigoBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(226, 18)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 50
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'FastFoodTabs
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Me.FastFoodTabs.ActiveTabAppearance = Appearance9
        Me.FastFoodTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance11.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance11.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance11.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance11.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.FastFoodTabs.Appearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance12.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance12.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance12.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.FastFoodTabs.ClientAreaAppearance = Appearance12
        Me.FastFoodTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.FastFoodTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.FastFoodTabs.Location = New System.Drawing.Point(8, 60)
        Me.FastFoodTabs.Name = "utb_fastfood"
        Me.FastFoodTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.FastFoodTabs.Size = New System.Drawing.Size(971, 470)
        Me.FastFoodTabs.TabIndex = 51
        ultraTab3.Key = "Datos_generales"
        ultraTab3.TabPage = Me.UltraTabPageControl1
        ultraTab3.Text = "Datos generales"
        Me.FastFoodTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {ultraTab3})
        Me.FastFoodTabs.TabStop = False
        Me.FastFoodTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.Default
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(967, 444)
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_PerfilReservas_Lineas_PerfilReservas_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'Grid_Lineas
        '
        Me.Grid_Lineas.ArribaAbajo = False
        Me.Grid_Lineas.AsignarLayoutEdicion = False
        Me.Grid_Lineas.AsignarLayoutLectura = False
        Me.Grid_Lineas.BloquearEdicion = False
        Me.Grid_Lineas.DataSource = Me.LinesBindingSource
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid_Lineas.DisplayLayout.Appearance = Appearance5
        UltraGridColumn95.Header.VisiblePosition = 0
        UltraGridColumn95.Hidden = True
        UltraGridColumn96.Header.VisiblePosition = 1
        UltraGridColumn96.Hidden = True
        UltraGridColumn97.Header.VisiblePosition = 2
        UltraGridColumn98.Header.VisiblePosition = 3
        UltraGridColumn98.MaskInput = "{time}"
        UltraGridColumn99.Header.VisiblePosition = 4
        UltraGridColumn99.MaskInput = "{time}"
        UltraGridColumn100.Header.VisiblePosition = 5
        UltraGridColumn101.Header.VisiblePosition = 6
        UltraGridColumn101.MaskInput = "{time}"
        UltraGridColumn102.Header.VisiblePosition = 7
        UltraGridColumn102.MaskInput = "{time}"
        UltraGridColumn103.Header.VisiblePosition = 8
        UltraGridColumn104.Header.VisiblePosition = 9
        UltraGridColumn105.Header.VisiblePosition = 10
        UltraGridColumn106.Header.VisiblePosition = 11
        UltraGridColumn107.Header.VisiblePosition = 12
        UltraGridColumn108.Header.VisiblePosition = 13
        UltraGridColumn109.Header.VisiblePosition = 14
        UltraGridColumn4.Header.VisiblePosition = 15
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn4})
        Me.Grid_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.Grid_Lineas.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid_Lineas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.Grid_Lineas.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid_Lineas.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid_Lineas.DisplayLayout.Override.HeaderAppearance = Appearance7
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid_Lineas.DisplayLayout.Override.RowAlternateAppearance = Appearance4
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid_Lineas.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid_Lineas.DisplayLayout.Override.RowSelectorAppearance = Appearance1
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook1.Appearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance14
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance8
        Me.Grid_Lineas.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid_Lineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid_Lineas.Location = New System.Drawing.Point(4, 88)
        Me.Grid_Lineas.Name = "Grid_Lineas"
        Me.Grid_Lineas.Size = New System.Drawing.Size(958, 340)
        Me.Grid_Lineas.TabIndex = 85
        '
        'ReservationProfileForm
        '
        Me.ClientSize = New System.Drawing.Size(988, 559)
        Me.Name = "FormPerfilReservas"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.TiempoMesaOcupada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FastFoodTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FastFoodTabs.ResumeLayout(False)
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FastFoodTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Private WithEvents DescripcionLabel As System.Windows.Forms.Label
    Private WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TiempoMesaOcupada As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ReservationDataSet As CapaDatos.DsPerfilReservas
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Grid_Lineas As CapaUtil.TellaNoGrid
End Class
