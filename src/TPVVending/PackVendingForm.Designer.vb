<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PackVendingForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents BottomButtonPanel As System.Windows.Forms.Panel
    Friend Shadows WithEvents CancelButton As CapaUtil.BotonTextoImagen
    Friend WithEvents PulseHintPanel As System.Windows.Forms.Panel
    Friend WithEvents PulseHintPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PulseHintLabel As System.Windows.Forms.Label
    Friend WithEvents GroupExitButton As CapaUtil.BotonTextoImagen
    Friend Shadows WithEvents AcceptButton As CapaUtil.BotonTextoImagen
    Friend WithEvents CommandsSidePanel As System.Windows.Forms.Panel
    Friend WithEvents SupplementInfoPanel As System.Windows.Forms.Panel
    Friend WithEvents SupplementSignLabel As System.Windows.Forms.Label
    Friend WithEvents SupplementPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SupplementInfoLabel As System.Windows.Forms.Label
    Friend WithEvents ScrollUpButton As CapaUtil.BotonTextoImagen
    Friend WithEvents CommandGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ScrollDownButton As CapaUtil.BotonTextoImagen
    Friend WithEvents GroupsPanel As System.Windows.Forms.Panel
    Friend WithEvents GroupsFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ArrowPanel As System.Windows.Forms.Panel
    Friend WithEvents GroupsScrollButton As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents ModifyHintLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents MainLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TotalLabel As CapaUtil.LabelTotalVending
