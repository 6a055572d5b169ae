<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCampoAsociado
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyCampo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seccion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreCampoAsociado", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyTabla")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StrFormato")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hosteleria")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Discoteca")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peluqueria")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Panaderia")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comercio")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TallaYColor")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lite")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Condicion1")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Resultado1")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Condicion2")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Resultado2")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Condicion3")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Resultado3")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SoloCodigoBarras")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoMultiline")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodTraduc")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaFormato")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodTraducResultado1")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ButtonSalir = New CapaRecursos.BotonNaranja()
        Me.ButtonInsertar = New CapaRecursos.BotonNaranja()
        Me.ZDsConfiguracionDisenyo = New CapaUtil.zDsConfiguracionDisenyo()
        Me.SeccionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeccionComboBox = New System.Windows.Forms.ComboBox()
        Me.CamposAsociadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CamposAsociadosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.NombreSeccionLabel1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ZDsConfiguracionDisenyo, System.ComponentModel.ISupportInitialize).BeginInit()
        ' SeccionBindingSource is not initialised in two steps: Mono builds a source's list only outside
        ' BeginInit/EndInit, and CamposAsociadosBindingSource needs its relation at once.
        CType(Me.CamposAsociadosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CamposAsociadosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ButtonSalir)
        Me.PanelPie.Controls.Add(Me.ButtonInsertar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 468)
        Me.PanelPie.Size = New System.Drawing.Size(330, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(330, 537)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ButtonSalir
        '
        Me.ButtonSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSalir.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSalir.ConHover = True
        Me.ButtonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonSalir.Image = Nothing
        Me.ButtonSalir.Location = New System.Drawing.Point(24, 17)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.Size = New System.Drawing.Size(134, 33)
        Me.ButtonSalir.TabIndex = 5
        Me.ButtonSalir.Text = "Salir"
        Me.ButtonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonInsertar
        '
        Me.ButtonInsertar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonInsertar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonInsertar.ConHover = True
        Me.ButtonInsertar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonInsertar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInsertar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.ButtonInsertar.Image = Nothing
        Me.ButtonInsertar.Location = New System.Drawing.Point(167, 17)
        Me.ButtonInsertar.Name = "ButtonInsertar"
        Me.ButtonInsertar.Size = New System.Drawing.Size(137, 33)
        Me.ButtonInsertar.TabIndex = 12
        Me.ButtonInsertar.Text = "Insertar"
        Me.ButtonInsertar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZDsConfiguracionDisenyo
        '
        Me.ZDsConfiguracionDisenyo.DataSetName = "zDsConfiguracionDisenyo"
        Me.ZDsConfiguracionDisenyo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SeccionBindingSource
        '
        Me.SeccionBindingSource.DataMember = "Seccion"
        Me.SeccionBindingSource.DataSource = Me.ZDsConfiguracionDisenyo
        '
        'SeccionComboBox
        '
        Me.SeccionComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeccionComboBox.DataSource = Me.SeccionBindingSource
        Me.SeccionComboBox.DisplayMember = "NombreSeccion"
        Me.SeccionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SeccionComboBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeccionComboBox.Location = New System.Drawing.Point(76, 9)
        Me.SeccionComboBox.Name = "SeccionComboBox"
        Me.SeccionComboBox.Size = New System.Drawing.Size(234, 26)
        Me.SeccionComboBox.TabIndex = 14
        Me.SeccionComboBox.ValueMember = "codSeccion"
        '
        'CamposAsociadosBindingSource
        '
        Me.CamposAsociadosBindingSource.DataMember = "Seccion_CamposAsociados"
        Me.CamposAsociadosBindingSource.DataSource = Me.SeccionBindingSource
        '
        'CamposAsociadosUltraGrid
        '
        Me.CamposAsociadosUltraGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CamposAsociadosUltraGrid.DataSource = Me.CamposAsociadosBindingSource
        Me.CamposAsociadosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 79
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(268, 0)
        UltraGridColumn3.Width = 304
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 13
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 35
        UltraGridColumn7.Header.VisiblePosition = 17
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.Width = 58
        UltraGridColumn8.Header.VisiblePosition = 16
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.Width = 62
        UltraGridColumn9.Header.VisiblePosition = 15
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.Width = 49
        UltraGridColumn10.Header.VisiblePosition = 14
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.Width = 42
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Width = 63
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.Width = 39
        UltraGridColumn13.Header.VisiblePosition = 5
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.Width = 24
        UltraGridColumn14.Header.VisiblePosition = 6
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.Width = 36
        UltraGridColumn15.Header.VisiblePosition = 7
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.Width = 35
        UltraGridColumn16.Header.VisiblePosition = 8
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.Width = 53
        UltraGridColumn17.Header.VisiblePosition = 9
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.Width = 53
        UltraGridColumn18.Header.VisiblePosition = 12
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.Width = 91
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.Width = 84
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.Width = 68
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn21.Hidden = True
        UltraGridColumn21.Width = 32
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn22.Hidden = True
        UltraGridColumn22.Width = 57
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn23.Hidden = True
        UltraGridColumn23.Width = 94
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23})
        UltraGridBand1.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridBand1.Override.MinRowHeight = 25
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraGridBand1.Override.RowAppearance = Appearance3
        Me.CamposAsociadosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.CamposAsociadosUltraGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.CamposAsociadosUltraGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.CamposAsociadosUltraGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.CamposAsociadosUltraGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.FixedRowIndicator = Infragistics.Win.UltraWinGrid.FixedRowIndicator.None
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.FixedRowSortOrder = Infragistics.Win.UltraWinGrid.FixedRowSortOrder.FixOrder
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.FixedRowStyle = Infragistics.Win.UltraWinGrid.FixedRowStyle.Bottom
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.FontData.SizeInPoints = 11.0!
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.[Transparent]
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.CamposAsociadosUltraGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.None
        Me.CamposAsociadosUltraGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.CamposAsociadosUltraGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.CamposAsociadosUltraGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CamposAsociadosUltraGrid.Location = New System.Drawing.Point(6, 41)
        Me.CamposAsociadosUltraGrid.Name = "CamposAsociadosUltraGrid"
        Me.CamposAsociadosUltraGrid.Size = New System.Drawing.Size(304, 408)
        Me.CamposAsociadosUltraGrid.TabIndex = 14
        '
        'NombreSeccionLabel1
        '
        Me.NombreSeccionLabel1.AutoSize = True
        Me.NombreSeccionLabel1.Location = New System.Drawing.Point(3, 15)
        Me.NombreSeccionLabel1.Name = "NombreSeccionLabel1"
        Me.NombreSeccionLabel1.Size = New System.Drawing.Size(56, 15)
        Me.NombreSeccionLabel1.TabIndex = 12
        Me.NombreSeccionLabel1.Text = "Sección:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.NombreSeccionLabel1)
        Me.Panel1.Controls.Add(Me.SeccionComboBox)
        Me.Panel1.Controls.Add(Me.CamposAsociadosUltraGrid)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(318, 456)
        Me.Panel1.TabIndex = 15
        '
        'FormCampoAsociado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 537)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(200, 257)
        Me.Name = "FormCampoAsociado"
        Me.ShowInTaskbar = False
        Me.Text = "Campos Asociados"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ZDsConfiguracionDisenyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CamposAsociadosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CamposAsociadosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonSalir As CapaRecursos.BotonNaranja
    Friend WithEvents ButtonInsertar As CapaRecursos.BotonNaranja
    Friend WithEvents ZDsConfiguracionDisenyo As zDsConfiguracionDisenyo
    Friend WithEvents SeccionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeccionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CamposAsociadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CamposAsociadosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Private WithEvents NombreSeccionLabel1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
