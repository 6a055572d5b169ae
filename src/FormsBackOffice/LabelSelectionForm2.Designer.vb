<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabelSelectionForm2
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Articulos_TyC_Definicion", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumD")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLinea")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion_Visual")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Articulos_TyC_Definicion", -1)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumD")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLinea")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion_Visual")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Articulos_TyC_Definicion", -1)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumD")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLinea")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion_Visual")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelButtons = New System.Windows.Forms.Panel()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CupLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.Grid3 = New CapaUtil.TellaNoGrid()
        Me.ArticleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArticleDataSet = New CapaDatos.DsArticulos()
        Me.ColorLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.Grid2 = New CapaUtil.TellaNoGrid()
        Me.SizeLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.Grid1 = New CapaUtil.TellaNoGrid()
        Me.PanelArticle = New System.Windows.Forms.Panel()
        Me.ArticleLabel = New System.Windows.Forms.Label()
        Me.PanelColor = New System.Windows.Forms.Panel()
        Me.PanelSize = New System.Windows.Forms.Panel()
        Me.PanelCup = New System.Windows.Forms.Panel()
        Me.PanelButtons.SuspendLayout()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelArticle.SuspendLayout()
        Me.PanelColor.SuspendLayout()
        Me.PanelSize.SuspendLayout()
        Me.PanelCup.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelButtons
        '
        Me.PanelButtons.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PanelButtons.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelButtons.Controls.Add(Me.AcceptButton)
        Me.PanelButtons.Location = New System.Drawing.Point(0, 450)
        Me.PanelButtons.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelButtons.Name = "PanelBotones"
        Me.PanelButtons.Size = New System.Drawing.Size(797, 78)
        Me.PanelButtons.TabIndex = 45
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance16
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(303, 17)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance16
        Me.AcceptButton.Size = New System.Drawing.Size(189, 42)
        Me.AcceptButton.TabIndex = 62
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CupLabel
        '
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 14.0!
        Appearance20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance20.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance20.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.CupLabel.Appearance = Appearance20
        Me.CupLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.CupLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.CupLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CupLabel.Location = New System.Drawing.Point(-1, -1)
        Me.CupLabel.Name = "Lbl3"
        Me.CupLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CupLabel.Size = New System.Drawing.Size(248, 37)
        Me.CupLabel.TabIndex = 101
        Me.CupLabel.Text = "COPA"
        '
        'Grid3
        '
        Me.Grid3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Grid3.ArribaAbajo = False
        Me.Grid3.AsignarLayoutEdicion = False
        Me.Grid3.AsignarLayoutLectura = True
        Me.Grid3.BloquearEdicion = False
        Me.Grid3.DataSource = Me.ArticleBindingSource
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn5.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 4
        UltraGridColumn2.Width = 150
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn5, UltraGridColumn3, UltraGridColumn4, UltraGridColumn2})
        UltraGridBand1.Indentation = 0
        Me.Grid3.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid3.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance12.BackColor = System.Drawing.Color.Lavender
        Appearance12.BackColor2 = System.Drawing.Color.SlateGray
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Appearance12.ForeColor = System.Drawing.Color.Black
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid3.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.Grid3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Grid3.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.Grid3.DisplayLayout.Override.RowAppearance = Appearance3
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Me.Grid3.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Me.Grid3.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance23.BackColor = System.Drawing.Color.SlateGray
        Appearance23.FontData.BoldAsString = "True"
        Appearance23.FontData.Name = "Arial"
        Appearance23.FontData.SizeInPoints = 9.0!
        Appearance23.ForeColor = System.Drawing.Color.White
        Me.Grid3.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance23
        Me.Grid3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid3.Location = New System.Drawing.Point(14, 49)
        Me.Grid3.Name = "Grid3"
        Me.Grid3.Size = New System.Drawing.Size(216, 293)
        Me.Grid3.TabIndex = 99
        '
        'ArticleBindingSource
        '
        Me.ArticleBindingSource.DataMember = "Articulos_TyC_Definicion"
        Me.ArticleBindingSource.DataSource = Me.ArticleDataSet
        '
        'ArticleDataSet
        '
        Me.ArticleDataSet.DataSetName = "DsArticulos"
        Me.ArticleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ColorLabel
        '
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance21.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Arial"
        Appearance21.FontData.SizeInPoints = 14.0!
        Appearance21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance21.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance21.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ColorLabel.Appearance = Appearance21
        Me.ColorLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ColorLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.ColorLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.ColorLabel.Location = New System.Drawing.Point(-1, -1)
        Me.ColorLabel.Name = "Lbl2"
        Me.ColorLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColorLabel.Size = New System.Drawing.Size(248, 37)
        Me.ColorLabel.TabIndex = 95
        Me.ColorLabel.Text = "COLOR"
        '
        'Grid2
        '
        Me.Grid2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Grid2.ArribaAbajo = False
        Me.Grid2.AsignarLayoutEdicion = False
        Me.Grid2.AsignarLayoutLectura = True
        Me.Grid2.BloquearEdicion = False
        Me.Grid2.DataSource = Me.ArticleBindingSource
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn6.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 2
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 3
        UltraGridColumn9.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 4
        UltraGridColumn7.Width = 195
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn10, UltraGridColumn8, UltraGridColumn9, UltraGridColumn7})
        UltraGridBand2.Indentation = 0
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid2.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.BackColor2 = System.Drawing.Color.SlateGray
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid2.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.Grid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Grid2.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.Grid2.DisplayLayout.Override.RowAppearance = Appearance4
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Me.Grid2.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Me.Grid2.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance8.BackColor = System.Drawing.Color.SlateGray
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Me.Grid2.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance8
        Me.Grid2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid2.Location = New System.Drawing.Point(14, 49)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(216, 293)
        Me.Grid2.TabIndex = 93
        '
        'SizeLabel
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 14.0!
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance7.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SizeLabel.Appearance = Appearance7
        Me.SizeLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SizeLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.SizeLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.SizeLabel.Location = New System.Drawing.Point(-1, -1)
        Me.SizeLabel.Name = "Lbl1"
        Me.SizeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeLabel.Size = New System.Drawing.Size(248, 37)
        Me.SizeLabel.TabIndex = 89
        Me.SizeLabel.Text = "TALLA"
        '
        'Grid1
        '
        Me.Grid1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Grid1.ArribaAbajo = False
        Me.Grid1.AsignarLayoutEdicion = False
        Me.Grid1.AsignarLayoutLectura = True
        Me.Grid1.BloquearEdicion = False
        Me.Grid1.DataSource = Me.ArticleBindingSource
        UltraGridBand3.ColHeadersVisible = False
        UltraGridColumn11.Header.VisiblePosition = 0
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 2
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 3
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.VisiblePosition = 4
        UltraGridColumn15.Width = 150
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        UltraGridBand3.Indentation = 0
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.Grid1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid1.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.Grid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Grid1.DisplayLayout.Override.RowAlternateAppearance = Appearance2
        Appearance19.BackColor = System.Drawing.Color.Lavender
        Appearance19.ForeColor = System.Drawing.Color.Black
        Me.Grid1.DisplayLayout.Override.RowAppearance = Appearance19
        Appearance18.BackColor = System.Drawing.Color.Lavender
        Me.Grid1.DisplayLayout.Override.RowSelectorAppearance = Appearance18
        Me.Grid1.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance28.BackColor = System.Drawing.Color.SlateGray
        Appearance28.FontData.BoldAsString = "True"
        Appearance28.FontData.Name = "Arial"
        Appearance28.FontData.SizeInPoints = 9.0!
        Appearance28.ForeColor = System.Drawing.Color.White
        Me.Grid1.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance28
        Me.Grid1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(14, 49)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(216, 293)
        Me.Grid1.TabIndex = 87
        '
        'PanelArticle
        '
        Me.PanelArticle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelArticle.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PanelArticle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelArticle.Controls.Add(Me.ArticleLabel)
        Me.PanelArticle.Location = New System.Drawing.Point(0, 0)
        Me.PanelArticle.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelArticle.Name = "PanelArticulo"
        Me.PanelArticle.Size = New System.Drawing.Size(797, 78)
        Me.PanelArticle.TabIndex = 47
        '
        'ArticleLabel
        '
        Me.ArticleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArticleLabel.AutoEllipsis = True
        Me.ArticleLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArticleLabel.Font = New System.Drawing.Font("Arial", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ArticleLabel.Location = New System.Drawing.Point(7, 8)
        Me.ArticleLabel.Name = "LblArticulo"
        Me.ArticleLabel.Size = New System.Drawing.Size(781, 57)
        Me.ArticleLabel.TabIndex = 1
        Me.ArticleLabel.Text = "PANTALÓN DE SORDOMUDO"
        Me.ArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelColor
        '
        Me.PanelColor.BackColor = System.Drawing.Color.Ivory
        Me.PanelColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelColor.Controls.Add(Me.ColorLabel)
        Me.PanelColor.Controls.Add(Me.Grid2)
        Me.PanelColor.Location = New System.Drawing.Point(274, 86)
        Me.PanelColor.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelColor.Name = "PanelD2"
        Me.PanelColor.Size = New System.Drawing.Size(248, 355)
        Me.PanelColor.TabIndex = 113
        '
        'PanelSize
        '
        Me.PanelSize.BackColor = System.Drawing.Color.GhostWhite
        Me.PanelSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSize.Controls.Add(Me.SizeLabel)
        Me.PanelSize.Controls.Add(Me.Grid1)
        Me.PanelSize.Location = New System.Drawing.Point(7, 86)
        Me.PanelSize.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelSize.Name = "PanelD1"
        Me.PanelSize.Size = New System.Drawing.Size(248, 355)
        Me.PanelSize.TabIndex = 115
        '
        'PanelCup
        '
        Me.PanelCup.BackColor = System.Drawing.Color.Snow
        Me.PanelCup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCup.Controls.Add(Me.CupLabel)
        Me.PanelCup.Controls.Add(Me.Grid3)
        Me.PanelCup.Location = New System.Drawing.Point(541, 86)
        Me.PanelCup.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCup.Name = "PanelD3"
        Me.PanelCup.Size = New System.Drawing.Size(248, 355)
        Me.PanelCup.TabIndex = 116
        '
        'LabelSelectionForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(797, 528)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelCup)
        Me.Controls.Add(Me.PanelSize)
        Me.Controls.Add(Me.PanelColor)
        Me.Controls.Add(Me.PanelArticle)
        Me.Controls.Add(Me.PanelButtons)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FormEtiSeleccionManualTyCSeleccion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PanelButtons.ResumeLayout(False)
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelArticle.ResumeLayout(False)
        Me.PanelColor.ResumeLayout(False)
        Me.PanelSize.ResumeLayout(False)
        Me.PanelCup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelButtons As System.Windows.Forms.Panel
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco

    Friend WithEvents PanelArticle As System.Windows.Forms.Panel
    Friend WithEvents ArticleLabel As System.Windows.Forms.Label
    Friend WithEvents SizeLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ColorLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents CupLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PanelColor As System.Windows.Forms.Panel
    Friend WithEvents PanelSize As System.Windows.Forms.Panel
    Friend WithEvents PanelCup As System.Windows.Forms.Panel
    Friend WithEvents ArticleBindingSource As BindingSource
    Friend WithEvents ArticleDataSet As CapaDatos.DsArticulos
    Friend WithEvents Grid3 As CapaUtil.TellaNoGrid
    Friend WithEvents Grid2 As CapaUtil.TellaNoGrid
    Friend WithEvents Grid1 As CapaUtil.TellaNoGrid
End Class
