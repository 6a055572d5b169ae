<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticlePriceForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region " Código generado por el Diseñador de Windows Forms "

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ModifPrecioUnArticulo", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_2")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_3")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_4")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_5")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_6")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_7")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_8")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_9")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_2")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_3")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_4")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_5")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_6")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_7")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_8")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_9")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_2")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_3")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_4")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_5")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_6")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_7")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_8")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_9")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_2")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_3")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_4")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_5")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_6")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_7")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_8")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_9")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_2")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_3")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_4")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_5")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_6")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_7")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_8")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_9")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_1")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_2")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_3")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_4")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_5")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_1")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_2")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_3")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_4")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_5")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto3")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto4")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto5")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.PriceGrid = New CapaUtil.TellaNoGrid()
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArticulos = New CapaDatos.DsArticulos()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ArticleCodeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SelectPricesButton = New CapaUtil.TellaNoBotonClick()
        Me.ArticleNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SearchArticleButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearScreenButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpdateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.KeyboardPanel = New CapaUtil.zTecladoTactil()
        Me.ShowKeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DirectionOption = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PriceList = New System.Windows.Forms.CheckedListBox()
        Me.AcceptSelectionButton = New CapaUtil.TellaNoBotonClick()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.PriceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DirectionOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.DirectionOption)
        Me.PanelPie.Controls.Add(Me.ShowKeyboardButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.UpdateButton)
        Me.PanelPie.Controls.Add(Me.ClearScreenButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 671)
        Me.PanelPie.Size = New System.Drawing.Size(1009, 54)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.KeyboardPanel)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.PriceGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(1009, 725)
        Me.PanelPpal.Controls.SetChildIndex(Me.PriceGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'PriceGrid
        '
        Me.PriceGrid.ArribaAbajo = False
        Me.PriceGrid.AsignarLayoutEdicion = True
        Me.PriceGrid.AsignarLayoutLectura = False
        Me.PriceGrid.BloquearEdicion = False
        Me.PriceGrid.DataSource = Me.GridBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PriceGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn29.Header.VisiblePosition = 28
        UltraGridColumn30.Header.VisiblePosition = 29
        UltraGridColumn31.Header.VisiblePosition = 30
        UltraGridColumn32.Header.VisiblePosition = 31
        UltraGridColumn33.Header.VisiblePosition = 32
        UltraGridColumn34.Header.VisiblePosition = 33
        UltraGridColumn35.Header.VisiblePosition = 34
        UltraGridColumn36.Header.VisiblePosition = 35
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridColumn38.Header.VisiblePosition = 37
        UltraGridColumn39.Header.VisiblePosition = 38
        UltraGridColumn40.Header.VisiblePosition = 39
        UltraGridColumn41.Header.VisiblePosition = 40
        UltraGridColumn42.Header.VisiblePosition = 41
        UltraGridColumn43.Header.VisiblePosition = 42
        UltraGridColumn44.Header.VisiblePosition = 43
        UltraGridColumn45.Header.VisiblePosition = 44
        UltraGridColumn46.Header.VisiblePosition = 45
        UltraGridColumn47.Header.VisiblePosition = 46
        UltraGridColumn48.Header.VisiblePosition = 47
        UltraGridColumn49.Header.VisiblePosition = 48
        UltraGridColumn50.Header.VisiblePosition = 49
        UltraGridColumn51.Header.VisiblePosition = 50
        UltraGridColumn52.Header.VisiblePosition = 51
        UltraGridColumn53.Header.VisiblePosition = 52
        UltraGridColumn54.Header.VisiblePosition = 53
        UltraGridColumn55.Header.VisiblePosition = 54
        UltraGridColumn56.Header.VisiblePosition = 55
        UltraGridColumn57.Header.VisiblePosition = 56
        UltraGridColumn58.Header.VisiblePosition = 57
        UltraGridColumn59.Header.VisiblePosition = 58
        UltraGridColumn60.Header.VisiblePosition = 59
        UltraGridColumn61.Header.VisiblePosition = 60
        UltraGridColumn62.Header.VisiblePosition = 61
        UltraGridColumn63.Header.VisiblePosition = 62
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63})
        Me.PriceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.PriceGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.PriceGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.PriceGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PriceGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PriceGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.PriceGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PriceGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PriceGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.PriceGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.PriceGrid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceGrid.Location = New System.Drawing.Point(5, 66)
        Me.PriceGrid.Name = "UG"
        Me.PriceGrid.Size = New System.Drawing.Size(1000, 319)
        Me.PriceGrid.TabIndex = 73
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "ModifPrecioUnArticulo"
        Me.GridBindingSource.DataSource = Me.DsArticulos
        '
        'DsArticulos
        '
        Me.DsArticulos.DataSetName = "DsArticulos"
        Me.DsArticulos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ArticleCodeLabel)
        Me.Panel2.Controls.Add(Me.SelectPricesButton)
        Me.Panel2.Controls.Add(Me.ArticleNameLabel)
        Me.Panel2.Controls.Add(Me.SearchArticleButton)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(5, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1000, 55)
        Me.Panel2.TabIndex = 74
        '
        'ArticleCodeLabel
        '
        Me.ArticleCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleCodeLabel.Cfg01_ControlEnlace = Nothing
        Me.ArticleCodeLabel.cfg02_TablaLectura = Nothing
        Me.ArticleCodeLabel.cfg03_ColumnaLectura = Nothing
        Me.ArticleCodeLabel.cfg04_ColumnaMostrar = Nothing
        Me.ArticleCodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ArticleCodeLabel.Location = New System.Drawing.Point(166, 18)
        Me.ArticleCodeLabel.Name = "CodArticulo"
        Me.ArticleCodeLabel.Size = New System.Drawing.Size(152, 21)
        Me.ArticleCodeLabel.TabIndex = 471
        Me.ArticleCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArticleCodeLabel.UseMnemonic = False
        '
        'SelectPricesButton
        '
        Me.SelectPricesButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectPricesButton.CausesValidation = False
        Me.SelectPricesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPricesButton.Location = New System.Drawing.Point(864, 17)
        Me.SelectPricesButton.Name = "SeleccionarPrecios"
        Me.SelectPricesButton.Size = New System.Drawing.Size(108, 25)
        Me.SelectPricesButton.TabIndex = 470
        Me.SelectPricesButton.TabStop = False
        Me.SelectPricesButton.Text = "Selec. Precios"
        Me.SelectPricesButton.UseVisualStyleBackColor = False
        '
        'ArticleNameLabel
        '
        Me.ArticleNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleNameLabel.Cfg01_ControlEnlace = Nothing
        Me.ArticleNameLabel.cfg02_TablaLectura = Nothing
        Me.ArticleNameLabel.cfg03_ColumnaLectura = Nothing
        Me.ArticleNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.ArticleNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ArticleNameLabel.Location = New System.Drawing.Point(377, 18)
        Me.ArticleNameLabel.Name = "LblArticulo"
        Me.ArticleNameLabel.Size = New System.Drawing.Size(405, 20)
        Me.ArticleNameLabel.TabIndex = 469
        Me.ArticleNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArticleNameLabel.UseMnemonic = False
        '
        'SearchArticleButton
        '
        Me.SearchArticleButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchArticleButton.CausesValidation = False
        Me.SearchArticleButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchArticleButton.Location = New System.Drawing.Point(324, 16)
        Me.SearchArticleButton.Name = "BuscarArticulo"
        Me.SearchArticleButton.Size = New System.Drawing.Size(47, 23)
        Me.SearchArticleButton.TabIndex = 464
        Me.SearchArticleButton.TabStop = False
        Me.SearchArticleButton.Text = ". . ."
        Me.SearchArticleButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(48, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 21)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Código Artículo"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance11
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(358, 9)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance11
        Me.HelpButton.Size = New System.Drawing.Size(131, 34)
        Me.HelpButton.TabIndex = 94
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ClearScreenButton
        '
        Me.ClearScreenButton.Appearance = Appearance12
        Me.ClearScreenButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearScreenButton.ConHover = True
        Me.ClearScreenButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearScreenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearScreenButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.ClearScreenButton.Image = Nothing
        Me.ClearScreenButton.Location = New System.Drawing.Point(678, 9)
        Me.ClearScreenButton.Name = "btn_borrar_pantalla"
        Me.ClearScreenButton.PressedAppearance = Appearance12
        Me.ClearScreenButton.Size = New System.Drawing.Size(131, 34)
        Me.ClearScreenButton.TabIndex = 95
        Me.ClearScreenButton.Text = "Borrar Pantalla"
        Me.ClearScreenButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearScreenButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'UpdateButton
        '
        Me.UpdateButton.Appearance = Appearance13
        Me.UpdateButton.BackColor = System.Drawing.Color.Transparent
        Me.UpdateButton.ConHover = True
        Me.UpdateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpdateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.UpdateButton.Image = Nothing
        Me.UpdateButton.Location = New System.Drawing.Point(843, 9)
        Me.UpdateButton.Name = "btn_actualizar"
        Me.UpdateButton.PressedAppearance = Appearance13
        Me.UpdateButton.Size = New System.Drawing.Size(131, 34)
        Me.UpdateButton.TabIndex = 96
        Me.UpdateButton.Text = "Actualizar"
        Me.UpdateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpdateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance14
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(196, 9)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance14
        Me.ExitButton.Size = New System.Drawing.Size(131, 34)
        Me.ExitButton.TabIndex = 97
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardPanel.Location = New System.Drawing.Point(5, 391)
        Me.KeyboardPanel.Name = "ZTecladoTactil1"
        Me.KeyboardPanel.Size = New System.Drawing.Size(1000, 260)
        Me.KeyboardPanel.TabIndex = 75
        Me.KeyboardPanel.Visible = False
        Me.KeyboardPanel.zColorFondoTitulo = System.Drawing.Color.White
        Me.KeyboardPanel.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.KeyboardPanel.zControlTexto = Nothing
        Me.KeyboardPanel.zCursores = True
        Me.KeyboardPanel.zEntradaTexto = False
        Me.KeyboardPanel.zEnviarPulsacionToParentOwner = False
        Me.KeyboardPanel.zPosicionFija = False
        Me.KeyboardPanel.zTitulo = "Descripción Teclado"
        Me.KeyboardPanel.zVisualizarTitulo = False
        '
        'ShowKeyboardButton
        '
        Me.ShowKeyboardButton.Appearance = Appearance15
        Me.ShowKeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowKeyboardButton.ConHover = True
        Me.ShowKeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ShowKeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowKeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.ShowKeyboardButton.Image = Nothing
        Me.ShowKeyboardButton.Location = New System.Drawing.Point(517, 9)
        Me.ShowKeyboardButton.Name = "btn_MostrarTeclado"
        Me.ShowKeyboardButton.PressedAppearance = Appearance15
        Me.ShowKeyboardButton.Size = New System.Drawing.Size(131, 34)
        Me.ShowKeyboardButton.TabIndex = 98
        Me.ShowKeyboardButton.Text = "Mostrar Teclado"
        Me.ShowKeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowKeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DirectionOption
        '
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.SizeInPoints = 9.0!
        Me.DirectionOption.Appearance = Appearance16
        Me.DirectionOption.BackColor = System.Drawing.Color.Transparent
        Me.DirectionOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.DirectionOption.CheckedIndex = 0
        Appearance17.ForeColor = System.Drawing.Color.White
        Me.DirectionOption.ItemAppearance = Appearance17
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Izquierda-Derecha"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Arriba-Abajo"
        Me.DirectionOption.Items.Add(ValueListItem1)
        Me.DirectionOption.Items.Add(ValueListItem2)
        Me.DirectionOption.Location = New System.Drawing.Point(20, 9)
        Me.DirectionOption.Name = "Opcion"
        Me.DirectionOption.Size = New System.Drawing.Size(155, 35)
        Me.DirectionOption.TabIndex = 99
        Me.DirectionOption.Text = "Izquierda-Derecha"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PriceList)
        Me.Panel1.Controls.Add(Me.AcceptSelectionButton)
        Me.Panel1.Location = New System.Drawing.Point(5, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 693)
        Me.Panel1.TabIndex = 76
        Me.Panel1.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(124, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(396, 23)
        Me.Label1.TabIndex = 449
        Me.Label1.Text = "Seleccione los campos a modificar"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PriceList
        '
        Me.PriceList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceList.CheckOnClick = True
        Me.PriceList.ColumnWidth = 250
        Me.PriceList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceList.FormattingEnabled = True
        Me.PriceList.HorizontalScrollbar = True
        Me.PriceList.Location = New System.Drawing.Point(114, 101)
        Me.PriceList.MultiColumn = True
        Me.PriceList.Name = "Precios"
        Me.PriceList.Size = New System.Drawing.Size(767, 418)
        Me.PriceList.TabIndex = 448
        '
        'AcceptSelectionButton
        '
        Me.AcceptSelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptSelectionButton.CausesValidation = False
        Me.AcceptSelectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptSelectionButton.Location = New System.Drawing.Point(765, 551)
        Me.AcceptSelectionButton.Name = "BtnAceptarSeleccion"
        Me.AcceptSelectionButton.Size = New System.Drawing.Size(116, 25)
        Me.AcceptSelectionButton.TabIndex = 98
        Me.AcceptSelectionButton.TabStop = False
        Me.AcceptSelectionButton.Text = "Aceptar Selección"
        Me.AcceptSelectionButton.UseVisualStyleBackColor = False
        '
        'ArticlePriceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1009, 725)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormModificacionPreciosUnArticulo"
        Me.Text = "MODIFICACIÓN PRECIOS "
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.PriceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DirectionOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PriceGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpdateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearScreenButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchArticleButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents KeyboardPanel As CapaUtil.zTecladoTactil
    Friend WithEvents ShowKeyboardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DirectionOption As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ArticleNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsArticulos As CapaDatos.DsArticulos
    Friend WithEvents SelectPricesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AcceptSelectionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PriceList As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ArticleCodeLabel As CapaUtil.TellaNoLabelAsociado

#End Region

End Class
