<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConversaciones
    Inherits CapaUtil.FormBaseVisual

    'Descartar reemplazos de formulario que invalidan la limpieza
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
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConversaciones))
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Mensaje", -1)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaYHora")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Remitente")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mensaje")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Destinatario")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ListBoxConvesaciones = New System.Windows.Forms.ListBox()
        Me.MensajeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.MensajeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsServidorMensajes = New ServidorMensajes.DsServidorMensajes()
        Me.ButtonBorrar = New CapaRecursos.BotonNaranja()
        Me.ButtonSalir = New CapaRecursos.BotonNaranja()
        Me.ButtonCargar = New CapaRecursos.BotonNaranja()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        CType(Me.MensajeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MensajeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsServidorMensajes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MensajeGrid)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(1008, 714)
        '
        'ListBoxConvesaciones
        '
        Me.ListBoxConvesaciones.FormattingEnabled = True
        Me.ListBoxConvesaciones.ItemHeight = 25
        Me.ListBoxConvesaciones.Location = New System.Drawing.Point(3, 37)
        Me.ListBoxConvesaciones.Name = "ListBoxConvesaciones"
        Me.ListBoxConvesaciones.Size = New System.Drawing.Size(347, 454)
        Me.ListBoxConvesaciones.TabIndex = 0
        '
        'MensajeGrid
        '
        Me.MensajeGrid.DataSource = Me.MensajeBindingSource
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.MensajeGrid.DisplayLayout.AddNewBox.Appearance = Appearance23
        Me.MensajeGrid.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance1.ImageBackground = CType(resources.GetObject("Appearance2.ImageBackground"), System.Drawing.Image)
        Appearance1.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance1.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance1.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.MensajeGrid.DisplayLayout.AddNewBox.ButtonAppearance = Appearance1
        Me.MensajeGrid.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.MensajeGrid.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColor2 = System.Drawing.Color.MintCream
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Me.MensajeGrid.DisplayLayout.Appearance = Appearance6
        Me.MensajeGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn2.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn2.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn2.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.MaskInput = "{date} {time}"
        UltraGridColumn1.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn1.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(153, 0)
        UltraGridColumn1.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn1.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraGridColumn5.CellAppearance = Appearance7
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn5.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn5.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(119, 0)
        UltraGridColumn5.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn5.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn6.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn6.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(0, 40)
        UltraGridColumn6.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn6.RowLayoutColumnInfo.SpanY = 4
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraGridColumn3.CellAppearance = Appearance10
        UltraGridColumn3.ColSpan = CType(2, Short)
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn3.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(93, 0)
        UltraGridColumn3.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn3.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn3.Width = 83
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn2, UltraGridColumn1, UltraGridColumn5, UltraGridColumn6, UltraGridColumn3})
        UltraGridBand2.ScrollTipField = "Mensaje"
        UltraGridBand2.UseRowLayout = True
        Me.MensajeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance22.FontData.Name = "Trebuchet MS"
        Appearance22.FontData.SizeInPoints = 9.0!
        Appearance22.ForeColor = System.Drawing.Color.White
        Appearance22.TextHAlign = Infragistics.Win.HAlign.Right
        Me.MensajeGrid.DisplayLayout.CaptionAppearance = Appearance22
        Me.MensajeGrid.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("MensajeGrid.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.MensajeGrid.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("MensajeGrid.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.MensajeGrid.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("MensajeGrid.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.MensajeGrid.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("MensajeGrid.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Trebuchet MS"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance8.ImageBackground = CType(resources.GetObject("Appearance7.ImageBackground"), System.Drawing.Image)
        Appearance8.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance8.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.MensajeGrid.DisplayLayout.GroupByBox.Appearance = Appearance8
        Me.MensajeGrid.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MensajeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.MensajeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.MensajeGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.MensajeGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.MensajeGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.MensajeGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.MensajeGrid.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.MensajeGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.MensajeGrid.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Me.MensajeGrid.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance15.BorderColor = System.Drawing.Color.Transparent
        Appearance15.FontData.Name = "Verdana"
        Me.MensajeGrid.DisplayLayout.Override.CellAppearance = Appearance15
        Appearance9.ImageBackground = CType(resources.GetObject("Appearance10.ImageBackground"), System.Drawing.Image)
        Appearance9.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance9.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.MensajeGrid.DisplayLayout.Override.CellButtonAppearance = Appearance9
        Me.MensajeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MensajeGrid.DisplayLayout.Override.FilterCellAppearance = Appearance18
        Appearance20.ImageBackground = CType(resources.GetObject("Appearance12.ImageBackground"), System.Drawing.Image)
        Appearance20.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.MensajeGrid.DisplayLayout.Override.FilterClearButtonAppearance = Appearance20
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Trebuchet MS"
        Appearance4.FontData.SizeInPoints = 10.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance4.ImageBackground = CType(resources.GetObject("Appearance13.ImageBackground"), System.Drawing.Image)
        Appearance4.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MensajeGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Appearance12.BorderColor = System.Drawing.Color.Transparent
        Me.MensajeGrid.DisplayLayout.Override.RowAppearance = Appearance12
        Me.MensajeGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.MensajeGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Free
        Appearance13.BorderColor = System.Drawing.Color.Transparent
        Appearance13.ForeColor = System.Drawing.Color.Black
        Me.MensajeGrid.DisplayLayout.Override.SelectedCellAppearance = Appearance13
        Appearance14.BorderColor = System.Drawing.Color.Transparent
        Appearance14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance14.ImageBackground = CType(resources.GetObject("Appearance16.ImageBackground"), System.Drawing.Image)
        Appearance14.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance14.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.MensajeGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance14
        Me.MensajeGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.MensajeGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.MensajeGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance17.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance17.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance17
        Appearance2.ImageBackground = CType(resources.GetObject("Appearance18.ImageBackground"), System.Drawing.Image)
        Appearance2.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance2
        Appearance3.ImageBackground = CType(resources.GetObject("Appearance19.ImageBackground"), System.Drawing.Image)
        Appearance3.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance3.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance3
        Appearance5.ImageBackground = CType(resources.GetObject("Appearance20.ImageBackground"), System.Drawing.Image)
        Appearance5.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance5
        Appearance16.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance16.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance16.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance16
        Me.MensajeGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.MensajeGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.MensajeGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.MensajeGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.MensajeGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.MensajeGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MensajeGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MensajeGrid.Location = New System.Drawing.Point(357, 0)
        Me.MensajeGrid.Name = "MensajeGrid"
        Me.MensajeGrid.Size = New System.Drawing.Size(651, 714)
        Me.MensajeGrid.SupportThemes = False
        Me.MensajeGrid.TabIndex = 2
        Me.MensajeGrid.Text = "Mensajes"
        '
        'MensajeBindingSource
        '
        Me.MensajeBindingSource.DataMember = "Mensaje"
        Me.MensajeBindingSource.DataSource = Me.DsServidorMensajes
        '
        'DsServidorMensajes
        '
        Me.DsServidorMensajes.DataSetName = "DsServidorMensajes"
        Me.DsServidorMensajes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonBorrar
        '
        Me.ButtonBorrar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonBorrar.ConHover = True
        Me.ButtonBorrar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonBorrar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.DevExpress
        Me.ButtonBorrar.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ButtonBorrar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Delete
        Me.ButtonBorrar.Image = Nothing
        Me.ButtonBorrar.Location = New System.Drawing.Point(4, 497)
        Me.ButtonBorrar.Name = "ButtonBorrar"
        Me.ButtonBorrar.Size = New System.Drawing.Size(138, 40)
        Me.ButtonBorrar.TabIndex = 3
        Me.ButtonBorrar.Text = "Borrar"
        Me.ButtonBorrar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSalir
        '
        Me.ButtonSalir.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSalir.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSalir.ConHover = True
        Me.ButtonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSalir.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.DevExpress
        Me.ButtonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Exit
        Me.ButtonSalir.Image = Nothing
        Me.ButtonSalir.Location = New System.Drawing.Point(65, 660)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.Size = New System.Drawing.Size(226, 42)
        Me.ButtonSalir.TabIndex = 5
        Me.ButtonSalir.Text = "Salir"
        Me.ButtonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonCargar
        '
        Me.ButtonCargar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCargar.ConHover = True
        Me.ButtonCargar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonCargar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.DevExpress
        Me.ButtonCargar.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ButtonCargar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Acept
        Me.ButtonCargar.Image = Nothing
        Me.ButtonCargar.Location = New System.Drawing.Point(212, 497)
        Me.ButtonCargar.Name = "ButtonCargar"
        Me.ButtonCargar.Size = New System.Drawing.Size(138, 40)
        Me.ButtonCargar.TabIndex = 6
        Me.ButtonCargar.Text = "Cargar -> "
        Me.ButtonCargar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(167, 25)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Conversaciones"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ButtonCargar)
        Me.Panel1.Controls.Add(Me.ButtonSalir)
        Me.Panel1.Controls.Add(Me.ListBoxConvesaciones)
        Me.Panel1.Controls.Add(Me.ButtonBorrar)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(357, 714)
        Me.Panel1.TabIndex = 8
        '
        'FormConversaciones
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(1008, 714)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FormConversaciones"
        Me.Text = "Conversaciones"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.MensajeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MensajeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsServidorMensajes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBoxConvesaciones As System.Windows.Forms.ListBox
    Friend WithEvents DsServidorMensajes As ServidorMensajes.DsServidorMensajes
    Friend WithEvents MensajeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MensajeGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ButtonBorrar As CapaRecursos.BotonNaranja
    Friend WithEvents ButtonSalir As CapaRecursos.BotonNaranja
    Friend WithEvents ButtonCargar As CapaRecursos.BotonNaranja
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