#Region "Windows Form Designer generated code"

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PackVendingForm))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Packs", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Grupo", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, True)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SumarPrecio")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioAlfa", 0)
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtoAlfa", 1)
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalAlfa", 2)
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SupleAlfa", 3)
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImgDesglose", 4)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CalcManager = New Infragistics.Win.UltraWinCalcManager.UltraCalcManager(Me.components)
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BottomButtonPanel = New System.Windows.Forms.Panel()
        Me.CancelButton = New CapaUtil.BotonTextoImagen()
        Me.PulseHintPanel = New System.Windows.Forms.Panel()
        Me.PulseHintPictureBox = New System.Windows.Forms.PictureBox()
        Me.PulseHintLabel = New System.Windows.Forms.Label()
        Me.GroupExitButton = New CapaUtil.BotonTextoImagen()
        Me.AcceptButton = New CapaUtil.BotonTextoImagen()
        Me.CommandsSidePanel = New System.Windows.Forms.Panel()
        Me.SupplementInfoPanel = New System.Windows.Forms.Panel()
        Me.SupplementSignLabel = New System.Windows.Forms.Label()
        Me.SupplementPictureBox = New System.Windows.Forms.PictureBox()
        Me.SupplementInfoLabel = New System.Windows.Forms.Label()
        Me.ScrollUpButton = New CapaUtil.BotonTextoImagen()
        Me.CommandGrid = New CapaUtil.TellaNoGrid()
        Me.PackBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PackDataSet = New CapaDatos.DsComandas()
        Me.ScrollDownButton = New CapaUtil.BotonTextoImagen()
        Me.GroupsPanel = New System.Windows.Forms.Panel()
        Me.GroupsFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.ArrowPanel = New System.Windows.Forms.Panel()
        Me.GroupsScrollButton = New CapaUtil.BotonImagenYSubtitulo()
        Me.ModifyHintLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.MainLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.TotalLabel = New CapaUtil.LabelTotalVending()
        Me.SupplementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LineOptionsGrid = New CapaUtil.OpcionesLineaGridVending()
        CType(Me.CalcManager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomButtonPanel.SuspendLayout()
        Me.PulseHintPanel.SuspendLayout()
        CType(Me.PulseHintPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CommandsSidePanel.SuspendLayout()
        Me.SupplementInfoPanel.SuspendLayout()
        CType(Me.SupplementPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PackBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PackDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupsPanel.SuspendLayout()
        Me.ArrowPanel.SuspendLayout()
        Me.MainLayoutPanel.SuspendLayout()
        CType(Me.SupplementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CalcManager
        '
        Me.CalcManager.ContainingControl = Me
        '
        'BottomButtonPanel
        '
        Me.BottomButtonPanel.BackColor = System.Drawing.Color.Transparent
        Me.BottomButtonPanel.Controls.Add(Me.CancelButton)
        Me.BottomButtonPanel.Controls.Add(Me.PulseHintPanel)
        Me.BottomButtonPanel.Controls.Add(Me.GroupExitButton)
        Me.BottomButtonPanel.Controls.Add(Me.AcceptButton)
        Me.BottomButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BottomButtonPanel.Location = New System.Drawing.Point(0, 925)
        Me.BottomButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.BottomButtonPanel.Name = "PanelInferiorBotones"
        Me.BottomButtonPanel.Size = New System.Drawing.Size(862, 97)
        Me.BottomButtonPanel.TabIndex = 478
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Borde = True
        Me.CancelButton.ColorBorde = System.Drawing.Color.Black
        Me.CancelButton.ColorBordeOle = 0
        Me.CancelButton.ColorBoton = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.CancelButton.ColorBotonOle = 3396351
        Me.CancelButton.ColorBotonPulsado = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.CancelButton.ColorBotonPulsadoOle = 112895
        Me.CancelButton.ColorGradienteAngulo = 90.0!
        Me.CancelButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.CancelButton.ForeColorOle = 2105376
        Me.CancelButton.Imagen = My.Resources.Image27
        Me.CancelButton.ImagenDefault = Nothing
        Me.CancelButton.ImagenEscala = 0.75!
        Me.CancelButton.Location = New System.Drawing.Point(313, 8)
        Me.CancelButton.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.CancelButton.Name = "BotonCancelar"
        Me.CancelButton.Pulsado = False
        Me.CancelButton.RadioEsquinas = 16
        Me.CancelButton.Reflejo = False
        Me.CancelButton.ReflejoAlto = 0.333!
        Me.CancelButton.ReflejoAncho = 4.0!
        Me.CancelButton.ReflejoAngulo = 135.0!
        Me.CancelButton.ReflejoOpacidad = 0.5!
        Me.CancelButton.Size = New System.Drawing.Size(263, 83)
        Me.CancelButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CancelButton.SombraTexto = False
        Me.CancelButton.TabIndex = 485
        Me.CancelButton.Text = "CANCELAR Y SALIR"
        Me.CancelButton.TipoBoton = 3
        '
        'PulseHintPanel
        '
        Me.PulseHintPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PulseHintPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.PulseHintPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PulseHintPanel.Controls.Add(Me.PulseHintPictureBox)
        Me.PulseHintPanel.Controls.Add(Me.PulseHintLabel)
        Me.PulseHintPanel.Location = New System.Drawing.Point(12, 8)
        Me.PulseHintPanel.Name = "PanelAvisoPulsarLinea"
        Me.PulseHintPanel.Size = New System.Drawing.Size(276, 83)
        Me.PulseHintPanel.TabIndex = 484
        Me.PulseHintPanel.Visible = False
        '
        'PulseHintPictureBox
        '
        Me.PulseHintPictureBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PulseHintPictureBox.Image = My.Resources.Image31
        Me.PulseHintPictureBox.Location = New System.Drawing.Point(4, 4)
        Me.PulseHintPictureBox.Name = "PictureBox2"
        Me.PulseHintPictureBox.Size = New System.Drawing.Size(54, 72)
        Me.PulseHintPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PulseHintPictureBox.TabIndex = 479
        Me.PulseHintPictureBox.TabStop = False
        '
        'PulseHintLabel
        '
        Me.PulseHintLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PulseHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PulseHintLabel.ForeColor = System.Drawing.Color.Black
        Me.PulseHintLabel.Location = New System.Drawing.Point(64, 4)
        Me.PulseHintLabel.Name = "LabelAvisoModificarLinea"
        Me.PulseHintLabel.Size = New System.Drawing.Size(202, 72)
        Me.PulseHintLabel.TabIndex = 478
        Me.PulseHintLabel.Text = "Pulse sobre una línea del pedido para modificar ingredientes"
        Me.PulseHintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupExitButton
        '
        Me.GroupExitButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupExitButton.BackColor = System.Drawing.Color.Transparent
        Me.GroupExitButton.Borde = True
        Me.GroupExitButton.ColorBorde = System.Drawing.Color.Black
        Me.GroupExitButton.ColorBordeOle = 0
        Me.GroupExitButton.ColorBoton = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.GroupExitButton.ColorBotonOle = 3396351
        Me.GroupExitButton.ColorBotonPulsado = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.GroupExitButton.ColorBotonPulsadoOle = 112895
        Me.GroupExitButton.ColorGradienteAngulo = 90.0!
        Me.GroupExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupExitButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.GroupExitButton.ForeColorOle = 2105376
        Me.GroupExitButton.Imagen = My.Resources.Image28
        Me.GroupExitButton.ImagenDefault = Nothing
        Me.GroupExitButton.ImagenEscala = 0.75!
        Me.GroupExitButton.Location = New System.Drawing.Point(302, 8)
        Me.GroupExitButton.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.GroupExitButton.Name = "BotonSalirGrupo"
        Me.GroupExitButton.Pulsado = False
        Me.GroupExitButton.RadioEsquinas = 16
        Me.GroupExitButton.Reflejo = False
        Me.GroupExitButton.ReflejoAlto = 0.333!
        Me.GroupExitButton.ReflejoAncho = 4.0!
        Me.GroupExitButton.ReflejoAngulo = 135.0!
        Me.GroupExitButton.ReflejoOpacidad = 0.5!
        Me.GroupExitButton.Size = New System.Drawing.Size(176, 83)
        Me.GroupExitButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GroupExitButton.SombraTexto = False
        Me.GroupExitButton.TabIndex = 429
        Me.GroupExitButton.Text = "SALIR"
        Me.GroupExitButton.TipoBoton = 3
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.Borde = True
        Me.AcceptButton.ColorBorde = System.Drawing.Color.Black
        Me.AcceptButton.ColorBordeOle = 0
        Me.AcceptButton.ColorBoton = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.AcceptButton.ColorBotonOle = 3396351
        Me.AcceptButton.ColorBotonPulsado = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.AcceptButton.ColorBotonPulsadoOle = 112895
        Me.AcceptButton.ColorGradienteAngulo = 90.0!
        Me.AcceptButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.AcceptButton.ForeColorOle = 2105376
        Me.AcceptButton.Imagen = My.Resources.Image36
        Me.AcceptButton.ImagenDefault = Nothing
        Me.AcceptButton.ImagenEscala = 0.75!
        Me.AcceptButton.Location = New System.Drawing.Point(589, 8)
        Me.AcceptButton.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.AcceptButton.Name = "BotonAceptar"
        Me.AcceptButton.Pulsado = False
        Me.AcceptButton.RadioEsquinas = 16
        Me.AcceptButton.Reflejo = False
        Me.AcceptButton.ReflejoAlto = 0.333!
        Me.AcceptButton.ReflejoAncho = 4.0!
        Me.AcceptButton.ReflejoAngulo = 135.0!
        Me.AcceptButton.ReflejoOpacidad = 0.5!
        Me.AcceptButton.Size = New System.Drawing.Size(263, 83)
        Me.AcceptButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.AcceptButton.SombraTexto = False
        Me.AcceptButton.TabIndex = 427
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TipoBoton = 3
        '
        'CommandsSidePanel
        '
        Me.CommandsSidePanel.Controls.Add(Me.SupplementInfoPanel)
        Me.CommandsSidePanel.Controls.Add(Me.ScrollUpButton)
        Me.CommandsSidePanel.Controls.Add(Me.CommandGrid)
        Me.CommandsSidePanel.Controls.Add(Me.ScrollDownButton)
        Me.CommandsSidePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CommandsSidePanel.Location = New System.Drawing.Point(865, 73)
        Me.CommandsSidePanel.Name = "Panel1"
        Me.CommandsSidePanel.Size = New System.Drawing.Size(210, 849)
        Me.CommandsSidePanel.TabIndex = 0
        '
        'SupplementInfoPanel
        '
        Me.SupplementInfoPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SupplementInfoPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SupplementInfoPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplementInfoPanel.Controls.Add(Me.SupplementSignLabel)
        Me.SupplementInfoPanel.Controls.Add(Me.SupplementPictureBox)
        Me.SupplementInfoPanel.Controls.Add(Me.SupplementInfoLabel)
        Me.SupplementInfoPanel.Location = New System.Drawing.Point(0, 0)
        Me.SupplementInfoPanel.Name = "PanelInfoEditarSuplementos"
        Me.SupplementInfoPanel.Size = New System.Drawing.Size(210, 55)
        Me.SupplementInfoPanel.TabIndex = 483
        '
        'SupplementSignLabel
        '
        Me.SupplementSignLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SupplementSignLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplementSignLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.SupplementSignLabel.Location = New System.Drawing.Point(42, 4)
        Me.SupplementSignLabel.Name = "Label1"
        Me.SupplementSignLabel.Size = New System.Drawing.Size(9, 44)
        Me.SupplementSignLabel.TabIndex = 480
        Me.SupplementSignLabel.Text = "="
        Me.SupplementSignLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SupplementPictureBox
        '
        Me.SupplementPictureBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SupplementPictureBox.Image = My.Resources.Image31
        Me.SupplementPictureBox.Location = New System.Drawing.Point(4, 4)
        Me.SupplementPictureBox.Name = "PictureBox1"
        Me.SupplementPictureBox.Size = New System.Drawing.Size(38, 44)
        Me.SupplementPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SupplementPictureBox.TabIndex = 479
        Me.SupplementPictureBox.TabStop = False
        '
        'SupplementInfoLabel
        '
        Me.SupplementInfoLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SupplementInfoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplementInfoLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.SupplementInfoLabel.Location = New System.Drawing.Point(58, 4)
        Me.SupplementInfoLabel.Name = "LblInfoEditarSuplementos"
        Me.SupplementInfoLabel.Size = New System.Drawing.Size(141, 44)
        Me.SupplementInfoLabel.TabIndex = 478
        Me.SupplementInfoLabel.Text = "ARTÍCULO MODIFICABLE"
        Me.SupplementInfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ScrollUpButton
        '
        Me.ScrollUpButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScrollUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollUpButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ScrollUpButton.Borde = True
        Me.ScrollUpButton.ColorBorde = System.Drawing.Color.Black
        Me.ScrollUpButton.ColorBordeOle = 0
        Me.ScrollUpButton.ColorBoton = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ScrollUpButton.ColorBotonOle = 3396351
        Me.ScrollUpButton.ColorBotonPulsado = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ScrollUpButton.ColorBotonPulsadoOle = 112895
        Me.ScrollUpButton.ColorGradienteAngulo = 90.0!
        Me.ScrollUpButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollUpButton.ForeColorOle = -2147483630
        Me.ScrollUpButton.Imagen = My.Resources.Image34
        Me.ScrollUpButton.ImagenDefault = Nothing
        Me.ScrollUpButton.ImagenEscala = 1.0!
        Me.ScrollUpButton.Location = New System.Drawing.Point(1, 58)
        Me.ScrollUpButton.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.ScrollUpButton.Name = "BtnScrollArriba"
        Me.ScrollUpButton.Pulsado = False
        Me.ScrollUpButton.RadioEsquinas = 16
        Me.ScrollUpButton.Reflejo = False
        Me.ScrollUpButton.ReflejoAlto = 0.333!
        Me.ScrollUpButton.ReflejoAncho = 4.0!
        Me.ScrollUpButton.ReflejoAngulo = 135.0!
        Me.ScrollUpButton.ReflejoOpacidad = 0.333!
        Me.ScrollUpButton.Size = New System.Drawing.Size(209, 44)
        Me.ScrollUpButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ScrollUpButton.SombraTexto = True
        Me.ScrollUpButton.TabIndex = 476
        Me.ScrollUpButton.TipoBoton = 3
        '
        'CommandGrid
        '
        Me.CommandGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CommandGrid.ArribaAbajo = False
        Me.CommandGrid.AsignarLayoutEdicion = False
        Me.CommandGrid.AsignarLayoutLectura = False
        Me.CommandGrid.BloquearEdicion = False
        Me.CommandGrid.CalcManager = Me.CalcManager
        Me.CommandGrid.DataSource = Me.PackBindingSource
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.CommandGrid.DisplayLayout.AddNewBox.Appearance = Appearance1
        Me.CommandGrid.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance2.ImageBackground = CType(resources.GetObject("Appearance15.ImageBackground"), System.Drawing.Image)
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance2.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.CommandGrid.DisplayLayout.AddNewBox.ButtonAppearance = Appearance2
        Me.CommandGrid.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.CommandGrid.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance3.BackColor = System.Drawing.Color.White
        Me.CommandGrid.DisplayLayout.Appearance = Appearance3
        Me.CommandGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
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
        UltraGridColumn5.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn5.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn5.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn5.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn5.Width = 43
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.Width = 34
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn8.Hidden = True
        Appearance4.FontData.SizeInPoints = 14.0!
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn9.CellAppearance = Appearance4
        Appearance5.FontData.SizeInPoints = 14.0!
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn9.Header.Appearance = Appearance5
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridColumn9.RowLayoutColumnInfo.OriginX = 1
        UltraGridColumn9.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn9.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(384, 33)
        UltraGridColumn9.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn9.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn9.Width = 46
        UltraGridColumn10.Format = "0 x "
        UltraGridColumn10.Header.Caption = "Uds"
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn10.MaskInput = "nn"
        UltraGridColumn10.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn10.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn10.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(75, 33)
        UltraGridColumn10.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn10.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn10.Width = 24
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn11.CellAppearance = Appearance6
        UltraGridColumn11.Format = "#.##"
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.MaskInput = "{double:-3.2}"
        UltraGridColumn11.RowLayoutColumnInfo.LabelInsets.Left = 80
        UltraGridColumn11.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn11.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn11.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(244, 30)
        UltraGridColumn11.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn11.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn11.Width = 26
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.MaskInput = "{double:-10.2}"
        UltraGridColumn12.RowLayoutColumnInfo.OriginX = 3
        UltraGridColumn12.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn12.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(59, 0)
        UltraGridColumn12.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn12.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn12.Width = 66
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn13.CellAppearance = Appearance7
        UltraGridColumn13.Format = "0.00;-0.00;#"
        UltraGridColumn13.Header.VisiblePosition = 14
        UltraGridColumn13.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.Left
        UltraGridColumn13.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn13.RowLayoutColumnInfo.OriginY = 1
        UltraGridColumn13.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(77, 0)
        UltraGridColumn13.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(0, 26)
        UltraGridColumn13.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn13.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn13.Width = 66
        UltraGridColumn14.Header.VisiblePosition = 12
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.Width = 39
        UltraGridColumn15.Header.VisiblePosition = 15
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.VisiblePosition = 13
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.Width = 61
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 19
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 20
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 21
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.Caption = "Precio"
        UltraGridColumn22.Header.VisiblePosition = 18
        UltraGridColumn22.Hidden = True
        UltraGridColumn22.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn22.RowLayoutColumnInfo.OriginY = 1
        UltraGridColumn22.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(180, 45)
        UltraGridColumn22.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn22.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn22.Width = 60
        UltraGridColumn23.Header.Caption = "Dto."
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn23.Hidden = True
        UltraGridColumn23.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn23.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn23.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(61, 0)
        UltraGridColumn23.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn23.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn23.Width = 55
        UltraGridColumn24.Header.Caption = "Total"
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn24.Hidden = True
        UltraGridColumn24.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn24.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn24.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn24.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn24.Width = 66
        UltraGridColumn25.Header.Caption = "Supl."
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn25.Hidden = True
        UltraGridColumn25.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn25.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn25.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(70, 0)
        UltraGridColumn25.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn25.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn25.Width = 66
        UltraGridColumn26.DataType = GetType(System.Drawing.Bitmap)
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn26.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Image
        UltraGridColumn26.Width = 100
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26})
        UltraGridBand1.IndentationGroupByRow = 0
        UltraGridBand1.IndentationGroupByRowExpansionIndicator = 0
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand1.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand1.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand1.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand1.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand1.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand1.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.GroupByRowExpansionStyle = Infragistics.Win.UltraWinGrid.GroupByRowExpansionStyle.Disabled
        UltraGridBand1.Override.GroupByRowInitialExpansionState = Infragistics.Win.UltraWinGrid.GroupByRowInitialExpansionState.Expanded
        UltraGridBand1.UseRowLayout = True
        Me.CommandGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.CommandGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.Navy
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.FontData.Name = "Arial Black"
        Appearance8.ForeColor = System.Drawing.Color.White
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Center
        Me.CommandGrid.DisplayLayout.CaptionAppearance = Appearance8
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Trebuchet MS"
        Appearance9.FontData.SizeInPoints = 10.0!
        Appearance9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance9.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance9.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.CommandGrid.DisplayLayout.GroupByBox.Appearance = Appearance9
        Me.CommandGrid.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.CommandGrid.DisplayLayout.GroupByBox.Hidden = True
        Me.CommandGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.CommandGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.CommandGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.CommandGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.CommandGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.CommandGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.CommandGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.CommandGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.CommandGrid.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.CommandGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.CommandGrid.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance10.FontData.Name = "Trebuchet MS"
        Me.CommandGrid.DisplayLayout.Override.CellAppearance = Appearance10
        Me.CommandGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.CommandGrid.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.CommandGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Trebuchet MS"
        Appearance12.FontData.SizeInPoints = 10.0!
        Me.CommandGrid.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.CommandGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.Color.Silver
        Appearance13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.CommandGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance13
        Me.CommandGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.CommandGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.CommandGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.CommandGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.CommandGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.CommandGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.CommandGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.CommandGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.CommandGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.CommandGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.CommandGrid.Location = New System.Drawing.Point(0, 102)
        Me.CommandGrid.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.CommandGrid.Name = "GridComanda"
        Me.CommandGrid.Size = New System.Drawing.Size(209, 701)
        Me.CommandGrid.TabIndex = 37
        '
        'PackBindingSource
        '
        Me.PackBindingSource.DataMember = "Comandas_Packs"
        Me.PackBindingSource.DataSource = Me.PackDataSet
        '
        'PackDataSet
        '
        Me.PackDataSet.DataSetName = "DsComandas"
        Me.PackDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ScrollDownButton
        '
        Me.ScrollDownButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScrollDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollDownButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ScrollDownButton.Borde = True
        Me.ScrollDownButton.ColorBorde = System.Drawing.Color.Black
        Me.ScrollDownButton.ColorBordeOle = 0
        Me.ScrollDownButton.ColorBoton = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ScrollDownButton.ColorBotonOle = 3396351
        Me.ScrollDownButton.ColorBotonPulsado = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ScrollDownButton.ColorBotonPulsadoOle = 112895
        Me.ScrollDownButton.ColorGradienteAngulo = 90.0!
        Me.ScrollDownButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollDownButton.ForeColorOle = -2147483630
        Me.ScrollDownButton.Imagen = My.Resources.Image32
        Me.ScrollDownButton.ImagenDefault = Nothing
        Me.ScrollDownButton.ImagenEscala = 1.0!
        Me.ScrollDownButton.Location = New System.Drawing.Point(1, 805)
        Me.ScrollDownButton.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.ScrollDownButton.Name = "BtnScrollAbajo"
        Me.ScrollDownButton.Pulsado = False
        Me.ScrollDownButton.RadioEsquinas = 16
        Me.ScrollDownButton.Reflejo = False
        Me.ScrollDownButton.ReflejoAlto = 0.333!
        Me.ScrollDownButton.ReflejoAncho = 4.0!
        Me.ScrollDownButton.ReflejoAngulo = 135.0!
        Me.ScrollDownButton.ReflejoOpacidad = 0.333!
        Me.ScrollDownButton.Size = New System.Drawing.Size(209, 44)
        Me.ScrollDownButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ScrollDownButton.SombraTexto = True
        Me.ScrollDownButton.TabIndex = 481
        Me.ScrollDownButton.TipoBoton = 3
        '
        'GroupsPanel
        '
        Me.GroupsPanel.BackColor = System.Drawing.Color.Transparent
        Me.GroupsPanel.Controls.Add(Me.GroupsFlowPanel)
        Me.GroupsPanel.Controls.Add(Me.ArrowPanel)
        Me.GroupsPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupsPanel.Location = New System.Drawing.Point(0, 70)
        Me.GroupsPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupsPanel.Name = "PanelGrupos"
        Me.GroupsPanel.Size = New System.Drawing.Size(862, 855)
        Me.GroupsPanel.TabIndex = 480
        '
        'GroupsFlowPanel
        '
        Me.GroupsFlowPanel.BackColor = System.Drawing.Color.Transparent
        Me.GroupsFlowPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupsFlowPanel.Location = New System.Drawing.Point(53, 0)
        Me.GroupsFlowPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupsFlowPanel.Name = "FlowLayoutPanelGrupos"
        Me.GroupsFlowPanel.Size = New System.Drawing.Size(809, 855)
        Me.GroupsFlowPanel.TabIndex = 0
        '
        'ArrowPanel
        '
        Me.ArrowPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArrowPanel.Controls.Add(Me.GroupsScrollButton)
        Me.ArrowPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.ArrowPanel.Location = New System.Drawing.Point(0, 0)
        Me.ArrowPanel.Name = "PanelFlecha"
        Me.ArrowPanel.Size = New System.Drawing.Size(53, 855)
        Me.ArrowPanel.TabIndex = 1
        '
        'GroupsScrollButton
        '
        Me.GroupsScrollButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupsScrollButton.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GroupsScrollButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupsScrollButton.ForeColorOle = -2147483630
        Me.GroupsScrollButton.Imagen = My.Resources.Image13
        Me.GroupsScrollButton.ImagenEscala = 0.75!
        Me.GroupsScrollButton.Location = New System.Drawing.Point(0, 0)
        Me.GroupsScrollButton.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupsScrollButton.Name = "ScrollGrupos"
        Me.GroupsScrollButton.RutaImagen = Nothing
        Me.GroupsScrollButton.Size = New System.Drawing.Size(55, 853)
        Me.GroupsScrollButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GroupsScrollButton.TabIndex = 0
        '
        'ModifyHintLabel
        '
        Me.ModifyHintLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ModifyHintLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModifyHintLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ModifyHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ModifyHintLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ModifyHintLabel.Location = New System.Drawing.Point(866, 4)
        Me.ModifyHintLabel.Margin = New System.Windows.Forms.Padding(4)
        Me.ModifyHintLabel.Name = "LblInfoModificarComanda"
        Me.ModifyHintLabel.Size = New System.Drawing.Size(208, 62)
        Me.ModifyHintLabel.TabIndex = 482
        Me.ModifyHintLabel.Text = "PARA MODIFICAR UN ELEMENTO DEL PEDIDO PULSE SOBRE LA LÍNEA DE LA COMANDA"
        Me.ModifyHintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TitleLabel
        '
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(3, 0)
        Me.TitleLabel.Name = "LabelTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(856, 70)
        Me.TitleLabel.TabIndex = 479
        Me.TitleLabel.Text = "Label1"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainLayoutPanel
        '
        Me.MainLayoutPanel.ColumnCount = 2
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.MainLayoutPanel.Controls.Add(Me.TotalLabel, 1, 2)
        Me.MainLayoutPanel.Controls.Add(Me.TitleLabel, 0, 0)
        Me.MainLayoutPanel.Controls.Add(Me.ModifyHintLabel, 1, 0)
        Me.MainLayoutPanel.Controls.Add(Me.GroupsPanel, 0, 1)
        Me.MainLayoutPanel.Controls.Add(Me.CommandsSidePanel, 1, 1)
        Me.MainLayoutPanel.Controls.Add(Me.BottomButtonPanel, 0, 2)
        Me.MainLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainLayoutPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.MainLayoutPanel.Name = "TableLayoutPanel1"
        Me.MainLayoutPanel.RowCount = 3
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.MainLayoutPanel.Size = New System.Drawing.Size(1078, 1022)
        Me.MainLayoutPanel.TabIndex = 474
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalLabel.ColorBorde = System.Drawing.Color.MidnightBlue
        Me.TotalLabel.ColorBordeOle = 7346457
        Me.TotalLabel.ColorInterior = System.Drawing.Color.AliceBlue
        Me.TotalLabel.ColorInteriorOle = 16775408
        Me.TotalLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalLabel.ForeColorOle = 12582912
        Me.TotalLabel.Location = New System.Drawing.Point(864, 927)
        Me.TotalLabel.Margin = New System.Windows.Forms.Padding(2)
        Me.TotalLabel.Name = "LabelTotal"
        Me.TotalLabel.RadioEsquinas = 16
        Me.TotalLabel.Size = New System.Drawing.Size(212, 93)
        Me.TotalLabel.TabIndex = 478
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalLabel.Value = New Decimal(New Integer() {3450, 0, 0, 131072})
        Me.TotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.TotalLabel.VerMoneda = True
        '
        'SupplementBindingSource
        '
        Me.SupplementBindingSource.DataMember = "Comandas_Suplementos"
        Me.SupplementBindingSource.DataSource = Me.PackDataSet
        '
        'LineOptionsGrid
        '
        Me.LineOptionsGrid.AutoSize = True
        Me.LineOptionsGrid.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LineOptionsGrid.BackColor = System.Drawing.Color.Transparent
        Me.LineOptionsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineOptionsGrid.Location = New System.Drawing.Point(89, 14)
        Me.LineOptionsGrid.Margin = New System.Windows.Forms.Padding(0)
        Me.LineOptionsGrid.Name = "OpcionesLineaGrid"
        Me.LineOptionsGrid.RadioEsquinas = 20
        Me.LineOptionsGrid.Size = New System.Drawing.Size(642, 116)
        Me.LineOptionsGrid.TabIndex = 476
        Me.LineOptionsGrid.TextoAyadir = "Añadir"
        Me.LineOptionsGrid.TextoBorrar = "Borrar"
        Me.LineOptionsGrid.TextoCerrar = "Cerrar"
        Me.LineOptionsGrid.TextoModificar = "Modificar"
        Me.LineOptionsGrid.TextoQuitar = "Quitar"
        Me.LineOptionsGrid.Visible = False
        '
        'PackVendingForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1078, 1022)
        Me.ControlBox = False
        Me.Controls.Add(Me.LineOptionsGrid)
        Me.Controls.Add(Me.MainLayoutPanel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1920, 1920)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1078, 868)
        Me.Name = "FormPackVending"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.CalcManager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomButtonPanel.ResumeLayout(False)
        Me.PulseHintPanel.ResumeLayout(False)
        CType(Me.PulseHintPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CommandsSidePanel.ResumeLayout(False)
        Me.SupplementInfoPanel.ResumeLayout(False)
        CType(Me.SupplementPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PackBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PackDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupsPanel.ResumeLayout(False)
        Me.ArrowPanel.ResumeLayout(False)
        Me.MainLayoutPanel.ResumeLayout(False)
        CType(Me.SupplementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PackDataSet As CapaDatos.DsComandas
    Friend WithEvents PackBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SupplementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LineOptionsGrid As CapaUtil.OpcionesLineaGridVending
    Friend WithEvents CalcManager As Infragistics.Win.UltraWinCalcManager.UltraCalcManager
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
#End Region

End Class
