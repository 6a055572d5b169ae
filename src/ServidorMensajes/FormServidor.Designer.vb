<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormServidor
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormServidor))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Usuarios_Conectados", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Mensaje", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaYHora")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Remitente")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mensaje")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Destinatario")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.NotifyIconServidorMensajes = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuNotify = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TituloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ConfigurarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConectarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DsServidorMensajes = New Global.ServidorMensajes.DsServidorMensajes()
        Me.Usuarios_ConectadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Usuarios_ConectadosGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.MensajeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MensajesGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TextBoxMensaje = New System.Windows.Forms.TextBox()
        Me.ZTecladoTactil1 = New CapaUtil.zTecladoTactil()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonDesmarcarSeleccion = New System.Windows.Forms.Button()
        Me.ButtonSeleccionarTodos = New System.Windows.Forms.Button()
        Me.PanelDerecho = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ButtonOcultar = New System.Windows.Forms.Button()
        Me.ButtonOpciones = New System.Windows.Forms.Button()
        Me.ContextMenuStripOpciones = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ConversacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarConversacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorrarConversacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CargarConversacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalirToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelIzquierdo = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButtonEnviar = New System.Windows.Forms.Button()
        Me.ContextMenuNotify.SuspendLayout()
        CType(Me.DsServidorMensajes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Usuarios_ConectadosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Usuarios_ConectadosGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MensajeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MensajesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.PanelDerecho.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.ContextMenuStripOpciones.SuspendLayout()
        Me.PanelIzquierdo.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'NotifyIconServidorMensajes
        '
        Me.NotifyIconServidorMensajes.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIconServidorMensajes.ContextMenuStrip = Me.ContextMenuNotify
        Me.NotifyIconServidorMensajes.Icon = CType(resources.GetObject("NotifyIconServidorMensajes.Icon"), System.Drawing.Icon)
        Me.NotifyIconServidorMensajes.Text = "Servidor de Mensajes"
        Me.NotifyIconServidorMensajes.Visible = True
        '
        'ContextMenuNotify
        '
        Me.ContextMenuNotify.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuNotify.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TituloToolStripMenuItem, Me.ToolStripSeparator1, Me.ConfigurarToolStripMenuItem, Me.ConectarToolStripMenuItem, Me.SalirToolStripMenuItem})
        Me.ContextMenuNotify.Name = "ContextMenuNotify"
        Me.ContextMenuNotify.Size = New System.Drawing.Size(284, 146)
        '
        'TituloToolStripMenuItem
        '
        Me.TituloToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TituloToolStripMenuItem.Image = CType(resources.GetObject("TituloToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TituloToolStripMenuItem.Name = "TituloToolStripMenuItem"
        Me.TituloToolStripMenuItem.Size = New System.Drawing.Size(283, 34)
        Me.TituloToolStripMenuItem.Text = "Servidor de Mensajes"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(280, 6)
        '
        'ConfigurarToolStripMenuItem
        '
        Me.ConfigurarToolStripMenuItem.Name = "ConfigurarToolStripMenuItem"
        Me.ConfigurarToolStripMenuItem.Size = New System.Drawing.Size(283, 34)
        Me.ConfigurarToolStripMenuItem.Text = "Configurar"
        Me.ConfigurarToolStripMenuItem.ToolTipText = "Configuración"
        '
        'ConectarToolStripMenuItem
        '
        Me.ConectarToolStripMenuItem.Name = "ConectarToolStripMenuItem"
        Me.ConectarToolStripMenuItem.Size = New System.Drawing.Size(283, 34)
        Me.ConectarToolStripMenuItem.Text = "Desconectar"
        Me.ConectarToolStripMenuItem.ToolTipText = "Conectar/Desconectar"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(283, 34)
        Me.SalirToolStripMenuItem.Text = "Salir"
        Me.SalirToolStripMenuItem.ToolTipText = "Desconectar y Salir"
        '
        'DsServidorMensajes
        '
        Me.DsServidorMensajes.DataSetName = "DsServidorMensajes"
        Me.DsServidorMensajes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Usuarios_ConectadosBindingSource
        '
        Me.Usuarios_ConectadosBindingSource.DataMember = "Usuarios_Conectados"
        Me.Usuarios_ConectadosBindingSource.DataSource = Me.DsServidorMensajes
        '
        'Usuarios_ConectadosGrid
        '
        Me.Usuarios_ConectadosGrid.DataSource = Me.Usuarios_ConectadosBindingSource
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Me.Usuarios_ConectadosGrid.DisplayLayout.Appearance = Appearance1
        Me.Usuarios_ConectadosGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn4.Hidden = True
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        UltraGridColumn1.CellButtonAppearance = Appearance6
        UltraGridColumn1.Header.Caption = "Conectado"
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn1})
        Me.Usuarios_ConectadosGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Usuarios_ConectadosGrid.DisplayLayout.CaptionAppearance = Appearance7
        Me.Usuarios_ConectadosGrid.DisplayLayout.InterBandSpacing = 10
        Me.Usuarios_ConectadosGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.Usuarios_ConectadosGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.RowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance11
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.RowSelectorWidth = 12
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.RowSpacingBefore = 5
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance12
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Usuarios_ConectadosGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.ExtendedAutoDrag
        Me.Usuarios_ConectadosGrid.DisplayLayout.RowConnectorColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.Usuarios_ConectadosGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Solid
        Me.Usuarios_ConectadosGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Usuarios_ConectadosGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Usuarios_ConectadosGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Usuarios_ConectadosGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Usuarios_ConectadosGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Usuarios_ConectadosGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Usuarios_ConectadosGrid.Location = New System.Drawing.Point(0, 44)
        Me.Usuarios_ConectadosGrid.Margin = New System.Windows.Forms.Padding(5)
        Me.Usuarios_ConectadosGrid.Name = "Usuarios_ConectadosGrid"
        Me.Usuarios_ConectadosGrid.Size = New System.Drawing.Size(265, 613)
        Me.Usuarios_ConectadosGrid.TabIndex = 2
        '
        'MensajeBindingSource
        '
        Me.MensajeBindingSource.DataMember = "Mensaje"
        Me.MensajeBindingSource.DataSource = Me.DsServidorMensajes
        '
        'MensajesGrid
        '
        Me.MensajesGrid.DataSource = Me.MensajeBindingSource
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.MensajesGrid.DisplayLayout.AddNewBox.Appearance = Appearance13
        Me.MensajesGrid.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance14.ImageBackground = CType(resources.GetObject("Appearance10.ImageBackground"), System.Drawing.Image)
        Appearance14.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance14.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.MensajesGrid.DisplayLayout.AddNewBox.ButtonAppearance = Appearance14
        Me.MensajesGrid.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.MensajesGrid.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColor2 = System.Drawing.Color.MintCream
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Me.MensajesGrid.DisplayLayout.Appearance = Appearance15
        Me.MensajesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn5.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn5.RowLayoutColumnInfo.SpanX = 0
        UltraGridColumn5.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn5.Width = 83
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.MaskInput = "hh:mm:ss"
        UltraGridColumn6.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn6.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(77, 0)
        UltraGridColumn6.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn6.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraGridColumn7.CellAppearance = Appearance16
        UltraGridColumn7.Header.VisiblePosition = 2
        UltraGridColumn7.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn7.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn7.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(55, 0)
        UltraGridColumn7.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn7.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn8.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn8.Header.VisiblePosition = 4
        UltraGridColumn8.RowLayoutColumnInfo.OriginX = 3
        UltraGridColumn8.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn8.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(347, 40)
        UltraGridColumn8.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn8.RowLayoutColumnInfo.SpanY = 4
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraGridColumn9.CellAppearance = Appearance17
        UltraGridColumn9.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn9.Header.VisiblePosition = 3
        UltraGridColumn9.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn9.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn9.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(118, 0)
        UltraGridColumn9.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn9.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn9.Width = 83
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        UltraGridBand2.Override.RowSpacingAfter = 2
        UltraGridBand2.ScrollTipField = "Mensaje"
        UltraGridBand2.UseRowLayout = True
        Me.MensajesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance2.FontData.Name = "Trebuchet MS"
        Appearance2.FontData.SizeInPoints = 9.0!
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Right
        Me.MensajesGrid.DisplayLayout.CaptionAppearance = Appearance2
        Me.MensajesGrid.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("MensajesGrid.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.MensajesGrid.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("MensajesGrid.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.MensajesGrid.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("MensajesGrid.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.MensajesGrid.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("MensajesGrid.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Trebuchet MS"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance3.ImageBackground = CType(resources.GetObject("Appearance15.ImageBackground"), System.Drawing.Image)
        Appearance3.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance3.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.MensajesGrid.DisplayLayout.GroupByBox.Appearance = Appearance3
        Me.MensajesGrid.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MensajesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.MensajesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.MensajesGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.MensajesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.MensajesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.MensajesGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.MensajesGrid.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.MensajesGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.MensajesGrid.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Me.MensajesGrid.DisplayLayout.Override.CardAreaAppearance = Appearance4
        Appearance5.BorderColor = System.Drawing.Color.Transparent
        Appearance5.FontData.Name = "Verdana"
        Me.MensajesGrid.DisplayLayout.Override.CellAppearance = Appearance5
        Appearance18.ImageBackground = CType(resources.GetObject("Appearance18.ImageBackground"), System.Drawing.Image)
        Appearance18.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance18.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.MensajesGrid.DisplayLayout.Override.CellButtonAppearance = Appearance18
        Me.MensajesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MensajesGrid.DisplayLayout.Override.FilterCellAppearance = Appearance19
        Appearance20.ImageBackground = CType(resources.GetObject("Appearance20.ImageBackground"), System.Drawing.Image)
        Appearance20.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.MensajesGrid.DisplayLayout.Override.FilterClearButtonAppearance = Appearance20
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Trebuchet MS"
        Appearance21.FontData.SizeInPoints = 10.0!
        Appearance21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance21.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance21.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance21.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MensajesGrid.DisplayLayout.Override.HeaderAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.Transparent
        Appearance22.BorderColor = System.Drawing.Color.Transparent
        Me.MensajesGrid.DisplayLayout.Override.RowAppearance = Appearance22
        Me.MensajesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.MensajesGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Free
        Appearance23.BorderColor = System.Drawing.Color.Transparent
        Appearance23.ForeColor = System.Drawing.Color.Black
        Me.MensajesGrid.DisplayLayout.Override.SelectedCellAppearance = Appearance23
        Appearance25.BorderColor = System.Drawing.Color.Transparent
        Appearance25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance25.ImageBackground = CType(resources.GetObject("Appearance24.ImageBackground"), System.Drawing.Image)
        Appearance25.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance25.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.MensajesGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance25
        Me.MensajesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.MensajesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.MensajesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance26.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance26.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance26
        Appearance27.ImageBackground = CType(resources.GetObject("Appearance26.ImageBackground"), System.Drawing.Image)
        Appearance27.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance27
        Appearance28.ImageBackground = CType(resources.GetObject("Appearance27.ImageBackground"), System.Drawing.Image)
        Appearance28.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance28.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance28
        Appearance29.ImageBackground = CType(resources.GetObject("Appearance28.ImageBackground"), System.Drawing.Image)
        Appearance29.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance29
        Appearance30.ImageBackground = CType(resources.GetObject("Appearance29.ImageBackground"), System.Drawing.Image)
        Appearance30.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance30.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance30
        Me.MensajesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.MensajesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.MensajesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.MensajesGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.MensajesGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.MensajesGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MensajesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MensajesGrid.Location = New System.Drawing.Point(0, 0)
        Me.MensajesGrid.Margin = New System.Windows.Forms.Padding(5)
        Me.MensajesGrid.Name = "MensajesGrid"
        Me.MensajesGrid.Size = New System.Drawing.Size(751, 391)
        Me.MensajesGrid.SupportThemes = False
        Me.MensajesGrid.TabIndex = 2
        Me.MensajesGrid.Text = "Mensajes"
        '
        'TextBoxMensaje
        '
        Me.TextBoxMensaje.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxMensaje.Location = New System.Drawing.Point(5, 8)
        Me.TextBoxMensaje.Multiline = True
        Me.TextBoxMensaje.Name = "TextBoxMensaje"
        Me.TextBoxMensaje.Size = New System.Drawing.Size(652, 85)
        Me.TextBoxMensaje.TabIndex = 2
        '
        'ZTecladoTactil1
        '
        Me.ZTecladoTactil1.BackColor = System.Drawing.SystemColors.Control
        Me.ZTecladoTactil1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ZTecladoTactil1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ZTecladoTactil1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZTecladoTactil1.Location = New System.Drawing.Point(0, 97)
        Me.ZTecladoTactil1.Name = "ZTecladoTactil1"
        Me.ZTecladoTactil1.Size = New System.Drawing.Size(751, 248)
        Me.ZTecladoTactil1.TabIndex = 1
        Me.ZTecladoTactil1.zColorFondoTitulo = System.Drawing.Color.White
        Me.ZTecladoTactil1.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.ZTecladoTactil1.zControlTexto = Me.TextBoxMensaje
        Me.ZTecladoTactil1.zCursores = True
        Me.ZTecladoTactil1.zEntradaTexto = False
        Me.ZTecladoTactil1.zEnviarPulsacionToParentOwner = False
        Me.ZTecladoTactil1.zPosicionFija = True
        Me.ZTecladoTactil1.zTitulo = "Descripción Teclado"
        Me.ZTecladoTactil1.zVisualizarTitulo = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonDesmarcarSeleccion)
        Me.Panel1.Controls.Add(Me.ButtonSeleccionarTodos)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 657)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(265, 79)
        Me.Panel1.TabIndex = 3
        '
        'ButtonDesmarcarSeleccion
        '
        Me.ButtonDesmarcarSeleccion.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonDesmarcarSeleccion.Location = New System.Drawing.Point(132, 0)
        Me.ButtonDesmarcarSeleccion.Name = "ButtonDesmarcarSeleccion"
        Me.ButtonDesmarcarSeleccion.Size = New System.Drawing.Size(133, 79)
        Me.ButtonDesmarcarSeleccion.TabIndex = 1
        Me.ButtonDesmarcarSeleccion.Text = "Desmarcar Selección"
        Me.ButtonDesmarcarSeleccion.UseVisualStyleBackColor = True
        '
        'ButtonSeleccionarTodos
        '
        Me.ButtonSeleccionarTodos.Dock = System.Windows.Forms.DockStyle.Left
        Me.ButtonSeleccionarTodos.Location = New System.Drawing.Point(0, 0)
        Me.ButtonSeleccionarTodos.Name = "ButtonSeleccionarTodos"
        Me.ButtonSeleccionarTodos.Size = New System.Drawing.Size(132, 79)
        Me.ButtonSeleccionarTodos.TabIndex = 0
        Me.ButtonSeleccionarTodos.Text = "Seleccionar Todos"
        Me.ButtonSeleccionarTodos.UseVisualStyleBackColor = True
        '
        'PanelDerecho
        '
        Me.PanelDerecho.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelDerecho.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelDerecho.Controls.Add(Me.Usuarios_ConectadosGrid)
        Me.PanelDerecho.Controls.Add(Me.Panel1)
        Me.PanelDerecho.Controls.Add(Me.Panel3)
        Me.PanelDerecho.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelDerecho.Location = New System.Drawing.Point(755, 0)
        Me.PanelDerecho.Name = "PanelDerecho"
        Me.PanelDerecho.Size = New System.Drawing.Size(269, 740)
        Me.PanelDerecho.TabIndex = 4
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ButtonOcultar)
        Me.Panel3.Controls.Add(Me.ButtonOpciones)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(265, 44)
        Me.Panel3.TabIndex = 5
        '
        'ButtonOcultar
        '
        Me.ButtonOcultar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOcultar.Location = New System.Drawing.Point(122, 0)
        Me.ButtonOcultar.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonOcultar.Name = "ButtonOcultar"
        Me.ButtonOcultar.Size = New System.Drawing.Size(143, 44)
        Me.ButtonOcultar.TabIndex = 4
        Me.ButtonOcultar.Text = "Ocultar"
        Me.ButtonOcultar.UseVisualStyleBackColor = True
        '
        'ButtonOpciones
        '
        Me.ButtonOpciones.ContextMenuStrip = Me.ContextMenuStripOpciones
        Me.ButtonOpciones.Dock = System.Windows.Forms.DockStyle.Left
        Me.ButtonOpciones.Location = New System.Drawing.Point(0, 0)
        Me.ButtonOpciones.Name = "ButtonOpciones"
        Me.ButtonOpciones.Size = New System.Drawing.Size(122, 44)
        Me.ButtonOpciones.TabIndex = 5
        Me.ButtonOpciones.Text = "Opciones"
        Me.ButtonOpciones.UseVisualStyleBackColor = True
        '
        'ContextMenuStripOpciones
        '
        Me.ContextMenuStripOpciones.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStripOpciones.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConversacionToolStripMenuItem, Me.GuardarConversacionToolStripMenuItem, Me.BorrarConversacionToolStripMenuItem, Me.CargarConversacionToolStripMenuItem, Me.ToolStripSeparator3, Me.SalirToolStripMenuItem1})
        Me.ContextMenuStripOpciones.Name = "ContextMenuStripOpciones"
        Me.ContextMenuStripOpciones.ShowImageMargin = False
        Me.ContextMenuStripOpciones.Size = New System.Drawing.Size(186, 180)
        '
        'ConversacionToolStripMenuItem
        '
        Me.ConversacionToolStripMenuItem.BackgroundImage = My.Resources.Resources.c_azul03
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(182, 6)
        '
        'SalirToolStripMenuItem1
        '
        Me.SalirToolStripMenuItem1.Name = "SalirToolStripMenuItem1"
        Me.SalirToolStripMenuItem1.Size = New System.Drawing.Size(185, 34)
        Me.SalirToolStripMenuItem1.Text = "Salir"
        '
        'PanelIzquierdo
        '
        Me.PanelIzquierdo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelIzquierdo.Controls.Add(Me.MensajesGrid)
        Me.PanelIzquierdo.Controls.Add(Me.Panel2)
        Me.PanelIzquierdo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelIzquierdo.Location = New System.Drawing.Point(0, 0)
        Me.PanelIzquierdo.Name = "PanelIzquierdo"
        Me.PanelIzquierdo.Size = New System.Drawing.Size(755, 740)
        Me.PanelIzquierdo.TabIndex = 5
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.Controls.Add(Me.ButtonEnviar)
        Me.Panel2.Controls.Add(Me.TextBoxMensaje)
        Me.Panel2.Controls.Add(Me.ZTecladoTactil1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 391)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(751, 345)
        Me.Panel2.TabIndex = 3
        '
        'ButtonEnviar
        '
        Me.ButtonEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonEnviar.Location = New System.Drawing.Point(663, 22)
        Me.ButtonEnviar.Name = "ButtonEnviar"
        Me.ButtonEnviar.Size = New System.Drawing.Size(84, 58)
        Me.ButtonEnviar.TabIndex = 3
        Me.ButtonEnviar.Text = "Enviar"
        Me.ButtonEnviar.UseVisualStyleBackColor = True
        '
        'FormServidor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1024, 740)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelIzquierdo)
        Me.Controls.Add(Me.PanelDerecho)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MinimumSize = New System.Drawing.Size(1024, 740)
        Me.Name = "FormServidor"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Servidor de Mensajes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ContextMenuNotify.ResumeLayout(False)
        CType(Me.DsServidorMensajes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Usuarios_ConectadosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Usuarios_ConectadosGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MensajeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MensajesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.PanelDerecho.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ContextMenuStripOpciones.ResumeLayout(False)
        Me.PanelIzquierdo.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NotifyIconServidorMensajes As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuNotify As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ConfigurarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConectarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DsServidorMensajes As ServidorMensajes.DsServidorMensajes
    Friend WithEvents Usuarios_ConectadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Usuarios_ConectadosGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents MensajeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MensajesGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ZTecladoTactil1 As CapaUtil.zTecladoTactil
    Friend WithEvents TextBoxMensaje As System.Windows.Forms.TextBox
    Friend WithEvents ButtonDesmarcarSeleccion As System.Windows.Forms.Button
    Friend WithEvents ButtonSeleccionarTodos As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanelDerecho As System.Windows.Forms.Panel
    Friend WithEvents PanelIzquierdo As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonEnviar As System.Windows.Forms.Button
    Friend WithEvents ButtonOcultar As System.Windows.Forms.Button
    Friend WithEvents TituloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ButtonOpciones As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStripOpciones As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ConversacionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarConversacionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BorrarConversacionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CargarConversacionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalirToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
