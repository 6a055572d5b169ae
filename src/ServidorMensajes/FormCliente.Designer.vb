<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCliente
    Inherits System.Windows.Forms.Form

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
        components = new System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = new System.ComponentModel.ComponentResourceManager(GetType(FormCliente))
        Dim Appearance3 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = new Infragistics.Win.UltraWinGrid.UltraGridBand("Mensaje", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = new Infragistics.Win.UltraWinGrid.UltraGridColumn("id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = new Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaYHora")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remitente")
        Dim Appearance4 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Mensaje")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Destinatario")
        Dim Appearance5 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = new Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance17 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = new Infragistics.Win.Appearance()
        Me.DsServidorMensajes = New ServidorMensajes.DsServidorMensajes()
        Me.MensajeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MensajesGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TextBoxMensaje = New System.Windows.Forms.TextBox()
        Me.ZTecladoTactil1 = New CapaUtil.zTecladoTactil()
        Me.ButtonOcultar = New System.Windows.Forms.Button()
        Me.ContextMenuStripOpciones = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ConversacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarConversacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorrarConversacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CargarConversacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelIzquierdo = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButtonConversacion = New System.Windows.Forms.Button()
        Me.ButtonEnviar = New System.Windows.Forms.Button()
        CType(Me.DsServidorMensajes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MensajeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MensajesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripOpciones.SuspendLayout()
        Me.PanelIzquierdo.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DsServidorMensajes
        '
        Me.DsServidorMensajes.DataSetName = "DsServidorMensajes"
        Me.DsServidorMensajes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MensajeBindingSource
        '
        Me.MensajeBindingSource.DataMember = "Mensaje"
        Me.MensajeBindingSource.DataSource = Me.DsServidorMensajes
        '
        'MensajesGrid
        '
        Me.MensajesGrid.DataSource = Me.MensajeBindingSource
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221,Byte),Integer), CType(CType(221,Byte),Integer), CType(CType(221,Byte),Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21,Byte),Integer), CType(CType(27,Byte),Integer), CType(CType(85,Byte),Integer))
        Me.MensajesGrid.DisplayLayout.AddNewBox.Appearance = Appearance1
        Me.MensajesGrid.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21,Byte),Integer), CType(CType(27,Byte),Integer), CType(CType(85,Byte),Integer))
        Appearance2.ImageBackground = CType(resources.GetObject("Appearance2.ImageBackground"),System.Drawing.Image)
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance2.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.MensajesGrid.DisplayLayout.AddNewBox.ButtonAppearance = Appearance2
        Me.MensajesGrid.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21,Byte),Integer), CType(CType(27,Byte),Integer), CType(CType(85,Byte),Integer))
        Me.MensajesGrid.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColor2 = System.Drawing.Color.MintCream
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Me.MensajesGrid.DisplayLayout.Appearance = Appearance3
        Me.MensajesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridBand1.ColHeadersVisible = false
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = true
        UltraGridColumn1.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn1.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn1.RowLayoutColumnInfo.SpanX = 0
        UltraGridColumn1.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn1.Width = 83
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.MaskInput = "hh:mm:ss"
        UltraGridColumn2.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn2.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(77, 0)
        UltraGridColumn2.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn2.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        UltraGridColumn3.CellAppearance = Appearance4
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn3.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(55, 0)
        UltraGridColumn3.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn3.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.CellMultiLine = Infragistics.Win.DefaultableBoolean.True
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.RowLayoutColumnInfo.OriginX = 3
        UltraGridColumn4.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(347, 40)
        UltraGridColumn4.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn4.RowLayoutColumnInfo.SpanY = 4
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        UltraGridColumn5.CellAppearance = Appearance5
        UltraGridColumn5.CellMultiLine = Infragistics.Win.DefaultableBoolean.True
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn5.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn5.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(118, 0)
        UltraGridColumn5.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn5.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn5.Width = 83
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        UltraGridBand1.Override.RowSpacingAfter = 2
        UltraGridBand1.ScrollTipField = "Mensaje"
        UltraGridBand1.UseRowLayout = true
        Me.MensajesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(30,Byte),Integer), CType(CType(30,Byte),Integer), CType(CType(30,Byte),Integer))
        Appearance6.FontData.Name = "Trebuchet MS"
        Appearance6.FontData.SizeInPoints = 9!
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(130,Byte),Integer), CType(CType(0,Byte),Integer))
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Right
        Me.MensajesGrid.DisplayLayout.CaptionAppearance = Appearance6
        Me.MensajesGrid.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("MensajesGrid.DisplayLayout.FixedHeaderOffImage"),System.Drawing.Image)
        Me.MensajesGrid.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("MensajesGrid.DisplayLayout.FixedHeaderOnImage"),System.Drawing.Image)
        Me.MensajesGrid.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("MensajesGrid.DisplayLayout.FixedRowOffImage"),System.Drawing.Image)
        Me.MensajesGrid.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("MensajesGrid.DisplayLayout.FixedRowOnImage"),System.Drawing.Image)
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Trebuchet MS"
        Appearance7.FontData.SizeInPoints = 10!
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60,Byte),Integer), CType(CType(127,Byte),Integer), CType(CType(177,Byte),Integer))
        Appearance7.ImageBackground = CType(resources.GetObject("Appearance7.ImageBackground"),System.Drawing.Image)
        Appearance7.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance7.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.MensajesGrid.DisplayLayout.GroupByBox.Appearance = Appearance7
        Me.MensajesGrid.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MensajesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.MensajesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.MensajesGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.MensajesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.MensajesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.MensajesGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.MensajesGrid.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.MensajesGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.MensajesGrid.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Me.MensajesGrid.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Transparent
        Appearance9.FontData.Name = "Verdana"
        Me.MensajesGrid.DisplayLayout.Override.CellAppearance = Appearance9
        Appearance10.ImageBackground = CType(resources.GetObject("Appearance10.ImageBackground"),System.Drawing.Image)
        Appearance10.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance10.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.MensajesGrid.DisplayLayout.Override.CellButtonAppearance = Appearance10
        Me.MensajesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.MensajesGrid.DisplayLayout.Override.FilterCellAppearance = Appearance11
        Appearance12.ImageBackground = CType(resources.GetObject("Appearance12.ImageBackground"),System.Drawing.Image)
        Appearance12.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.MensajesGrid.DisplayLayout.Override.FilterClearButtonAppearance = Appearance12
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Trebuchet MS"
        Appearance13.FontData.SizeInPoints = 10!
        Appearance13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85,Byte),Integer), CType(CType(85,Byte),Integer), CType(CType(85,Byte),Integer))
        Appearance13.ImageBackground = CType(resources.GetObject("Appearance13.ImageBackground"),System.Drawing.Image)
        Appearance13.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MensajesGrid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Appearance14.BorderColor = System.Drawing.Color.Transparent
        Me.MensajesGrid.DisplayLayout.Override.RowAppearance = Appearance14
        Me.MensajesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.MensajesGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Free
        Appearance15.BorderColor = System.Drawing.Color.Transparent
        Appearance15.ForeColor = System.Drawing.Color.Black
        Me.MensajesGrid.DisplayLayout.Override.SelectedCellAppearance = Appearance15
        Appearance16.BorderColor = System.Drawing.Color.Transparent
        Appearance16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21,Byte),Integer), CType(CType(27,Byte),Integer), CType(CType(85,Byte),Integer))
        Appearance16.ImageBackground = CType(resources.GetObject("Appearance16.ImageBackground"),System.Drawing.Image)
        Appearance16.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance16.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.MensajesGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance16
        Me.MensajesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.MensajesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.MensajesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance17.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance17.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.Appearance = Appearance17
        Appearance18.ImageBackground = CType(resources.GetObject("Appearance18.ImageBackground"),System.Drawing.Image)
        Appearance18.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook2.AppearanceHorizontal = Appearance18
        Appearance19.ImageBackground = CType(resources.GetObject("Appearance19.ImageBackground"),System.Drawing.Image)
        Appearance19.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance19.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.AppearanceVertical = Appearance19
        Appearance20.ImageBackground = CType(resources.GetObject("Appearance20.ImageBackground"),System.Drawing.Image)
        Appearance20.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook2.TrackAppearanceHorizontal = Appearance20
        Appearance21.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"),System.Drawing.Image)
        Appearance21.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance21.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.TrackAppearanceVertical = Appearance21
        Me.MensajesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.MensajesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.MensajesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.MensajesGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.MensajesGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.MensajesGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MensajesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.MensajesGrid.Location = New System.Drawing.Point(0, 0)
        Me.MensajesGrid.Margin = New System.Windows.Forms.Padding(5)
        Me.MensajesGrid.Name = "MensajesGrid"
        Me.MensajesGrid.Size = New System.Drawing.Size(1020, 391)
        Me.MensajesGrid.SupportThemes = false
        Me.MensajesGrid.TabIndex = 2
        Me.MensajesGrid.Text = "Mensajes"
        '
        'TextBoxMensaje
        '
        Me.TextBoxMensaje.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TextBoxMensaje.Location = New System.Drawing.Point(5, 8)
        Me.TextBoxMensaje.Multiline = true
        Me.TextBoxMensaje.Name = "TextBoxMensaje"
        Me.TextBoxMensaje.Size = New System.Drawing.Size(912, 85)
        Me.TextBoxMensaje.TabIndex = 2
        '
        'ZTecladoTactil1
        '
        Me.ZTecladoTactil1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ZTecladoTactil1.BackColor = System.Drawing.SystemColors.Control
        Me.ZTecladoTactil1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ZTecladoTactil1.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ZTecladoTactil1.Location = New System.Drawing.Point(0, 97)
        Me.ZTecladoTactil1.Name = "ZTecladoTactil1"
        Me.ZTecladoTactil1.Size = New System.Drawing.Size(824, 248)
        Me.ZTecladoTactil1.TabIndex = 1
        Me.ZTecladoTactil1.zColorFondoTitulo = System.Drawing.Color.White
        Me.ZTecladoTactil1.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.ZTecladoTactil1.zControlTexto = Me.TextBoxMensaje
        Me.ZTecladoTactil1.zCursores = true
        Me.ZTecladoTactil1.zEntradaTexto = false
        Me.ZTecladoTactil1.zEnviarPulsacionToParentOwner = false
        Me.ZTecladoTactil1.zPosicionFija = true
        Me.ZTecladoTactil1.zTitulo = "Descripción Teclado"
        Me.ZTecladoTactil1.zVisualizarTitulo = false
        '
        'ButtonOcultar
        '
        Me.ButtonOcultar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonOcultar.Location = New System.Drawing.Point(835, 252)
        Me.ButtonOcultar.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonOcultar.Name = "ButtonOcultar"
        Me.ButtonOcultar.Size = New System.Drawing.Size(172, 44)
        Me.ButtonOcultar.TabIndex = 4
        Me.ButtonOcultar.Text = "Ocultar"
        Me.ButtonOcultar.UseVisualStyleBackColor = true
        '
        'ContextMenuStripOpciones
        '
        Me.ContextMenuStripOpciones.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ContextMenuStripOpciones.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConversacionToolStripMenuItem, Me.GuardarConversacionToolStripMenuItem, Me.BorrarConversacionToolStripMenuItem, Me.CargarConversacionToolStripMenuItem})
        Me.ContextMenuStripOpciones.Name = "ContextMenuStripOpciones"
        Me.ContextMenuStripOpciones.ShowImageMargin = false
        Me.ContextMenuStripOpciones.Size = New System.Drawing.Size(186, 140)
        '
        'ConversacionToolStripMenuItem
        '
        Me.ConversacionToolStripMenuItem.BackgroundImage = Global.ServidorMensajes.My.Resources.Resources.c_azul03
        Me.ConversacionToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ConversacionToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ConversacionToolStripMenuItem.Name = "ConversacionToolStripMenuItem"
        Me.ConversacionToolStripMenuItem.Size = New System.Drawing.Size(185, 34)
        Me.ConversacionToolStripMenuItem.Text = "Conversación"
        '
        'GuardarConversacionToolStripMenuItem
        '
        Me.GuardarConversacionToolStripMenuItem.Name = "GuardarConversacionToolStripMenuItem"
        Me.GuardarConversacionToolStripMenuItem.Size = New System.Drawing.Size(185, 34)
        Me.GuardarConversacionToolStripMenuItem.Text = "Guardar"
        '
        'BorrarConversacionToolStripMenuItem
        '
        Me.BorrarConversacionToolStripMenuItem.Name = "BorrarConversacionToolStripMenuItem"
        Me.BorrarConversacionToolStripMenuItem.Size = New System.Drawing.Size(185, 34)
        Me.BorrarConversacionToolStripMenuItem.Text = "Borrar"
        '
        'CargarConversacionToolStripMenuItem
        '
        Me.CargarConversacionToolStripMenuItem.Name = "CargarConversacionToolStripMenuItem"
        Me.CargarConversacionToolStripMenuItem.Size = New System.Drawing.Size(185, 34)
        Me.CargarConversacionToolStripMenuItem.Text = "Ver"
        '
        'PanelIzquierdo
        '
        Me.PanelIzquierdo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelIzquierdo.Controls.Add(Me.MensajesGrid)
        Me.PanelIzquierdo.Controls.Add(Me.Panel2)
        Me.PanelIzquierdo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelIzquierdo.Location = New System.Drawing.Point(0, 0)
        Me.PanelIzquierdo.Name = "PanelIzquierdo"
        Me.PanelIzquierdo.Size = New System.Drawing.Size(1024, 740)
        Me.PanelIzquierdo.TabIndex = 5
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.Panel2.Controls.Add(Me.ButtonConversacion)
        Me.Panel2.Controls.Add(Me.ButtonOcultar)
        Me.Panel2.Controls.Add(Me.ButtonEnviar)
        Me.Panel2.Controls.Add(Me.TextBoxMensaje)
        Me.Panel2.Controls.Add(Me.ZTecladoTactil1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 391)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1020, 345)
        Me.Panel2.TabIndex = 3
        '
        'ButtonConversacion
        '
        Me.ButtonConversacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonConversacion.ContextMenuStrip = Me.ContextMenuStripOpciones
        Me.ButtonConversacion.Location = New System.Drawing.Point(835, 296)
        Me.ButtonConversacion.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonConversacion.Name = "ButtonConversacion"
        Me.ButtonConversacion.Size = New System.Drawing.Size(172, 44)
        Me.ButtonConversacion.TabIndex = 5
        Me.ButtonConversacion.Text = "Conversación"
        Me.ButtonConversacion.UseVisualStyleBackColor = true
        '
        'ButtonEnviar
        '
        Me.ButtonEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonEnviar.Location = New System.Drawing.Point(923, 23)
        Me.ButtonEnviar.Name = "ButtonEnviar"
        Me.ButtonEnviar.Size = New System.Drawing.Size(84, 58)
        Me.ButtonEnviar.TabIndex = 3
        Me.ButtonEnviar.Text = "Enviar"
        Me.ButtonEnviar.UseVisualStyleBackColor = true
        '
        'FormCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11!, 24!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ClientSize = New System.Drawing.Size(1024, 740)
        Me.ControlBox = false
        Me.Controls.Add(Me.PanelIzquierdo)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MinimumSize = New System.Drawing.Size(1024, 740)
        Me.Name = "FormCliente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cliente de  Mensajería"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DsServidorMensajes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MensajeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MensajesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripOpciones.ResumeLayout(false)
        Me.PanelIzquierdo.ResumeLayout(false)
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents DsServidorMensajes As DsServidorMensajes
    Friend WithEvents MensajeBindingSource As BindingSource
    Friend WithEvents MensajesGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ZTecladoTactil1 As CapaUtil.zTecladoTactil
    Friend WithEvents TextBoxMensaje As TextBox
    Friend WithEvents PanelIzquierdo As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents ButtonEnviar As Button
    Friend WithEvents ButtonOcultar As Button
    Friend WithEvents ContextMenuStripOpciones As ContextMenuStrip
    Friend WithEvents ConversacionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GuardarConversacionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BorrarConversacionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CargarConversacionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ButtonConversacion As Button
End Class
