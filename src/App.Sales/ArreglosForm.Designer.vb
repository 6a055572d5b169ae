Imports Infragistics.Win

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ArreglosForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Modistas_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ArreglosForm))
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Arreglos_Lineas", -1)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Manual")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.EstadoLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CodigoClienteCaptionLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CodigoCaptionLabel = New System.Windows.Forms.Label()
        Me.PasarComandaButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintClienteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SearchButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NewArrangementButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintModistaButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SalirButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GrabarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.OnScreenKeyboard = New CapaUtil.zTecladoTactil()
        Me.TecladoTextBox = New System.Windows.Forms.TextBox()
        Me.OrderDataPanel = New System.Windows.Forms.Panel()
        Me.EntregadoClienteLabel = New System.Windows.Forms.Label()
        Me.RecogidoModistaLabel = New System.Windows.Forms.Label()
        Me.LblEstado1 = New System.Windows.Forms.Label()
        Me.CodigoClienteLabel = New CapaUtil.TellaNoLabelFormat()
        Me.OrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArreglos = New CapaDatos.DsArreglos()
        Me.ModistaLabel = New CapaUtil.TellaNoLabelFormat()
        Me.BtnNombreCliente = New CapaUtil.TellaNoBotonClick()
        Me.LblNombreCliente = New System.Windows.Forms.Label()
        Me.FechaEntregaLabel = New CapaUtil.TellaNoLabelFormat()
        Me.BtnFechaEntrega = New CapaUtil.TellaNoBotonClick()
        Me.FechaLabel = New CapaUtil.TellaNoLabelFormat()
        Me.CodigoClienteButton = New CapaUtil.TellaNoBotonClick()
        Me.ModistaButton = New CapaUtil.TellaNoBotonClick()
        Me.LblNombreModista = New System.Windows.Forms.Label()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.KeyboardPanel = New System.Windows.Forms.Panel()
        Me.ArticleGridPanel = New System.Windows.Forms.Panel()
        Me.ScrollPlusDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollPlusEndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollPlusStartButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollPlusUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArticlesGrid = New CapaUtil.TellaNoGrid()
        Me.ModistaLinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModistasDataSet = New CapaDatos.DsModistas()
        Me.LinesPanel = New System.Windows.Forms.Panel()
        Me.ObservacionesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrecioButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DescripcionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AnularLineaButton = New CapaUtil.TellaNoBotonClick()
        Me.ScrollLinesRightButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollLinesLeftButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TotalPanel = New System.Windows.Forms.Panel()
        Me.TotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ScrollLinesDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollLinesStartButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollLinesEndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollLinesUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LinesGrid = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.OrderDataPanel.SuspendLayout()
        CType(Me.OrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArreglos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KeyboardPanel.SuspendLayout()
        Me.ArticleGridPanel.SuspendLayout()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModistaLinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModistasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LinesPanel.SuspendLayout()
        Me.TotalPanel.SuspendLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.PasarComandaButton)
        Me.PanelPie.Controls.Add(Me.PrintClienteButton)
        Me.PanelPie.Controls.Add(Me.GrabarButton)
        Me.PanelPie.Controls.Add(Me.SearchButton)
        Me.PanelPie.Controls.Add(Me.SalirButton)
        Me.PanelPie.Controls.Add(Me.NewArrangementButton)
        Me.PanelPie.Controls.Add(Me.PrintModistaButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 563)
        Me.PanelPie.Size = New System.Drawing.Size(1014, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.LinesPanel)
        Me.PanelPpal.Controls.Add(Me.ArticleGridPanel)
        Me.PanelPpal.Controls.Add(Me.KeyboardPanel)
        Me.PanelPpal.Controls.Add(Me.OrderDataPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1014, 632)
        Me.PanelPpal.Controls.SetChildIndex(Me.OrderDataPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ArticleGridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LinesPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'EstadoLabel
        '
        Me.EstadoLabel.AutoSize = True
        Me.EstadoLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstadoLabel.Location = New System.Drawing.Point(8, 203)
        Me.EstadoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EstadoLabel.Name = "Label5"
        Me.EstadoLabel.Size = New System.Drawing.Size(50, 16)
        Me.EstadoLabel.TabIndex = 79
        Me.EstadoLabel.Text = "Estado"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 166)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "Fecha Entrega"
        '
        'CodigoClienteCaptionLabel
        '
        Me.CodigoClienteCaptionLabel.AutoSize = True
        Me.CodigoClienteCaptionLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoClienteCaptionLabel.Location = New System.Drawing.Point(8, 92)
        Me.CodigoClienteCaptionLabel.Name = "CodClienteLabel"
        Me.CodigoClienteCaptionLabel.Size = New System.Drawing.Size(102, 16)
        Me.CodigoClienteCaptionLabel.TabIndex = 70
        Me.CodigoClienteCaptionLabel.Text = "Código Cliente"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 129)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 16)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Cliente"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 55)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 16)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Modista"
        '
        'CodigoCaptionLabel
        '
        Me.CodigoCaptionLabel.AutoSize = True
        Me.CodigoCaptionLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoCaptionLabel.Location = New System.Drawing.Point(8, 18)
        Me.CodigoCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CodigoCaptionLabel.Name = "CodigoLabel"
        Me.CodigoCaptionLabel.Size = New System.Drawing.Size(53, 16)
        Me.CodigoCaptionLabel.TabIndex = 24
        Me.CodigoCaptionLabel.Text = "Código"
        '
        'PasarComandaButton
        '
        Me.PasarComandaButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PasarComandaButton.Appearance = appearance1
        Me.PasarComandaButton.BackColor = System.Drawing.Color.Transparent
        Me.PasarComandaButton.ConHover = True
        Me.PasarComandaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PasarComandaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasarComandaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.PasarComandaButton.Image = Nothing
        Me.PasarComandaButton.Location = New System.Drawing.Point(743, 13)
        Me.PasarComandaButton.Name = "BtnPasarComanda"
        Me.PasarComandaButton.PressedAppearance = appearance1
        Me.PasarComandaButton.Size = New System.Drawing.Size(120, 40)
        Me.PasarComandaButton.TabIndex = 61
        Me.PasarComandaButton.Text = "Pasar a Comanda"
        Me.PasarComandaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PasarComandaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'PrintClienteButton
        '
        Me.PrintClienteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrintClienteButton.Appearance = appearance2
        Me.PrintClienteButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintClienteButton.ConHover = True
        Me.PrintClienteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintClienteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintClienteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.PrintClienteButton.Image = Nothing
        Me.PrintClienteButton.Location = New System.Drawing.Point(425, 13)
        Me.PrintClienteButton.Name = "BtnImprimirCliente"
        Me.PrintClienteButton.PressedAppearance = appearance2
        Me.PrintClienteButton.Size = New System.Drawing.Size(139, 40)
        Me.PrintClienteButton.TabIndex = 60
        Me.PrintClienteButton.Text = "Imprimir para Cliente"
        Me.PrintClienteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintClienteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'SearchButton
        '
        Me.SearchButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchButton.Appearance = appearance3
        Me.SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchButton.ConHover = True
        Me.SearchButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.SearchButton.Image = Nothing
        Me.SearchButton.Location = New System.Drawing.Point(275, 13)
        Me.SearchButton.Name = "BtnConsultar"
        Me.SearchButton.PressedAppearance = appearance3
        Me.SearchButton.Size = New System.Drawing.Size(115, 40)
        Me.SearchButton.TabIndex = 59
        Me.SearchButton.Text = "Cargar Arreglo"
        Me.SearchButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'NewArrangementButton
        '
        Me.NewArrangementButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NewArrangementButton.Appearance = appearance4
        Me.NewArrangementButton.BackColor = System.Drawing.Color.Transparent
        Me.NewArrangementButton.ConHover = True
        Me.NewArrangementButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NewArrangementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewArrangementButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.NewArrangementButton.Image = Nothing
        Me.NewArrangementButton.Location = New System.Drawing.Point(13, 13)
        Me.NewArrangementButton.Name = "BtnNuevo"
        Me.NewArrangementButton.PressedAppearance = appearance4
        Me.NewArrangementButton.Size = New System.Drawing.Size(115, 40)
        Me.NewArrangementButton.TabIndex = 58
        Me.NewArrangementButton.Text = "Nuevo Arreglo"
        Me.NewArrangementButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NewArrangementButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'PrintModistaButton
        '
        Me.PrintModistaButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrintModistaButton.Appearance = appearance5
        Me.PrintModistaButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintModistaButton.ConHover = True
        Me.PrintModistaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintModistaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintModistaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.PrintModistaButton.Image = Nothing
        Me.PrintModistaButton.Location = New System.Drawing.Point(574, 13)
        Me.PrintModistaButton.Name = "BtnImprimirModista"
        Me.PrintModistaButton.PressedAppearance = appearance5
        Me.PrintModistaButton.Size = New System.Drawing.Size(139, 40)
        Me.PrintModistaButton.TabIndex = 57
        Me.PrintModistaButton.Text = "Imprimir para Modista"
        Me.PrintModistaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintModistaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'SalirButton
        '
        Me.SalirButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SalirButton.Appearance = appearance6
        Me.SalirButton.BackColor = System.Drawing.Color.Transparent
        Me.SalirButton.ConHover = True
        Me.SalirButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SalirButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SALIR
        Me.SalirButton.Image = Nothing
        Me.SalirButton.Location = New System.Drawing.Point(880, 13)
        Me.SalirButton.Name = "BtnSalir"
        Me.SalirButton.PressedAppearance = appearance6
        Me.SalirButton.Size = New System.Drawing.Size(120, 40)
        Me.SalirButton.TabIndex = 56
        Me.SalirButton.Text = "Salir"
        Me.SalirButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SalirButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'GrabarButton
        '
        Me.GrabarButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrabarButton.Appearance = appearance7
        Me.GrabarButton.BackColor = System.Drawing.Color.Transparent
        Me.GrabarButton.ConHover = True
        Me.GrabarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GrabarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrabarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.GrabarButton.Image = Nothing
        Me.GrabarButton.Location = New System.Drawing.Point(143, 13)
        Me.GrabarButton.Name = "BtnGrabar"
        Me.GrabarButton.PressedAppearance = appearance7
        Me.GrabarButton.Size = New System.Drawing.Size(115, 40)
        Me.GrabarButton.TabIndex = 55
        Me.GrabarButton.Text = "Grabar"
        Me.GrabarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GrabarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'OnScreenKeyboard
        '
        Me.OnScreenKeyboard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OnScreenKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.OnScreenKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OnScreenKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnScreenKeyboard.Location = New System.Drawing.Point(6, 31)
        Me.OnScreenKeyboard.Name = "Teclado"
        Me.OnScreenKeyboard.Size = New System.Drawing.Size(674, 227)
        Me.OnScreenKeyboard.TabIndex = 77
        Me.OnScreenKeyboard.TabStop = False
        Me.OnScreenKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.OnScreenKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.OnScreenKeyboard.zControlTexto = Me.TecladoTextBox
        Me.OnScreenKeyboard.zCursores = True
        Me.OnScreenKeyboard.zEntradaTexto = False
        Me.OnScreenKeyboard.zEnviarPulsacionToParentOwner = False
        Me.OnScreenKeyboard.zPosicionFija = True
        Me.OnScreenKeyboard.zTitulo = "Descripción Teclado"
        Me.OnScreenKeyboard.zVisualizarTitulo = False
        '
        'TecladoTextBox
        '
        Me.TecladoTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TecladoTextBox.BackColor = System.Drawing.Color.Black
        Me.TecladoTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TecladoTextBox.ForeColor = System.Drawing.Color.White
        Me.TecladoTextBox.Location = New System.Drawing.Point(5, 5)
        Me.TecladoTextBox.MaxLength = 256
        Me.TecladoTextBox.Name = "TxtTeclado"
        Me.TecladoTextBox.Size = New System.Drawing.Size(675, 25)
        Me.TecladoTextBox.TabIndex = 78
        '
        'OrderDataPanel
        '
        Me.OrderDataPanel.BackColor = System.Drawing.Color.White
        Me.OrderDataPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrderDataPanel.Controls.Add(Me.EntregadoClienteLabel)
        Me.OrderDataPanel.Controls.Add(Me.RecogidoModistaLabel)
        Me.OrderDataPanel.Controls.Add(Me.LblEstado1)
        Me.OrderDataPanel.Controls.Add(Me.CodigoClienteLabel)
        Me.OrderDataPanel.Controls.Add(Me.ModistaLabel)
        Me.OrderDataPanel.Controls.Add(Me.BtnNombreCliente)
        Me.OrderDataPanel.Controls.Add(Me.LblNombreCliente)
        Me.OrderDataPanel.Controls.Add(Me.FechaEntregaLabel)
        Me.OrderDataPanel.Controls.Add(Me.EstadoLabel)
        Me.OrderDataPanel.Controls.Add(Me.BtnFechaEntrega)
        Me.OrderDataPanel.Controls.Add(Me.Label4)
        Me.OrderDataPanel.Controls.Add(Me.FechaLabel)
        Me.OrderDataPanel.Controls.Add(Me.CodigoClienteButton)
        Me.OrderDataPanel.Controls.Add(Me.CodigoClienteCaptionLabel)
        Me.OrderDataPanel.Controls.Add(Me.Label3)
        Me.OrderDataPanel.Controls.Add(Me.ModistaButton)
        Me.OrderDataPanel.Controls.Add(Me.LblNombreModista)
        Me.OrderDataPanel.Controls.Add(Me.Label2)
        Me.OrderDataPanel.Controls.Add(Me.CodeLabel)
        Me.OrderDataPanel.Controls.Add(Me.CodigoCaptionLabel)
        Me.OrderDataPanel.Location = New System.Drawing.Point(8, 6)
        Me.OrderDataPanel.Name = "Panel1"
        Me.OrderDataPanel.Size = New System.Drawing.Size(382, 279)
        Me.OrderDataPanel.TabIndex = 78
        '
        'EntregadoClienteLabel
        '
        Me.EntregadoClienteLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EntregadoClienteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EntregadoClienteLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntregadoClienteLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EntregadoClienteLabel.Location = New System.Drawing.Point(80, 244)
        Me.EntregadoClienteLabel.Name = "LblEstado3"
        Me.EntregadoClienteLabel.Size = New System.Drawing.Size(191, 23)
        Me.EntregadoClienteLabel.TabIndex = 90
        Me.EntregadoClienteLabel.Text = "Entregado al Cliente"
        Me.EntregadoClienteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RecogidoModistaLabel
        '
        Me.RecogidoModistaLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RecogidoModistaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecogidoModistaLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecogidoModistaLabel.ForeColor = System.Drawing.Color.Green
        Me.RecogidoModistaLabel.Location = New System.Drawing.Point(80, 222)
        Me.RecogidoModistaLabel.Name = "LblEstado2"
        Me.RecogidoModistaLabel.Size = New System.Drawing.Size(191, 23)
        Me.RecogidoModistaLabel.TabIndex = 89
        Me.RecogidoModistaLabel.Text = "Recogido de la Modista"
        Me.RecogidoModistaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblEstado1
        '
        Me.LblEstado1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblEstado1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEstado1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEstado1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LblEstado1.Location = New System.Drawing.Point(80, 200)
        Me.LblEstado1.Name = "LblEstado1"
        Me.LblEstado1.Size = New System.Drawing.Size(191, 23)
        Me.LblEstado1.TabIndex = 88
        Me.LblEstado1.Text = "Entregado a la Modista"
        Me.LblEstado1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CodigoClienteLabel
        '
        Me.CodigoClienteLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodigoClienteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodigoClienteLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderBindingSource, "Codigo_Cliente", True))
        Me.CodigoClienteLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoClienteLabel.Location = New System.Drawing.Point(131, 89)
        Me.CodigoClienteLabel.Name = "LblCodigoCliente"
        Me.CodigoClienteLabel.Size = New System.Drawing.Size(67, 23)
        Me.CodigoClienteLabel.TabIndex = 87
        Me.CodigoClienteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CodigoClienteLabel.Value = Nothing
        Me.CodigoClienteLabel.VerCeros = False
        Me.CodigoClienteLabel.VerDecimales2 = 0
        Me.CodigoClienteLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'OrderBindingSource
        '
        Me.OrderBindingSource.DataMember = "Arreglos"
        Me.OrderBindingSource.DataSource = Me.DsArreglos
        '
        'DsArreglos
        '
        Me.DsArreglos.DataSetName = "DsArreglos"
        Me.DsArreglos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ModistaLabel
        '
        Me.ModistaLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ModistaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModistaLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderBindingSource, "Modista", True))
        Me.ModistaLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModistaLabel.Location = New System.Drawing.Point(80, 52)
        Me.ModistaLabel.Name = "LblModista"
        Me.ModistaLabel.Size = New System.Drawing.Size(45, 23)
        Me.ModistaLabel.TabIndex = 86
        Me.ModistaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ModistaLabel.Value = Nothing
        Me.ModistaLabel.VerCeros = False
        Me.ModistaLabel.VerDecimales2 = 0
        Me.ModistaLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'BtnNombreCliente
        '
        Me.BtnNombreCliente.BackColor = System.Drawing.Color.Transparent
        Me.BtnNombreCliente.CausesValidation = False
        Me.BtnNombreCliente.Enabled = False
        Me.BtnNombreCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNombreCliente.Location = New System.Drawing.Point(324, 125)
        Me.BtnNombreCliente.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnNombreCliente.Name = "BtnNombreCliente"
        Me.BtnNombreCliente.Size = New System.Drawing.Size(41, 23)
        Me.BtnNombreCliente.TabIndex = 85
        Me.BtnNombreCliente.TabStop = False
        Me.BtnNombreCliente.Text = ". . ."
        Me.BtnNombreCliente.UseVisualStyleBackColor = False
        '
        'LblNombreCliente
        '
        Me.LblNombreCliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblNombreCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNombreCliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderBindingSource, "Nombre_Cliente", True))
        Me.LblNombreCliente.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombreCliente.Location = New System.Drawing.Point(80, 125)
        Me.LblNombreCliente.Name = "LblNombreCliente"
        Me.LblNombreCliente.Size = New System.Drawing.Size(239, 23)
        Me.LblNombreCliente.TabIndex = 84
        Me.LblNombreCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FechaEntregaLabel
        '
        Me.FechaEntregaLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaEntregaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaEntregaLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderBindingSource, "Fecha_Entrega", True))
        Me.FechaEntregaLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaEntregaLabel.Location = New System.Drawing.Point(124, 163)
        Me.FechaEntregaLabel.Name = "LblFechaEntrega"
        Me.FechaEntregaLabel.Size = New System.Drawing.Size(100, 23)
        Me.FechaEntregaLabel.TabIndex = 82
        Me.FechaEntregaLabel.Value = Nothing
        Me.FechaEntregaLabel.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'BtnFechaEntrega
        '
        Me.BtnFechaEntrega.BackColor = System.Drawing.Color.Transparent
        Me.BtnFechaEntrega.CausesValidation = False
        Me.BtnFechaEntrega.Enabled = False
        Me.BtnFechaEntrega.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFechaEntrega.Location = New System.Drawing.Point(230, 163)
        Me.BtnFechaEntrega.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnFechaEntrega.Name = "BtnFechaEntrega"
        Me.BtnFechaEntrega.Size = New System.Drawing.Size(41, 23)
        Me.BtnFechaEntrega.TabIndex = 78
        Me.BtnFechaEntrega.TabStop = False
        Me.BtnFechaEntrega.Text = ". . ."
        Me.BtnFechaEntrega.UseVisualStyleBackColor = False
        '
        'FechaLabel
        '
        Me.FechaLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderBindingSource, "Fecha", True))
        Me.FechaLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaLabel.Location = New System.Drawing.Point(265, 14)
        Me.FechaLabel.Name = "LblFecha"
        Me.FechaLabel.Size = New System.Drawing.Size(100, 23)
        Me.FechaLabel.TabIndex = 75
        Me.FechaLabel.Value = Nothing
        Me.FechaLabel.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'CodigoClienteButton
        '
        Me.CodigoClienteButton.BackColor = System.Drawing.Color.Transparent
        Me.CodigoClienteButton.CausesValidation = False
        Me.CodigoClienteButton.Enabled = False
        Me.CodigoClienteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoClienteButton.Location = New System.Drawing.Point(204, 89)
        Me.CodigoClienteButton.Margin = New System.Windows.Forms.Padding(4)
        Me.CodigoClienteButton.Name = "BtnCodigoCliente"
        Me.CodigoClienteButton.Size = New System.Drawing.Size(41, 23)
        Me.CodigoClienteButton.TabIndex = 72
        Me.CodigoClienteButton.TabStop = False
        Me.CodigoClienteButton.Text = ". . ."
        Me.CodigoClienteButton.UseVisualStyleBackColor = False
        '
        'ModistaButton
        '
        Me.ModistaButton.BackColor = System.Drawing.Color.Transparent
        Me.ModistaButton.CausesValidation = False
        Me.ModistaButton.Enabled = False
        Me.ModistaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModistaButton.Location = New System.Drawing.Point(131, 52)
        Me.ModistaButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ModistaButton.Name = "BtnModista"
        Me.ModistaButton.Size = New System.Drawing.Size(41, 23)
        Me.ModistaButton.TabIndex = 55
        Me.ModistaButton.TabStop = False
        Me.ModistaButton.Text = ". . ."
        Me.ModistaButton.UseVisualStyleBackColor = False
        '
        'LblNombreModista
        '
        Me.LblNombreModista.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblNombreModista.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNombreModista.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombreModista.Location = New System.Drawing.Point(178, 52)
        Me.LblNombreModista.Name = "LblNombreModista"
        Me.LblNombreModista.Size = New System.Drawing.Size(187, 23)
        Me.LblNombreModista.TabIndex = 56
        Me.LblNombreModista.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CodeLabel
        '
        Me.CodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderBindingSource, "Codigo", True))
        Me.CodeLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(80, 14)
        Me.CodeLabel.Name = "LblCodigo"
        Me.CodeLabel.Size = New System.Drawing.Size(67, 23)
        Me.CodeLabel.TabIndex = 25
        Me.CodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.BackColor = System.Drawing.Color.White
        Me.KeyboardPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeyboardPanel.Controls.Add(Me.TecladoTextBox)
        Me.KeyboardPanel.Controls.Add(Me.OnScreenKeyboard)
        Me.KeyboardPanel.Location = New System.Drawing.Point(8, 291)
        Me.KeyboardPanel.Name = "Panel2"
        Me.KeyboardPanel.Size = New System.Drawing.Size(688, 265)
        Me.KeyboardPanel.TabIndex = 79
        '
        'ArticleGridPanel
        '
        Me.ArticleGridPanel.BackColor = System.Drawing.Color.White
        Me.ArticleGridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleGridPanel.Controls.Add(Me.ScrollPlusDownButton)
        Me.ArticleGridPanel.Controls.Add(Me.ScrollPlusEndButton)
        Me.ArticleGridPanel.Controls.Add(Me.ScrollPlusStartButton)
        Me.ArticleGridPanel.Controls.Add(Me.ScrollPlusUpButton)
        Me.ArticleGridPanel.Controls.Add(Me.ArticlesGrid)
        Me.ArticleGridPanel.Location = New System.Drawing.Point(702, 291)
        Me.ArticleGridPanel.Name = "Panel3"
        Me.ArticleGridPanel.Size = New System.Drawing.Size(304, 265)
        Me.ArticleGridPanel.TabIndex = 80
        '
        'ScrollPlusDownButton
        '
        Me.ScrollPlusDownButton.Appearance = appearance8
        Me.ScrollPlusDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollPlusDownButton.ConHover = True
        Me.ScrollPlusDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollPlusDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ScrollPlusDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollPlusDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ScrollPlusDownButton.Image = Nothing
        Me.ScrollPlusDownButton.Location = New System.Drawing.Point(253, 171)
        Me.ScrollPlusDownButton.Name = "ScrollPlusDown"
        Me.ScrollPlusDownButton.PressedAppearance = appearance8
        Me.ScrollPlusDownButton.Size = New System.Drawing.Size(41, 39)
        Me.ScrollPlusDownButton.TabIndex = 79
        Me.ScrollPlusDownButton.Text = Nothing
        Me.ScrollPlusDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollPlusDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ScrollPlusEndButton
        '
        Me.ScrollPlusEndButton.Appearance = appearance9
        Me.ScrollPlusEndButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollPlusEndButton.ConHover = True
        Me.ScrollPlusEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollPlusEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ScrollPlusEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollPlusEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.ScrollPlusEndButton.Image = Nothing
        Me.ScrollPlusEndButton.Location = New System.Drawing.Point(253, 214)
        Me.ScrollPlusEndButton.Name = "ScrollPlusFin"
        Me.ScrollPlusEndButton.PressedAppearance = appearance9
        Me.ScrollPlusEndButton.Size = New System.Drawing.Size(41, 39)
        Me.ScrollPlusEndButton.TabIndex = 78
        Me.ScrollPlusEndButton.Text = Nothing
        Me.ScrollPlusEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollPlusEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'ScrollPlusStartButton
        '
        Me.ScrollPlusStartButton.Appearance = appearance10
        Me.ScrollPlusStartButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollPlusStartButton.ConHover = True
        Me.ScrollPlusStartButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollPlusStartButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ScrollPlusStartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollPlusStartButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.ScrollPlusStartButton.Image = Nothing
        Me.ScrollPlusStartButton.Location = New System.Drawing.Point(253, 10)
        Me.ScrollPlusStartButton.Name = "ScrollPlusIni"
        Me.ScrollPlusStartButton.PressedAppearance = appearance10
        Me.ScrollPlusStartButton.Size = New System.Drawing.Size(41, 39)
        Me.ScrollPlusStartButton.TabIndex = 76
        Me.ScrollPlusStartButton.Text = Nothing
        Me.ScrollPlusStartButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollPlusStartButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'ScrollPlusUpButton
        '
        Me.ScrollPlusUpButton.Appearance = appearance11
        Me.ScrollPlusUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollPlusUpButton.ConHover = True
        Me.ScrollPlusUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollPlusUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ScrollPlusUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollPlusUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.ScrollPlusUpButton.Image = Nothing
        Me.ScrollPlusUpButton.Location = New System.Drawing.Point(253, 53)
        Me.ScrollPlusUpButton.Name = "ScrollPlusUp"
        Me.ScrollPlusUpButton.PressedAppearance = appearance11
        Me.ScrollPlusUpButton.Size = New System.Drawing.Size(41, 39)
        Me.ScrollPlusUpButton.TabIndex = 77
        Me.ScrollPlusUpButton.Text = Nothing
        Me.ScrollPlusUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollPlusUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'ArticlesGrid
        '
        Me.ArticlesGrid.ArribaAbajo = False
        Me.ArticlesGrid.AsignarLayoutEdicion = False
        Me.ArticlesGrid.AsignarLayoutLectura = True
        Me.ArticlesGrid.BloquearEdicion = False
        Me.ArticlesGrid.DataSource = Me.ModistaLinesBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        appearance12.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn4.CellAppearance = appearance12
        appearance13.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn4.Header.Appearance = appearance13
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 60
        appearance14.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn5.CellAppearance = appearance14
        appearance15.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn5.Header.Appearance = appearance15
        UltraGridColumn5.Header.Caption = "Descripción"
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.Width = 176
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ArticlesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        appearance16.BackColor = System.Drawing.Color.Lavender
        appearance16.BackColor2 = System.Drawing.Color.SlateGray
        appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance16.FontData.BoldAsString = "True"
        appearance16.FontData.Name = "Arial"
        appearance16.FontData.SizeInPoints = 9.0!
        appearance16.ForeColor = System.Drawing.Color.Black
        appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.HeaderAppearance = appearance16
        Me.ArticlesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        appearance17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ArticlesGrid.DisplayLayout.Override.RowAlternateAppearance = appearance17
        appearance18.BackColor = System.Drawing.Color.Lavender
        appearance18.ForeColor = System.Drawing.Color.Black
        Me.ArticlesGrid.DisplayLayout.Override.RowAppearance = appearance18
        appearance19.BackColor = System.Drawing.Color.Lavender
        Me.ArticlesGrid.DisplayLayout.Override.RowSelectorAppearance = appearance19
        Me.ArticlesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        appearance20.BackColor = System.Drawing.Color.SlateGray
        appearance20.FontData.BoldAsString = "True"
        appearance20.FontData.Name = "Arial"
        appearance20.FontData.SizeInPoints = 9.0!
        appearance20.ForeColor = System.Drawing.Color.White
        Me.ArticlesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = appearance20
        Me.ArticlesGrid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticlesGrid.Location = New System.Drawing.Point(10, 10)
        Me.ArticlesGrid.Name = "GridArticulos"
        Me.ArticlesGrid.Size = New System.Drawing.Size(238, 243)
        Me.ArticlesGrid.TabIndex = 0
        '
        'ModistaLinesBindingSource
        '
        Me.ModistaLinesBindingSource.DataMember = "Modistas_Lineas"
        Me.ModistaLinesBindingSource.DataSource = Me.ModistasDataSet
        '
        'ModistasDataSet
        '
        Me.ModistasDataSet.DataSetName = "DsModistas"
        Me.ModistasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LinesPanel
        '
        Me.LinesPanel.BackColor = System.Drawing.Color.White
        Me.LinesPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinesPanel.Controls.Add(Me.ObservacionesButton)
        Me.LinesPanel.Controls.Add(Me.PrecioButton)
        Me.LinesPanel.Controls.Add(Me.DescripcionButton)
        Me.LinesPanel.Controls.Add(Me.AnularLineaButton)
        Me.LinesPanel.Controls.Add(Me.ScrollLinesRightButton)
        Me.LinesPanel.Controls.Add(Me.ScrollLinesLeftButton)
        Me.LinesPanel.Controls.Add(Me.TotalPanel)
        Me.LinesPanel.Controls.Add(Me.ScrollLinesDownButton)
        Me.LinesPanel.Controls.Add(Me.ScrollLinesStartButton)
        Me.LinesPanel.Controls.Add(Me.ScrollLinesEndButton)
        Me.LinesPanel.Controls.Add(Me.ScrollLinesUpButton)
        Me.LinesPanel.Controls.Add(Me.LinesGrid)
        Me.LinesPanel.Location = New System.Drawing.Point(396, 6)
        Me.LinesPanel.Name = "Panel4"
        Me.LinesPanel.Size = New System.Drawing.Size(610, 279)
        Me.LinesPanel.TabIndex = 81
        '
        'ObservacionesButton
        '
        Me.ObservacionesButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObservacionesButton.Appearance = appearance21
        Me.ObservacionesButton.BackColor = System.Drawing.Color.Transparent
        Me.ObservacionesButton.ConHover = True
        Me.ObservacionesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ObservacionesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ObservacionesButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObservacionesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.ObservacionesButton.Image = Nothing
        Me.ObservacionesButton.Location = New System.Drawing.Point(405, 232)
        Me.ObservacionesButton.Name = "BtnObservaciones"
        Me.ObservacionesButton.PressedAppearance = appearance21
        Me.ObservacionesButton.Size = New System.Drawing.Size(101, 30)
        Me.ObservacionesButton.TabIndex = 96
        Me.ObservacionesButton.Text = "Cambiar Obs."
        Me.ObservacionesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ObservacionesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'PrecioButton
        '
        Me.PrecioButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrecioButton.Appearance = appearance22
        Me.PrecioButton.BackColor = System.Drawing.Color.Transparent
        Me.PrecioButton.ConHover = True
        Me.PrecioButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrecioButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.PrecioButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrecioButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.PrecioButton.Image = Nothing
        Me.PrecioButton.Location = New System.Drawing.Point(300, 232)
        Me.PrecioButton.Name = "BtnPrecio"
        Me.PrecioButton.PressedAppearance = appearance22
        Me.PrecioButton.Size = New System.Drawing.Size(101, 30)
        Me.PrecioButton.TabIndex = 95
        Me.PrecioButton.Text = "Cambiar Precio"
        Me.PrecioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrecioButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'DescripcionButton
        '
        Me.DescripcionButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescripcionButton.Appearance = appearance23
        Me.DescripcionButton.BackColor = System.Drawing.Color.Transparent
        Me.DescripcionButton.ConHover = True
        Me.DescripcionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DescripcionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.DescripcionButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.DescripcionButton.Image = Nothing
        Me.DescripcionButton.Location = New System.Drawing.Point(193, 232)
        Me.DescripcionButton.Name = "BtnDescripcion"
        Me.DescripcionButton.PressedAppearance = appearance23
        Me.DescripcionButton.Size = New System.Drawing.Size(101, 30)
        Me.DescripcionButton.TabIndex = 94
        Me.DescripcionButton.Text = "Cambiar Descrip."
        Me.DescripcionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DescripcionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'AnularLineaButton
        '
        Me.AnularLineaButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AnularLineaButton.BackColor = System.Drawing.Color.Transparent
        Me.AnularLineaButton.CausesValidation = False
        Me.AnularLineaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.AnularLineaButton.Image = CType(resources.GetObject("BtnAnularLinea.Image"), System.Drawing.Image)
        Me.AnularLineaButton.Location = New System.Drawing.Point(558, 95)
        Me.AnularLineaButton.Name = "BtnAnularLinea"
        Me.AnularLineaButton.Size = New System.Drawing.Size(43, 45)
        Me.AnularLineaButton.TabIndex = 93
        Me.AnularLineaButton.TabStop = False
        Me.AnularLineaButton.UseVisualStyleBackColor = False
        '
        'ScrollLinesRightButton
        '
        Me.ScrollLinesRightButton.Appearance = appearance24
        Me.ScrollLinesRightButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollLinesRightButton.ConHover = True
        Me.ScrollLinesRightButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollLinesRightButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ScrollLinesRightButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollLinesRightButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.ScrollLinesRightButton.Image = Nothing
        Me.ScrollLinesRightButton.Location = New System.Drawing.Point(512, 232)
        Me.ScrollLinesRightButton.Name = "ScrollLineasDer"
        Me.ScrollLinesRightButton.PressedAppearance = appearance24
        Me.ScrollLinesRightButton.Size = New System.Drawing.Size(41, 39)
        Me.ScrollLinesRightButton.TabIndex = 81
        Me.ScrollLinesRightButton.Text = Nothing
        Me.ScrollLinesRightButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollLinesRightButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinHorizontal
        '
        'ScrollLinesLeftButton
        '
        Me.ScrollLinesLeftButton.Appearance = appearance25
        Me.ScrollLinesLeftButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollLinesLeftButton.ConHover = True
        Me.ScrollLinesLeftButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollLinesLeftButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ScrollLinesLeftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollLinesLeftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.ScrollLinesLeftButton.Image = Nothing
        Me.ScrollLinesLeftButton.Location = New System.Drawing.Point(7, 232)
        Me.ScrollLinesLeftButton.Name = "ScrollLineasIzq"
        Me.ScrollLinesLeftButton.PressedAppearance = appearance25
        Me.ScrollLinesLeftButton.Size = New System.Drawing.Size(41, 39)
        Me.ScrollLinesLeftButton.TabIndex = 80
        Me.ScrollLinesLeftButton.Text = Nothing
        Me.ScrollLinesLeftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollLinesLeftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'TotalPanel
        '
        Me.TotalPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPanel.Controls.Add(Me.TotalLabel)
        Me.TotalPanel.Controls.Add(Me.Label6)
        Me.TotalPanel.Location = New System.Drawing.Point(62, 232)
        Me.TotalPanel.Name = "Panel5"
        Me.TotalPanel.Size = New System.Drawing.Size(120, 23)
        Me.TotalPanel.TabIndex = 79
        '
        'TotalLabel
        '
        Me.TotalLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(51, 0)
        Me.TotalLabel.Name = "LblTotal"
        Me.TotalLabel.Size = New System.Drawing.Size(65, 21)
        Me.TotalLabel.TabIndex = 71
        Me.TotalLabel.Text = "8888,88 €"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.TotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalLabel.VerMoneda = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 21)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Total"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ScrollLinesDownButton
        '
        Me.ScrollLinesDownButton.Appearance = appearance26
        Me.ScrollLinesDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollLinesDownButton.ConHover = True
        Me.ScrollLinesDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollLinesDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ScrollLinesDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollLinesDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ScrollLinesDownButton.Image = Nothing
        Me.ScrollLinesDownButton.Location = New System.Drawing.Point(558, 146)
        Me.ScrollLinesDownButton.Name = "ScrollLineasDown"
        Me.ScrollLinesDownButton.PressedAppearance = appearance26
        Me.ScrollLinesDownButton.Size = New System.Drawing.Size(43, 39)
        Me.ScrollLinesDownButton.TabIndex = 77
        Me.ScrollLinesDownButton.Text = Nothing
        Me.ScrollLinesDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollLinesDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ScrollLinesStartButton
        '
        Me.ScrollLinesStartButton.Appearance = appearance27
        Me.ScrollLinesStartButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollLinesStartButton.ConHover = True
        Me.ScrollLinesStartButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollLinesStartButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ScrollLinesStartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollLinesStartButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.ScrollLinesStartButton.Image = Nothing
        Me.ScrollLinesStartButton.Location = New System.Drawing.Point(558, 6)
        Me.ScrollLinesStartButton.Name = "ScrollLineasIni"
        Me.ScrollLinesStartButton.PressedAppearance = appearance27
        Me.ScrollLinesStartButton.Size = New System.Drawing.Size(43, 39)
        Me.ScrollLinesStartButton.TabIndex = 74
        Me.ScrollLinesStartButton.Text = Nothing
        Me.ScrollLinesStartButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollLinesStartButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'ScrollLinesEndButton
        '
        Me.ScrollLinesEndButton.Appearance = appearance28
        Me.ScrollLinesEndButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollLinesEndButton.ConHover = True
        Me.ScrollLinesEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollLinesEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ScrollLinesEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollLinesEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.ScrollLinesEndButton.Image = Nothing
        Me.ScrollLinesEndButton.Location = New System.Drawing.Point(558, 189)
        Me.ScrollLinesEndButton.Name = "ScrollLineasFin"
        Me.ScrollLinesEndButton.PressedAppearance = appearance28
        Me.ScrollLinesEndButton.Size = New System.Drawing.Size(43, 39)
        Me.ScrollLinesEndButton.TabIndex = 76
        Me.ScrollLinesEndButton.Text = Nothing
        Me.ScrollLinesEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollLinesEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'ScrollLinesUpButton
        '
        Me.ScrollLinesUpButton.Appearance = appearance29
        Me.ScrollLinesUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollLinesUpButton.ConHover = True
        Me.ScrollLinesUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollLinesUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ScrollLinesUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollLinesUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.ScrollLinesUpButton.Image = Nothing
        Me.ScrollLinesUpButton.Location = New System.Drawing.Point(558, 49)
        Me.ScrollLinesUpButton.Name = "ScrollLineasUp"
        Me.ScrollLinesUpButton.PressedAppearance = appearance29
        Me.ScrollLinesUpButton.Size = New System.Drawing.Size(43, 39)
        Me.ScrollLinesUpButton.TabIndex = 75
        Me.ScrollLinesUpButton.Text = Nothing
        Me.ScrollLinesUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollLinesUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'LinesGrid
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = False
        Me.LinesGrid.AsignarLayoutLectura = True
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LinesBindingSource
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 56
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.Width = 86
        UltraGridColumn8.Header.VisiblePosition = 2
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.Width = 57
        appearance30.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn9.CellAppearance = appearance30
        appearance31.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn9.Header.Appearance = appearance31
        UltraGridColumn9.Header.Caption = "Descripción"
        UltraGridColumn9.Header.VisiblePosition = 3
        UltraGridColumn9.Width = 180
        appearance32.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn10.CellAppearance = appearance32
        appearance33.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn10.Header.Appearance = appearance33
        UltraGridColumn10.Header.VisiblePosition = 4
        UltraGridColumn10.Width = 60
        UltraGridColumn11.Header.VisiblePosition = 5
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Width = 93
        appearance34.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn12.CellAppearance = appearance34
        appearance35.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn12.Header.Appearance = appearance35
        UltraGridColumn12.Header.VisiblePosition = 6
        UltraGridColumn12.VertScrollBar = True
        UltraGridColumn12.Width = 305
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LinesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        appearance36.BackColor = System.Drawing.Color.Lavender
        appearance36.BackColor2 = System.Drawing.Color.SlateGray
        appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance36.FontData.BoldAsString = "True"
        appearance36.FontData.Name = "Arial"
        appearance36.FontData.SizeInPoints = 9.0!
        appearance36.ForeColor = System.Drawing.Color.Black
        appearance36.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = appearance36
        Me.LinesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        appearance37.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = appearance37
        appearance38.BackColor = System.Drawing.Color.Lavender
        appearance38.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = appearance38
        appearance39.BackColor = System.Drawing.Color.Lavender
        Me.LinesGrid.DisplayLayout.Override.RowSelectorAppearance = appearance39
        Me.LinesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        appearance40.BackColor = System.Drawing.Color.SlateGray
        appearance40.FontData.BoldAsString = "True"
        appearance40.FontData.Name = "Arial"
        appearance40.FontData.SizeInPoints = 9.0!
        appearance40.ForeColor = System.Drawing.Color.White
        Me.LinesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = appearance40
        Me.LinesGrid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesGrid.Location = New System.Drawing.Point(7, 6)
        Me.LinesGrid.Name = "GridLineas"
        Me.LinesGrid.Size = New System.Drawing.Size(547, 223)
        Me.LinesGrid.TabIndex = 0
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "Arreglos_Lineas"
        Me.LinesBindingSource.DataSource = Me.DsArreglos
        '
        'ArreglosForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 632)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvArreglos"
        Me.ShowInTaskbar = False
        Me.Text = "ARREGLOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.OrderDataPanel.ResumeLayout(False)
        Me.OrderDataPanel.PerformLayout()
        CType(Me.OrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArreglos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KeyboardPanel.ResumeLayout(False)
        Me.KeyboardPanel.PerformLayout()
        Me.ArticleGridPanel.ResumeLayout(False)
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModistaLinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModistasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LinesPanel.ResumeLayout(False)
        Me.TotalPanel.ResumeLayout(False)
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintModistaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SalirButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GrabarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OnScreenKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents OrderDataPanel As System.Windows.Forms.Panel
    Friend WithEvents KeyboardPanel As System.Windows.Forms.Panel
    Friend WithEvents ArticleGridPanel As System.Windows.Forms.Panel
    Friend WithEvents LinesPanel As System.Windows.Forms.Panel
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsArreglos As CapaDatos.DsArreglos
    Friend WithEvents ScrollLinesRightButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollLinesLeftButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollLinesDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollLinesStartButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollLinesEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollLinesUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents OrderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ModistaButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblNombreModista As System.Windows.Forms.Label
    Friend WithEvents CodigoClienteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CodigoClienteLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FechaLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BtnFechaEntrega As CapaUtil.TellaNoBotonClick
    Friend WithEvents ScrollPlusDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollPlusEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollPlusStartButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollPlusUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ModistaLinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ModistasDataSet As CapaDatos.DsModistas
    Friend WithEvents PrintClienteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TotalPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AnularLineaButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblNombreCliente As System.Windows.Forms.Label
    Friend WithEvents BtnNombreCliente As CapaUtil.TellaNoBotonClick
    Friend WithEvents TecladoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ModistaLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FechaEntregaLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DescripcionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrecioButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ObservacionesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EntregadoClienteLabel As System.Windows.Forms.Label
    Friend WithEvents RecogidoModistaLabel As System.Windows.Forms.Label
    Friend WithEvents LblEstado1 As System.Windows.Forms.Label
    Friend WithEvents NewArrangementButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PasarComandaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EstadoLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CodigoClienteCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CodigoCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ArticlesGrid As CapaUtil.TellaNoGrid
End Class
