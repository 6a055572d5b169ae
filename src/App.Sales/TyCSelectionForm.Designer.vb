<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TyCSelectionForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Tpv_ArticulosTyC", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumD")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLinea")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion_Visual")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_1")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_1")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_2")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_2")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_3")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_3")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Tpv_ArticulosTyC", -1)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumD")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLinea")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion_Visual")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_1")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_1")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_2")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_2")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_3")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_3")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Tpv_ArticulosTyC", -1)
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumD")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLinea")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion_Visual")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_1")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_1")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_2")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_2")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_3")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_3")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ButtonsPanel = New System.Windows.Forms.Panel()
        Me.CupLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.TyCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsParametrosTpv = New CapaDatos.DsParametrosTpv()
        Me.ColorLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.SizeLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ArticlePanel = New System.Windows.Forms.Panel()
        Me.ArticleLabel = New System.Windows.Forms.Label()
        Me.ColorScrollPanel = New System.Windows.Forms.Panel()
        Me.ColorPanel = New System.Windows.Forms.Panel()
        Me.SizePanel = New System.Windows.Forms.Panel()
        Me.SizeScrollPanel = New System.Windows.Forms.Panel()
        Me.CupPanel = New System.Windows.Forms.Panel()
        Me.CupScrollPanel = New System.Windows.Forms.Panel()
        Me.Grid3 = New CapaUtil.TellaNoGrid()
        Me.Start3Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.Up3Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.Down3Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.End3Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.Start1Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.Up1Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.Down1Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.End1Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.Grid1 = New CapaUtil.TellaNoGrid()
        Me.Start2Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.Up2Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.Down2Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.End2Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.Grid2 = New CapaUtil.TellaNoGrid()
        Me.OtherSizesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PluControl = New CapaUtil.zPLU()
        Me.DismissButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ConfirmButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonsPanel.SuspendLayout()
        CType(Me.TyCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsParametrosTpv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ArticlePanel.SuspendLayout()
        Me.ColorScrollPanel.SuspendLayout()
        Me.ColorPanel.SuspendLayout()
        Me.SizePanel.SuspendLayout()
        Me.SizeScrollPanel.SuspendLayout()
        Me.CupPanel.SuspendLayout()
        Me.CupScrollPanel.SuspendLayout()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonsPanel
        '
        Me.ButtonsPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonsPanel.BackColor = System.Drawing.Color.White
        Me.ButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonsPanel.Controls.Add(Me.DismissButton)
        Me.ButtonsPanel.Controls.Add(Me.ConfirmButton)
        Me.ButtonsPanel.Location = New System.Drawing.Point(14, 473)
        Me.ButtonsPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonsPanel.Name = "PanelBotones"
        Me.ButtonsPanel.Size = New System.Drawing.Size(782, 67)
        Me.ButtonsPanel.TabIndex = 45
        '
        'CupLabel
        '
        Appearance1.BackColor = System.Drawing.Color.Moccasin
        Appearance1.BackColor2 = System.Drawing.Color.Peru
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 14.0!
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.CupLabel.Appearance = Appearance1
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
        'TyCBindingSource
        '
        Me.TyCBindingSource.DataMember = "Tpv_ArticulosTyC"
        Me.TyCBindingSource.DataSource = Me.DsParametrosTpv
        '
        'DsParametrosTpv
        '
        Me.DsParametrosTpv.DataSetName = "DsParametrosTpv"
        Me.DsParametrosTpv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ColorLabel
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 14.0!
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ColorLabel.Appearance = Appearance2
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
        'SizeLabel
        '
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.BackColor2 = System.Drawing.Color.SlateGray
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 14.0!
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer))
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SizeLabel.Appearance = Appearance3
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
        'ArticlePanel
        '
        Me.ArticlePanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArticlePanel.BackColor = System.Drawing.Color.White
        Me.ArticlePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticlePanel.Controls.Add(Me.OtherSizesButton)
        Me.ArticlePanel.Controls.Add(Me.ArticleLabel)
        Me.ArticlePanel.Location = New System.Drawing.Point(83, 16)
        Me.ArticlePanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ArticlePanel.Name = "PanelArticulo"
        Me.ArticlePanel.Size = New System.Drawing.Size(713, 70)
        Me.ArticlePanel.TabIndex = 47
        '
        'ArticleLabel
        '
        Me.ArticleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArticleLabel.AutoEllipsis = True
        Me.ArticleLabel.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ArticleLabel.Location = New System.Drawing.Point(6, 20)
        Me.ArticleLabel.Name = "LblArticulo"
        Me.ArticleLabel.Size = New System.Drawing.Size(586, 36)
        Me.ArticleLabel.TabIndex = 1
        Me.ArticleLabel.Text = "PANTALÓN DE SORDOMUDO"
        '
        'ColorScrollPanel
        '
        Me.ColorScrollPanel.BackColor = System.Drawing.Color.White
        Me.ColorScrollPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorScrollPanel.Controls.Add(Me.Start2Button)
        Me.ColorScrollPanel.Controls.Add(Me.Up2Button)
        Me.ColorScrollPanel.Controls.Add(Me.Down2Button)
        Me.ColorScrollPanel.Controls.Add(Me.End2Button)
        Me.ColorScrollPanel.Location = New System.Drawing.Point(178, 49)
        Me.ColorScrollPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ColorScrollPanel.Name = "PanelScroll2"
        Me.ColorScrollPanel.Size = New System.Drawing.Size(54, 291)
        Me.ColorScrollPanel.TabIndex = 111
        '
        'ColorPanel
        '
        Me.ColorPanel.BackColor = System.Drawing.Color.Ivory
        Me.ColorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorPanel.Controls.Add(Me.ColorScrollPanel)
        Me.ColorPanel.Controls.Add(Me.ColorLabel)
        Me.ColorPanel.Controls.Add(Me.Grid2)
        Me.ColorPanel.Location = New System.Drawing.Point(281, 102)
        Me.ColorPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ColorPanel.Name = "PanelD2"
        Me.ColorPanel.Size = New System.Drawing.Size(248, 355)
        Me.ColorPanel.TabIndex = 113
        '
        'SizePanel
        '
        Me.SizePanel.BackColor = System.Drawing.Color.GhostWhite
        Me.SizePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SizePanel.Controls.Add(Me.SizeScrollPanel)
        Me.SizePanel.Controls.Add(Me.SizeLabel)
        Me.SizePanel.Controls.Add(Me.Grid1)
        Me.SizePanel.Location = New System.Drawing.Point(14, 102)
        Me.SizePanel.Margin = New System.Windows.Forms.Padding(0)
        Me.SizePanel.Name = "PanelD1"
        Me.SizePanel.Size = New System.Drawing.Size(248, 355)
        Me.SizePanel.TabIndex = 115
        '
        'SizeScrollPanel
        '
        Me.SizeScrollPanel.BackColor = System.Drawing.Color.White
        Me.SizeScrollPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SizeScrollPanel.Controls.Add(Me.Start1Button)
        Me.SizeScrollPanel.Controls.Add(Me.Up1Button)
        Me.SizeScrollPanel.Controls.Add(Me.Down1Button)
        Me.SizeScrollPanel.Controls.Add(Me.End1Button)
        Me.SizeScrollPanel.Location = New System.Drawing.Point(178, 49)
        Me.SizeScrollPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.SizeScrollPanel.Name = "PanelScroll1"
        Me.SizeScrollPanel.Size = New System.Drawing.Size(54, 291)
        Me.SizeScrollPanel.TabIndex = 116
        '
        'CupPanel
        '
        Me.CupPanel.BackColor = System.Drawing.Color.Snow
        Me.CupPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CupPanel.Controls.Add(Me.CupLabel)
        Me.CupPanel.Controls.Add(Me.Grid3)
        Me.CupPanel.Controls.Add(Me.CupScrollPanel)
        Me.CupPanel.Location = New System.Drawing.Point(548, 102)
        Me.CupPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.CupPanel.Name = "PanelD3"
        Me.CupPanel.Size = New System.Drawing.Size(248, 355)
        Me.CupPanel.TabIndex = 116
        '
        'CupScrollPanel
        '
        Me.CupScrollPanel.BackColor = System.Drawing.Color.White
        Me.CupScrollPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CupScrollPanel.Controls.Add(Me.Start3Button)
        Me.CupScrollPanel.Controls.Add(Me.Up3Button)
        Me.CupScrollPanel.Controls.Add(Me.Down3Button)
        Me.CupScrollPanel.Controls.Add(Me.End3Button)
        Me.CupScrollPanel.Location = New System.Drawing.Point(178, 49)
        Me.CupScrollPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.CupScrollPanel.Name = "PanelScroll3"
        Me.CupScrollPanel.Size = New System.Drawing.Size(54, 291)
        Me.CupScrollPanel.TabIndex = 111
        '
        'Grid3
        '
        Me.Grid3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Grid3.ArribaAbajo = False
        Me.Grid3.AsignarLayoutEdicion = False
        Me.Grid3.AsignarLayoutLectura = False
        Me.Grid3.BloquearEdicion = False
        Me.Grid3.DataSource = Me.TyCBindingSource
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.Grid3.DisplayLayout.Appearance = Appearance4
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 5
        UltraGridColumn12.Width = 150
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        UltraGridBand1.Indentation = 0
        Me.Grid3.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid3.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid3.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid3.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid3.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid3.DisplayLayout.GroupByBox.Appearance = Appearance5
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid3.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance6
        Me.Grid3.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid3.DisplayLayout.GroupByBox.Hidden = True
        Appearance7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance7.BackColor2 = System.Drawing.SystemColors.Control
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid3.DisplayLayout.GroupByBox.PromptAppearance = Appearance7
        Me.Grid3.DisplayLayout.InterBandSpacing = 0
        Me.Grid3.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid3.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid3.DisplayLayout.Override.ActiveCellAppearance = Appearance8
        Me.Grid3.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid3.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid3.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid3.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid3.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid3.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid3.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.Grid3.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Me.Grid3.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.Grid3.DisplayLayout.Override.CellAppearance = Appearance10
        Me.Grid3.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.Grid3.DisplayLayout.Override.CellPadding = 0
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid3.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.Moccasin
        Appearance12.BackColor2 = System.Drawing.Color.Peru
        Appearance12.FontData.SizeInPoints = 12.0!
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Center
        Me.Grid3.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.Grid3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.[Select]
        Me.Grid3.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance13.BackColor = System.Drawing.Color.Linen
        Me.Grid3.DisplayLayout.Override.RowAlternateAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.Bisque
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.SizeInPoints = 14.0!
        Me.Grid3.DisplayLayout.Override.RowAppearance = Appearance14
        Me.Grid3.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid3.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance15.BackColor = System.Drawing.Color.Coral
        Appearance15.ForeColor = System.Drawing.Color.White
        Me.Grid3.DisplayLayout.Override.SelectedRowAppearance = Appearance15
        Me.Grid3.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid3.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid3.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Grid3.DisplayLayout.Override.TemplateAddRowAppearance = Appearance16
        Me.Grid3.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Grid3.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.[Default]
        Me.Grid3.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Grid3.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Grid3.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid3.Location = New System.Drawing.Point(14, 49)
        Me.Grid3.Name = "Grid3"
        Me.Grid3.Size = New System.Drawing.Size(152, 290)
        Me.Grid3.TabIndex = 99
        '
        'Start3Button
        '
        Me.Start3Button.Appearance = Appearance17
        Me.Start3Button.BackColor = System.Drawing.Color.Transparent
        Me.Start3Button.ConHover = True
        Me.Start3Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Start3Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.Start3Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start3Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.Primero
        Me.Start3Button.Image = Nothing
        Me.Start3Button.Location = New System.Drawing.Point(6, 6)
        Me.Start3Button.Name = "BtnInicio3"
        Me.Start3Button.PressedAppearance = Appearance17
        Me.Start3Button.Size = New System.Drawing.Size(40, 40)
        Me.Start3Button.TabIndex = 96
        Me.Start3Button.Text = Nothing
        Me.Start3Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Start3Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Primero
        '
        'Up3Button
        '
        Me.Up3Button.Appearance = Appearance18
        Me.Up3Button.BackColor = System.Drawing.Color.Transparent
        Me.Up3Button.ConHover = True
        Me.Up3Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Up3Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.Up3Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Up3Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.Up3Button.Image = Nothing
        Me.Up3Button.Location = New System.Drawing.Point(6, 52)
        Me.Up3Button.Name = "BtnUp3"
        Me.Up3Button.PressedAppearance = Appearance18
        Me.Up3Button.Size = New System.Drawing.Size(40, 40)
        Me.Up3Button.TabIndex = 97
        Me.Up3Button.Text = Nothing
        Me.Up3Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Up3Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'Down3Button
        '
        Me.Down3Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Down3Button.Appearance = Appearance19
        Me.Down3Button.BackColor = System.Drawing.Color.Transparent
        Me.Down3Button.ConHover = True
        Me.Down3Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Down3Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.Down3Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Down3Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.Down3Button.Image = Nothing
        Me.Down3Button.Location = New System.Drawing.Point(6, 197)
        Me.Down3Button.Name = "BtnDown3"
        Me.Down3Button.PressedAppearance = Appearance19
        Me.Down3Button.Size = New System.Drawing.Size(40, 40)
        Me.Down3Button.TabIndex = 100
        Me.Down3Button.Text = Nothing
        Me.Down3Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Down3Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'End3Button
        '
        Me.End3Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.End3Button.Appearance = Appearance20
        Me.End3Button.BackColor = System.Drawing.Color.Transparent
        Me.End3Button.ConHover = True
        Me.End3Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.End3Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.End3Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.End3Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ultimo
        Me.End3Button.Image = Nothing
        Me.End3Button.Location = New System.Drawing.Point(6, 243)
        Me.End3Button.Name = "BtnFin3"
        Me.End3Button.PressedAppearance = Appearance20
        Me.End3Button.Size = New System.Drawing.Size(40, 40)
        Me.End3Button.TabIndex = 98
        Me.End3Button.Text = Nothing
        Me.End3Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.End3Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ultimo
        '
        'Start1Button
        '
        Me.Start1Button.Appearance = Appearance21
        Me.Start1Button.BackColor = System.Drawing.Color.Transparent
        Me.Start1Button.ConHover = True
        Me.Start1Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Start1Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.Start1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start1Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.Primero
        Me.Start1Button.Image = Nothing
        Me.Start1Button.Location = New System.Drawing.Point(6, 6)
        Me.Start1Button.Name = "BtnInicio1"
        Me.Start1Button.PressedAppearance = Appearance21
        Me.Start1Button.Size = New System.Drawing.Size(40, 40)
        Me.Start1Button.TabIndex = 84
        Me.Start1Button.Text = Nothing
        Me.Start1Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Start1Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Primero
        '
        'Up1Button
        '
        Me.Up1Button.Appearance = Appearance22
        Me.Up1Button.BackColor = System.Drawing.Color.Transparent
        Me.Up1Button.ConHover = True
        Me.Up1Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Up1Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.Up1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Up1Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.Up1Button.Image = Nothing
        Me.Up1Button.Location = New System.Drawing.Point(6, 52)
        Me.Up1Button.Name = "BtnUp1"
        Me.Up1Button.PressedAppearance = Appearance22
        Me.Up1Button.Size = New System.Drawing.Size(40, 40)
        Me.Up1Button.TabIndex = 85
        Me.Up1Button.Text = Nothing
        Me.Up1Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Up1Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'Down1Button
        '
        Me.Down1Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Down1Button.Appearance = Appearance23
        Me.Down1Button.BackColor = System.Drawing.Color.Transparent
        Me.Down1Button.ConHover = True
        Me.Down1Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Down1Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.Down1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Down1Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.Down1Button.Image = Nothing
        Me.Down1Button.Location = New System.Drawing.Point(6, 197)
        Me.Down1Button.Name = "BtnDown1"
        Me.Down1Button.PressedAppearance = Appearance23
        Me.Down1Button.Size = New System.Drawing.Size(40, 40)
        Me.Down1Button.TabIndex = 87
        Me.Down1Button.Text = Nothing
        Me.Down1Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Down1Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'End1Button
        '
        Me.End1Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.End1Button.Appearance = Appearance24
        Me.End1Button.BackColor = System.Drawing.Color.Transparent
        Me.End1Button.ConHover = True
        Me.End1Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.End1Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.End1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.End1Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ultimo
        Me.End1Button.Image = Nothing
        Me.End1Button.Location = New System.Drawing.Point(6, 243)
        Me.End1Button.Name = "BtnFin1"
        Me.End1Button.PressedAppearance = Appearance24
        Me.End1Button.Size = New System.Drawing.Size(40, 40)
        Me.End1Button.TabIndex = 86
        Me.End1Button.Text = Nothing
        Me.End1Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.End1Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ultimo
        '
        'Grid1
        '
        Me.Grid1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Grid1.ArribaAbajo = False
        Me.Grid1.AsignarLayoutEdicion = False
        Me.Grid1.AsignarLayoutLectura = False
        Me.Grid1.BloquearEdicion = False
        Me.Grid1.DataSource = Me.TyCBindingSource
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.Color.DimGray
        Me.Grid1.DisplayLayout.Appearance = Appearance25
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.VisiblePosition = 2
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.VisiblePosition = 3
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.Header.VisiblePosition = 4
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 6
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 7
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 8
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 9
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 10
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 11
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 5
        UltraGridColumn24.Width = 150
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24})
        UltraGridBand2.Indentation = 0
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid1.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid1.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance26.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid1.DisplayLayout.GroupByBox.Appearance = Appearance26
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.Grid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid1.DisplayLayout.GroupByBox.Hidden = True
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Me.Grid1.DisplayLayout.InterBandSpacing = 0
        Me.Grid1.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid1.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Me.Grid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid1.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid1.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.Grid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Me.Grid1.DisplayLayout.Override.CardAreaAppearance = Appearance30
        Appearance31.BorderColor = System.Drawing.Color.Silver
        Appearance31.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.Grid1.DisplayLayout.Override.CellAppearance = Appearance31
        Me.Grid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.Grid1.DisplayLayout.Override.CellPadding = 0
        Appearance32.BackColor = System.Drawing.SystemColors.Control
        Appearance32.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance32.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance32.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid1.DisplayLayout.Override.GroupByRowAppearance = Appearance32
        Appearance33.BackColor = System.Drawing.Color.Lavender
        Appearance33.BackColor2 = System.Drawing.Color.SlateGray
        Appearance33.FontData.SizeInPoints = 12.0!
        Appearance33.ForeColor = System.Drawing.Color.Black
        Appearance33.TextHAlign = Infragistics.Win.HAlign.Center
        Me.Grid1.DisplayLayout.Override.HeaderAppearance = Appearance33
        Me.Grid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.[Select]
        Me.Grid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance34.BackColor = System.Drawing.Color.Azure
        Me.Grid1.DisplayLayout.Override.RowAlternateAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.Color.Lavender
        Appearance35.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance35.FontData.BoldAsString = "True"
        Appearance35.FontData.SizeInPoints = 14.0!
        Me.Grid1.DisplayLayout.Override.RowAppearance = Appearance35
        Me.Grid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance36.BackColor = System.Drawing.Color.RoyalBlue
        Appearance36.ForeColor = System.Drawing.Color.White
        Me.Grid1.DisplayLayout.Override.SelectedRowAppearance = Appearance36
        Me.Grid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance37.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Grid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance37
        Me.Grid1.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Grid1.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.[Default]
        Me.Grid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Grid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Grid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(14, 49)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(152, 290)
        Me.Grid1.TabIndex = 87
        '
        'Start2Button
        '
        Me.Start2Button.Appearance = Appearance38
        Me.Start2Button.BackColor = System.Drawing.Color.Transparent
        Me.Start2Button.ConHover = True
        Me.Start2Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Start2Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.Start2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start2Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.Primero
        Me.Start2Button.Image = Nothing
        Me.Start2Button.Location = New System.Drawing.Point(6, 6)
        Me.Start2Button.Name = "BtnInicio2"
        Me.Start2Button.PressedAppearance = Appearance38
        Me.Start2Button.Size = New System.Drawing.Size(40, 40)
        Me.Start2Button.TabIndex = 90
        Me.Start2Button.Text = Nothing
        Me.Start2Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Start2Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Primero
        '
        'Up2Button
        '
        Me.Up2Button.Appearance = Appearance39
        Me.Up2Button.BackColor = System.Drawing.Color.Transparent
        Me.Up2Button.ConHover = True
        Me.Up2Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Up2Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.Up2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Up2Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.Up2Button.Image = Nothing
        Me.Up2Button.Location = New System.Drawing.Point(6, 52)
        Me.Up2Button.Name = "BtnUp2"
        Me.Up2Button.PressedAppearance = Appearance39
        Me.Up2Button.Size = New System.Drawing.Size(40, 40)
        Me.Up2Button.TabIndex = 91
        Me.Up2Button.Text = Nothing
        Me.Up2Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Up2Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'Down2Button
        '
        Me.Down2Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Down2Button.Appearance = Appearance40
        Me.Down2Button.BackColor = System.Drawing.Color.Transparent
        Me.Down2Button.ConHover = True
        Me.Down2Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Down2Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.Down2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Down2Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.Down2Button.Image = Nothing
        Me.Down2Button.Location = New System.Drawing.Point(6, 197)
        Me.Down2Button.Name = "BtnDown2"
        Me.Down2Button.PressedAppearance = Appearance40
        Me.Down2Button.Size = New System.Drawing.Size(40, 40)
        Me.Down2Button.TabIndex = 94
        Me.Down2Button.Text = Nothing
        Me.Down2Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Down2Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'End2Button
        '
        Me.End2Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.End2Button.Appearance = Appearance41
        Me.End2Button.BackColor = System.Drawing.Color.Transparent
        Me.End2Button.ConHover = True
        Me.End2Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.End2Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.End2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.End2Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ultimo
        Me.End2Button.Image = Nothing
        Me.End2Button.Location = New System.Drawing.Point(6, 243)
        Me.End2Button.Name = "BtnFin2"
        Me.End2Button.PressedAppearance = Appearance41
        Me.End2Button.Size = New System.Drawing.Size(40, 40)
        Me.End2Button.TabIndex = 92
        Me.End2Button.Text = Nothing
        Me.End2Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.End2Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ultimo
        '
        'Grid2
        '
        Me.Grid2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Grid2.ArribaAbajo = False
        Me.Grid2.AsignarLayoutEdicion = False
        Me.Grid2.AsignarLayoutLectura = False
        Me.Grid2.BloquearEdicion = False
        Me.Grid2.DataSource = Me.TyCBindingSource
        Appearance42.BackColor = System.Drawing.SystemColors.Window
        Appearance42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Grid2.DisplayLayout.Appearance = Appearance42
        UltraGridBand3.ColHeadersVisible = False
        UltraGridColumn25.Header.VisiblePosition = 0
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 1
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 2
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 3
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 4
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 6
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.Header.VisiblePosition = 7
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.Header.VisiblePosition = 8
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.Header.VisiblePosition = 9
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.Header.VisiblePosition = 10
        UltraGridColumn34.Hidden = True
        UltraGridColumn35.Header.VisiblePosition = 11
        UltraGridColumn35.Hidden = True
        UltraGridColumn36.Header.VisiblePosition = 5
        UltraGridColumn36.Width = 150
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36})
        UltraGridBand3.Indentation = 0
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.Grid2.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid2.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid2.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance43.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance43.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance43.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid2.DisplayLayout.GroupByBox.Appearance = Appearance43
        Appearance44.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid2.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance44
        Me.Grid2.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid2.DisplayLayout.GroupByBox.Hidden = True
        Appearance45.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance45.BackColor2 = System.Drawing.SystemColors.Control
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance45.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid2.DisplayLayout.GroupByBox.PromptAppearance = Appearance45
        Me.Grid2.DisplayLayout.InterBandSpacing = 0
        Me.Grid2.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid2.DisplayLayout.MaxRowScrollRegions = 1
        Appearance46.BackColor = System.Drawing.SystemColors.Window
        Appearance46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid2.DisplayLayout.Override.ActiveCellAppearance = Appearance46
        Me.Grid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid2.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid2.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid2.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.Grid2.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Me.Grid2.DisplayLayout.Override.CardAreaAppearance = Appearance47
        Appearance48.BorderColor = System.Drawing.Color.Silver
        Appearance48.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.Grid2.DisplayLayout.Override.CellAppearance = Appearance48
        Me.Grid2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.Grid2.DisplayLayout.Override.CellPadding = 0
        Appearance49.BackColor = System.Drawing.SystemColors.Control
        Appearance49.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance49.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance49.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid2.DisplayLayout.Override.GroupByRowAppearance = Appearance49
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance50.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance50.FontData.SizeInPoints = 12.0!
        Appearance50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance50.TextHAlign = Infragistics.Win.HAlign.Center
        Me.Grid2.DisplayLayout.Override.HeaderAppearance = Appearance50
        Me.Grid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.[Select]
        Me.Grid2.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Grid2.DisplayLayout.Override.RowAlternateAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance52.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance52.FontData.BoldAsString = "True"
        Appearance52.FontData.SizeInPoints = 14.0!
        Me.Grid2.DisplayLayout.Override.RowAppearance = Appearance52
        Me.Grid2.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(32, Byte), Integer))
        Appearance53.ForeColor = System.Drawing.Color.White
        Me.Grid2.DisplayLayout.Override.SelectedRowAppearance = Appearance53
        Me.Grid2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance54.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Grid2.DisplayLayout.Override.TemplateAddRowAppearance = Appearance54
        Me.Grid2.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Grid2.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.[Default]
        Me.Grid2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Grid2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Grid2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid2.Location = New System.Drawing.Point(14, 49)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(152, 290)
        Me.Grid2.TabIndex = 93
        '
        'OtherSizesButton
        '
        Me.OtherSizesButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OtherSizesButton.Appearance = Appearance55
        Me.OtherSizesButton.BackColor = System.Drawing.Color.Transparent
        Me.OtherSizesButton.ConHover = True
        Me.OtherSizesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OtherSizesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.OtherSizesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherSizesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.OtherSizesButton.Image = Nothing
        Me.OtherSizesButton.Location = New System.Drawing.Point(598, 14)
        Me.OtherSizesButton.Name = "BtnOtrasTallas"
        Me.OtherSizesButton.PressedAppearance = Appearance55
        Me.OtherSizesButton.Size = New System.Drawing.Size(110, 42)
        Me.OtherSizesButton.TabIndex = 64
        Me.OtherSizesButton.Text = "Stock Otras Tallas y Colores"
        Me.OtherSizesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OtherSizesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'PluControl
        '
        Me.PluControl.AltoImagen = 70
        Me.PluControl.AnchoImagen = 70
        Me.PluControl.Codigo = ""
        Me.PluControl.ColorBorde = System.Drawing.Color.Black
        Me.PluControl.ColorDegradado = False
        Me.PluControl.ColorFondo = System.Drawing.Color.Green
        Me.PluControl.ColorFondoOle = 16777215
        Me.PluControl.ColorLetra = System.Drawing.Color.White
        Me.PluControl.ColorLetraOle = 0
        Me.PluControl.ColorSubtitulo = System.Drawing.Color.Black
        Me.PluControl.Deshabilitado = False
        Me.PluControl.Enabled = False
        Me.PluControl.IndiceEnContenedor = -1
        Me.PluControl.Location = New System.Drawing.Point(14, 16)
        Me.PluControl.Name = "Plu"
        Me.PluControl.Size = New System.Drawing.Size(70, 70)
        Me.PluControl.Subtitulo = False
        Me.PluControl.TabIndex = 0
        Me.PluControl.TabStop = False
        Me.PluControl.TamanyoBorde = 1
        Me.PluControl.Text = "Plu"
        Me.PluControl.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        '
        'DismissButton
        '
        Me.DismissButton.Appearance = Appearance56
        Me.DismissButton.BackColor = System.Drawing.Color.Transparent
        Me.DismissButton.ConHover = True
        Me.DismissButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DismissButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.DismissButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DismissButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DismissButton.Image = Nothing
        Me.DismissButton.Location = New System.Drawing.Point(97, 11)
        Me.DismissButton.Name = "BtnCancelar"
        Me.DismissButton.PressedAppearance = Appearance56
        Me.DismissButton.Size = New System.Drawing.Size(126, 42)
        Me.DismissButton.TabIndex = 63
        Me.DismissButton.Text = "Cancelar"
        Me.DismissButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DismissButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Appearance = Appearance57
        Me.ConfirmButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmButton.ConHover = True
        Me.ConfirmButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConfirmButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ConfirmButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ConfirmButton.Image = Nothing
        Me.ConfirmButton.Location = New System.Drawing.Point(558, 11)
        Me.ConfirmButton.Name = "BtnAceptar"
        Me.ConfirmButton.PressedAppearance = Appearance57
        Me.ConfirmButton.Size = New System.Drawing.Size(126, 42)
        Me.ConfirmButton.TabIndex = 62
        Me.ConfirmButton.Text = "Aceptar"
        Me.ConfirmButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConfirmButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'TyCSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 555)
        Me.ControlBox = False
        Me.Controls.Add(Me.CupPanel)
        Me.Controls.Add(Me.SizePanel)
        Me.Controls.Add(Me.ColorPanel)
        Me.Controls.Add(Me.ArticlePanel)
        Me.Controls.Add(Me.PluControl)
        Me.Controls.Add(Me.ButtonsPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvTyCSeleccion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ButtonsPanel.ResumeLayout(False)
        CType(Me.TyCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsParametrosTpv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ArticlePanel.ResumeLayout(False)
        Me.ColorScrollPanel.ResumeLayout(False)
        Me.ColorPanel.ResumeLayout(False)
        Me.SizePanel.ResumeLayout(False)
        Me.SizeScrollPanel.ResumeLayout(False)
        Me.CupPanel.ResumeLayout(False)
        Me.CupScrollPanel.ResumeLayout(False)
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents DismissButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Down1Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents End1Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Up1Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Start1Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticlePanel As System.Windows.Forms.Panel
    Friend WithEvents PluControl As CapaUtil.zPLU
    Friend WithEvents ArticleLabel As System.Windows.Forms.Label
    Friend WithEvents TyCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsParametrosTpv As CapaDatos.DsParametrosTpv
    Friend WithEvents SizeLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents CupLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Down3Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents End3Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Up3Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Start3Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ColorLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Down2Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents End2Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Up2Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Start2Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ColorScrollPanel As System.Windows.Forms.Panel
    Friend WithEvents ColorPanel As System.Windows.Forms.Panel
    Friend WithEvents SizePanel As System.Windows.Forms.Panel
    Friend WithEvents SizeScrollPanel As System.Windows.Forms.Panel
    Friend WithEvents CupPanel As System.Windows.Forms.Panel
    Friend WithEvents CupScrollPanel As System.Windows.Forms.Panel
    Friend WithEvents Grid3 As CapaUtil.TellaNoGrid
    Friend WithEvents Grid1 As CapaUtil.TellaNoGrid
    Friend WithEvents Grid2 As CapaUtil.TellaNoGrid
    Friend WithEvents OtherSizesButton As CapaUtil.TellaNoBotonSinFoco
End Class
