<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TpvButtonBoardEditorForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Me.DestinationPrevButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.OriginPrevButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.OriginNextButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.OriginButtonBoard = New CapaUtil.zBotoneraTPV()
        Me.LogoGroupBox = New System.Windows.Forms.GroupBox()
        Me.AddLogoButton = New CapaRecursos.BotonNaranja()
        Me.DeleteLogoButton = New CapaRecursos.BotonNaranja()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DuplicateBoardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveBoardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteBoardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AddMacroKeyButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FillEmptyKeysCheckBox = New System.Windows.Forms.CheckBox()
        Me.AddEmptyKeyButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TerminalDescriptionLabel = New System.Windows.Forms.Label()
        Me.TerminalCodeLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.HeightTrackBar = New System.Windows.Forms.TrackBar()
        Me.HeightDecreaseButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HeightIncreaseButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KeySelectionColorPicker = New Infragistics.Win.UltraWinEditors.UltraColorPicker()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.WidthDecreaseButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.WidthTrackBar = New System.Windows.Forms.TrackBar()
        Me.WidthIncreaseButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UndoSelectionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PropertiesButtonBoard = New CapaUtil.zBotoneraTPV()
        Me.InsertPageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TotalPagesLabel = New System.Windows.Forms.Label()
        Me.CurrentPageLabel = New System.Windows.Forms.Label()
        Me.AddPageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeletePageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DestinationButtonBoard = New CapaUtil.zBotoneraTPV()
        Me.DestinationNextButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteKeyButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.LogoGroupBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.HeightTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KeySelectionColorPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.WidthTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.InsertPageButton)
        Me.PanelPpal.Controls.Add(Me.TotalPagesLabel)
        Me.PanelPpal.Controls.Add(Me.CurrentPageLabel)
        Me.PanelPpal.Controls.Add(Me.AddPageButton)
        Me.PanelPpal.Controls.Add(Me.DeletePageButton)
        Me.PanelPpal.Controls.Add(Me.DestinationButtonBoard)
        Me.PanelPpal.Controls.Add(Me.DestinationNextButton)
        Me.PanelPpal.Controls.Add(Me.DeleteKeyButton)
        Me.PanelPpal.Controls.Add(Me.LogoGroupBox)
        Me.PanelPpal.Controls.Add(Me.AddMacroKeyButton)
        Me.PanelPpal.Controls.Add(Me.TransferAllButton)
        Me.PanelPpal.Controls.Add(Me.FillEmptyKeysCheckBox)
        Me.PanelPpal.Controls.Add(Me.AddEmptyKeyButton)
        Me.PanelPpal.Controls.Add(Me.TerminalDescriptionLabel)
        Me.PanelPpal.Controls.Add(Me.TerminalCodeLabel)
        Me.PanelPpal.Controls.Add(Me.Label3)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.OriginPrevButton)
        Me.PanelPpal.Controls.Add(Me.OriginNextButton)
        Me.PanelPpal.Controls.Add(Me.OriginButtonBoard)
        Me.PanelPpal.Controls.Add(Me.DestinationPrevButton)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.PanelPpal.Size = New System.Drawing.Size(1003, 714)
        '
        'DestinationPrevButton
        '
        Me.DestinationPrevButton.Appearance = Appearance1
        Me.DestinationPrevButton.BackColor = System.Drawing.Color.Transparent
        Me.DestinationPrevButton.ConHover = True
        Me.DestinationPrevButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DestinationPrevButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.DestinationPrevButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DestinationPrevButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DestinationPrevButton.Image = Nothing
        Me.DestinationPrevButton.Location = New System.Drawing.Point(676, 335)
        Me.DestinationPrevButton.Name = "BtnDestinoAnterior"
        Me.DestinationPrevButton.PressedAppearance = Appearance1
        Me.DestinationPrevButton.Size = New System.Drawing.Size(53, 45)
        Me.DestinationPrevButton.TabIndex = 29
        Me.DestinationPrevButton.Text = "Ant"
        Me.DestinationPrevButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DestinationPrevButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'OriginPrevButton
        '
        Me.OriginPrevButton.Appearance = Appearance2
        Me.OriginPrevButton.BackColor = System.Drawing.Color.Transparent
        Me.OriginPrevButton.ConHover = True
        Me.OriginPrevButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OriginPrevButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.OriginPrevButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OriginPrevButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.OriginPrevButton.Image = Nothing
        Me.OriginPrevButton.Location = New System.Drawing.Point(8, 336)
        Me.OriginPrevButton.Name = "BtnOrigenAnterior"
        Me.OriginPrevButton.PressedAppearance = Appearance2
        Me.OriginPrevButton.Size = New System.Drawing.Size(53, 45)
        Me.OriginPrevButton.TabIndex = 34
        Me.OriginPrevButton.Text = "Ant"
        Me.OriginPrevButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OriginPrevButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'OriginNextButton
        '
        Me.OriginNextButton.Appearance = Appearance3
        Me.OriginNextButton.BackColor = System.Drawing.Color.Transparent
        Me.OriginNextButton.ConHover = True
        Me.OriginNextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OriginNextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.OriginNextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OriginNextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.OriginNextButton.Image = Nothing
        Me.OriginNextButton.Location = New System.Drawing.Point(275, 336)
        Me.OriginNextButton.Name = "BtnOrigenSiguiente"
        Me.OriginNextButton.PressedAppearance = Appearance3
        Me.OriginNextButton.Size = New System.Drawing.Size(53, 45)
        Me.OriginNextButton.TabIndex = 33
        Me.OriginNextButton.Text = "Sig"
        Me.OriginNextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OriginNextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'OriginButtonBoard
        '
        Me.OriginButtonBoard.AnguloGradienteTeclas = 40.0!
        Me.OriginButtonBoard.AutoTextSizeTeclas = False
        Me.OriginButtonBoard.BackColorInterior = System.Drawing.Color.FromArgb(192, 192, 0)
        Me.OriginButtonBoard.BordeExternoTeclas = 3
        Me.OriginButtonBoard.BordeInternoTeclas = 2
        Me.OriginButtonBoard.BorderColor = System.Drawing.Color.Black
        Me.OriginButtonBoard.BorderRadius = 0
        Me.OriginButtonBoard.BorderSize = 1
        Me.OriginButtonBoard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OriginButtonBoard.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.OriginButtonBoard.ColorTexto = System.Drawing.Color.Empty
        Me.OriginButtonBoard.Columnas = 3
        Me.OriginButtonBoard.ConLogoChicote = False
        Me.OriginButtonBoard.EnabledTeclasTodas = True
        Me.OriginButtonBoard.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OriginButtonBoard.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OriginButtonBoard.Location = New System.Drawing.Point(67, 2)
        Me.OriginButtonBoard.MargenHor = 5
        Me.OriginButtonBoard.MargenVer = 5
        Me.OriginButtonBoard.Margin = New System.Windows.Forms.Padding(0)
        Me.OriginButtonBoard.ModoEdicion = True
        Me.OriginButtonBoard.Name = "ZBotoneraTPVOrigen"
        Me.OriginButtonBoard.Pagina = 0
        Me.OriginButtonBoard.Paginas = 1
        Me.OriginButtonBoard.RadioTeclas = 4
        Me.OriginButtonBoard.RellenarVaciosConTeclas = False
        Me.OriginButtonBoard.RutaLogo = ""
        Me.OriginButtonBoard.Size = New System.Drawing.Size(203, 724)
        Me.OriginButtonBoard.TabIndex = 0
        Me.OriginButtonBoard.TabStop = False
        Me.OriginButtonBoard.TamanyoSombraTeclas = 2
        Me.OriginButtonBoard.TeclaHeight = 64
        Me.OriginButtonBoard.TeclaWidth = 64
        Me.OriginButtonBoard.Text = "ZBotoneraTPV2"
        Me.OriginButtonBoard.TextoCadenaLimiteTeclas = "....."
        '
        'LogoGroupBox
        '
        Me.LogoGroupBox.Controls.Add(Me.AddLogoButton)
        Me.LogoGroupBox.Controls.Add(Me.DeleteLogoButton)
        Me.LogoGroupBox.Location = New System.Drawing.Point(490, 71)
        Me.LogoGroupBox.Name = "GroupBoxLogo"
        Me.LogoGroupBox.Size = New System.Drawing.Size(162, 67)
        Me.LogoGroupBox.TabIndex = 41
        Me.LogoGroupBox.TabStop = False
        Me.LogoGroupBox.Text = "Logo"
        '
        'AddLogoButton
        '
        Me.AddLogoButton.BackColor = System.Drawing.Color.Transparent
        Me.AddLogoButton.ConHover = True
        Me.AddLogoButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AddLogoButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.AddLogoButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddLogoButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AddLogoButton.Image = My.Resources.Resources.ypu
        Me.AddLogoButton.Location = New System.Drawing.Point(11, 20)
        Me.AddLogoButton.Name = "BtnAnyadirLogo"
        Me.AddLogoButton.Size = New System.Drawing.Size(63, 36)
        Me.AddLogoButton.TabIndex = 40
        Me.AddLogoButton.Text = Nothing
        Me.AddLogoButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeleteLogoButton
        '
        Me.DeleteLogoButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteLogoButton.ConHover = True
        Me.DeleteLogoButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteLogoButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.DeleteLogoButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteLogoButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.DeleteLogoButton.Image = Nothing
        Me.DeleteLogoButton.Location = New System.Drawing.Point(87, 20)
        Me.DeleteLogoButton.Name = "BtnBorrarLogo"
        Me.DeleteLogoButton.Size = New System.Drawing.Size(63, 36)
        Me.DeleteLogoButton.TabIndex = 24
        Me.DeleteLogoButton.Text = Nothing
        Me.DeleteLogoButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Panel1.Controls.Add(Me.DuplicateBoardButton)
        Me.Panel1.Controls.Add(Me.SaveBoardButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Controls.Add(Me.DeleteBoardButton)
        Me.Panel1.Location = New System.Drawing.Point(269, 638)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(465, 76)
        Me.Panel1.TabIndex = 49
        '
        'DuplicateBoardButton
        '
        Me.DuplicateBoardButton.Appearance = Appearance4
        Me.DuplicateBoardButton.BackColor = System.Drawing.Color.Transparent
        Me.DuplicateBoardButton.ConHover = True
        Me.DuplicateBoardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DuplicateBoardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DuplicateBoardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DuplicateBoardButton.Image = Nothing
        Me.DuplicateBoardButton.Location = New System.Drawing.Point(81, 6)
        Me.DuplicateBoardButton.Name = "BtnDuplicarBotonera"
        Me.DuplicateBoardButton.PressedAppearance = Appearance4
        Me.DuplicateBoardButton.Size = New System.Drawing.Size(149, 30)
        Me.DuplicateBoardButton.TabIndex = 33
        Me.DuplicateBoardButton.Text = "Copiar"
        Me.DuplicateBoardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DuplicateBoardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SaveBoardButton
        '
        Me.SaveBoardButton.Appearance = Appearance5
        Me.SaveBoardButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveBoardButton.ConHover = True
        Me.SaveBoardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveBoardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveBoardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SaveBoardButton.Image = Nothing
        Me.SaveBoardButton.Location = New System.Drawing.Point(235, 6)
        Me.SaveBoardButton.Name = "BtnGuardarBotonera"
        Me.SaveBoardButton.PressedAppearance = Appearance5
        Me.SaveBoardButton.Size = New System.Drawing.Size(149, 30)
        Me.SaveBoardButton.TabIndex = 24
        Me.SaveBoardButton.Text = "Guardar"
        Me.SaveBoardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveBoardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance6
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(81, 42)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance6
        Me.ExitButton.Size = New System.Drawing.Size(96, 30)
        Me.ExitButton.TabIndex = 21
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance7
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(184, 42)
        Me.HelpButton.Name = "BtnAyuda"
        Me.HelpButton.PressedAppearance = Appearance7
        Me.HelpButton.Size = New System.Drawing.Size(96, 30)
        Me.HelpButton.TabIndex = 36
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'DeleteBoardButton
        '
        Me.DeleteBoardButton.Appearance = Appearance8
        Me.DeleteBoardButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteBoardButton.ConHover = True
        Me.DeleteBoardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteBoardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteBoardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.DeleteBoardButton.Image = Nothing
        Me.DeleteBoardButton.Location = New System.Drawing.Point(286, 42)
        Me.DeleteBoardButton.Name = "BtnBorrarBotonera"
        Me.DeleteBoardButton.PressedAppearance = Appearance8
        Me.DeleteBoardButton.Size = New System.Drawing.Size(97, 30)
        Me.DeleteBoardButton.TabIndex = 35
        Me.DeleteBoardButton.Text = "Borrar"
        Me.DeleteBoardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteBoardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AddMacroKeyButton
        '
        Me.AddMacroKeyButton.Appearance = Appearance9
        Me.AddMacroKeyButton.BackColor = System.Drawing.Color.Transparent
        Me.AddMacroKeyButton.ConHover = True
        Me.AddMacroKeyButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AddMacroKeyButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.AddMacroKeyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddMacroKeyButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AddMacroKeyButton.Image = Nothing
        Me.AddMacroKeyButton.Location = New System.Drawing.Point(350, 91)
        Me.AddMacroKeyButton.Name = "BtnAnyadirTeclaMacro"
        Me.AddMacroKeyButton.PressedAppearance = Appearance9
        Me.AddMacroKeyButton.Size = New System.Drawing.Size(104, 36)
        Me.AddMacroKeyButton.TabIndex = 48
        Me.AddMacroKeyButton.Text = "Teclas Macro"
        Me.AddMacroKeyButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AddMacroKeyButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TransferAllButton
        '
        Me.TransferAllButton.Appearance = Appearance10
        Me.TransferAllButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferAllButton.ConHover = True
        Me.TransferAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.TransferAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.TransferAllButton.Image = Nothing
        Me.TransferAllButton.Location = New System.Drawing.Point(275, 62)
        Me.TransferAllButton.Name = "BtnTraspasarTodo"
        Me.TransferAllButton.PressedAppearance = Appearance10
        Me.TransferAllButton.Size = New System.Drawing.Size(54, 43)
        Me.TransferAllButton.TabIndex = 47
        Me.TransferAllButton.Text = "Trasp. Todo"
        Me.TransferAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FillEmptyKeysCheckBox
        '
        Me.FillEmptyKeysCheckBox.AutoSize = True
        Me.FillEmptyKeysCheckBox.Checked = True
        Me.FillEmptyKeysCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FillEmptyKeysCheckBox.Location = New System.Drawing.Point(479, 44)
        Me.FillEmptyKeysCheckBox.Name = "CheckBoxRellenarVacios"
        Me.FillEmptyKeysCheckBox.Size = New System.Drawing.Size(179, 19)
        Me.FillEmptyKeysCheckBox.TabIndex = 46
        Me.FillEmptyKeysCheckBox.Text = "Rellenar Vacíos Con Teclas"
        Me.FillEmptyKeysCheckBox.UseVisualStyleBackColor = True
        '
        'AddEmptyKeyButton
        '
        Me.AddEmptyKeyButton.Appearance = Appearance11
        Me.AddEmptyKeyButton.BackColor = System.Drawing.Color.Transparent
        Me.AddEmptyKeyButton.ConHover = True
        Me.AddEmptyKeyButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AddEmptyKeyButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.AddEmptyKeyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddEmptyKeyButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AddEmptyKeyButton.Image = Nothing
        Me.AddEmptyKeyButton.Location = New System.Drawing.Point(350, 41)
        Me.AddEmptyKeyButton.Name = "BtnAnyadirTeclaVacia"
        Me.AddEmptyKeyButton.PressedAppearance = Appearance11
        Me.AddEmptyKeyButton.Size = New System.Drawing.Size(104, 36)
        Me.AddEmptyKeyButton.TabIndex = 45
        Me.AddEmptyKeyButton.Text = "Tecla Vacía"
        Me.AddEmptyKeyButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AddEmptyKeyButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TerminalDescriptionLabel
        '
        Me.TerminalDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalDescriptionLabel.Location = New System.Drawing.Point(459, 6)
        Me.TerminalDescriptionLabel.Name = "LabelDescTerminal"
        Me.TerminalDescriptionLabel.Size = New System.Drawing.Size(194, 22)
        Me.TerminalDescriptionLabel.TabIndex = 44
        Me.TerminalDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TerminalCodeLabel
        '
        Me.TerminalCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalCodeLabel.Location = New System.Drawing.Point(410, 6)
        Me.TerminalCodeLabel.Name = "LabelCodTerminal"
        Me.TerminalCodeLabel.Size = New System.Drawing.Size(44, 22)
        Me.TerminalCodeLabel.TabIndex = 43
        Me.TerminalCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(348, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 15)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "Terminal"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Controls.Add(Me.UndoSelectionButton)
        Me.Panel2.Controls.Add(Me.PropertiesButtonBoard)
        Me.Panel2.Location = New System.Drawing.Point(350, 144)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(302, 489)
        Me.Panel2.TabIndex = 40
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.HeightTrackBar)
        Me.GroupBox3.Controls.Add(Me.HeightDecreaseButton)
        Me.GroupBox3.Controls.Add(Me.HeightIncreaseButton)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 135)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(59, 346)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ALTO"
        '
        'HeightTrackBar
        '
        Me.HeightTrackBar.LargeChange = 1
        Me.HeightTrackBar.Location = New System.Drawing.Point(7, 69)
        Me.HeightTrackBar.Maximum = -1
        Me.HeightTrackBar.Minimum = -5
        Me.HeightTrackBar.Name = "TrackBarAlto"
        Me.HeightTrackBar.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.HeightTrackBar.Size = New System.Drawing.Size(45, 218)
        Me.HeightTrackBar.TabIndex = 7
        Me.HeightTrackBar.TickFrequency = -1
        Me.HeightTrackBar.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.HeightTrackBar.Value = -1
        '
        'HeightDecreaseButton
        '
        Me.HeightDecreaseButton.Appearance = Appearance12
        Me.HeightDecreaseButton.BackColor = System.Drawing.Color.Transparent
        Me.HeightDecreaseButton.ConHover = True
        Me.HeightDecreaseButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HeightDecreaseButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.HeightDecreaseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightDecreaseButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.HeightDecreaseButton.Image = Nothing
        Me.HeightDecreaseButton.Location = New System.Drawing.Point(7, 292)
        Me.HeightDecreaseButton.Name = "ZBotonMenosAlto"
        Me.HeightDecreaseButton.PressedAppearance = Appearance12
        Me.HeightDecreaseButton.Size = New System.Drawing.Size(45, 45)
        Me.HeightDecreaseButton.TabIndex = 13
        Me.HeightDecreaseButton.Text = Nothing
        Me.HeightDecreaseButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HeightDecreaseButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'HeightIncreaseButton
        '
        Me.HeightIncreaseButton.Appearance = Appearance13
        Me.HeightIncreaseButton.BackColor = System.Drawing.Color.Transparent
        Me.HeightIncreaseButton.ConHover = True
        Me.HeightIncreaseButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HeightIncreaseButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.HeightIncreaseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightIncreaseButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.HeightIncreaseButton.Image = Nothing
        Me.HeightIncreaseButton.Location = New System.Drawing.Point(7, 20)
        Me.HeightIncreaseButton.Name = "ZBotonMasAlto"
        Me.HeightIncreaseButton.PressedAppearance = Appearance13
        Me.HeightIncreaseButton.Size = New System.Drawing.Size(45, 45)
        Me.HeightIncreaseButton.TabIndex = 14
        Me.HeightIncreaseButton.Text = Nothing
        Me.HeightIncreaseButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HeightIncreaseButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.KeySelectionColorPicker)
        Me.GroupBox1.Location = New System.Drawing.Point(149, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(136, 54)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "COLOR"
        '
        'KeySelectionColorPicker
        '
        Me.KeySelectionColorPicker.Color = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.KeySelectionColorPicker.Location = New System.Drawing.Point(3, 20)
        Me.KeySelectionColorPicker.Name = "UltraColorPickerTeclaSeleccion"
        Me.KeySelectionColorPicker.Size = New System.Drawing.Size(128, 22)
        Me.KeySelectionColorPicker.TabIndex = 4
        Me.KeySelectionColorPicker.Text = "224; 224; 224"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.WidthDecreaseButton)
        Me.GroupBox4.Controls.Add(Me.WidthTrackBar)
        Me.GroupBox4.Controls.Add(Me.WidthIncreaseButton)
        Me.GroupBox4.Location = New System.Drawing.Point(81, 68)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(203, 69)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ANCHO"
        '
        'WidthDecreaseButton
        '
        Me.WidthDecreaseButton.Appearance = Appearance14
        Me.WidthDecreaseButton.BackColor = System.Drawing.Color.Transparent
        Me.WidthDecreaseButton.ConHover = True
        Me.WidthDecreaseButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.WidthDecreaseButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.WidthDecreaseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidthDecreaseButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.WidthDecreaseButton.Image = Nothing
        Me.WidthDecreaseButton.Location = New System.Drawing.Point(7, 18)
        Me.WidthDecreaseButton.Name = "ZBotonMenosAncho"
        Me.WidthDecreaseButton.PressedAppearance = Appearance14
        Me.WidthDecreaseButton.Size = New System.Drawing.Size(45, 45)
        Me.WidthDecreaseButton.TabIndex = 16
        Me.WidthDecreaseButton.Text = Nothing
        Me.WidthDecreaseButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WidthDecreaseButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'WidthTrackBar
        '
        Me.WidthTrackBar.LargeChange = 1
        Me.WidthTrackBar.Location = New System.Drawing.Point(56, 18)
        Me.WidthTrackBar.Maximum = 3
        Me.WidthTrackBar.Minimum = 1
        Me.WidthTrackBar.Name = "TrackBarAncho"
        Me.WidthTrackBar.Size = New System.Drawing.Size(93, 45)
        Me.WidthTrackBar.TabIndex = 7
        Me.WidthTrackBar.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.WidthTrackBar.Value = 1
        '
        'WidthIncreaseButton
        '
        Me.WidthIncreaseButton.Appearance = Appearance15
        Me.WidthIncreaseButton.BackColor = System.Drawing.Color.Transparent
        Me.WidthIncreaseButton.ConHover = True
        Me.WidthIncreaseButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.WidthIncreaseButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.WidthIncreaseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidthIncreaseButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.WidthIncreaseButton.Image = Nothing
        Me.WidthIncreaseButton.Location = New System.Drawing.Point(153, 18)
        Me.WidthIncreaseButton.Name = "ZBotonMasAncho"
        Me.WidthIncreaseButton.PressedAppearance = Appearance15
        Me.WidthIncreaseButton.Size = New System.Drawing.Size(45, 45)
        Me.WidthIncreaseButton.TabIndex = 15
        Me.WidthIncreaseButton.Text = Nothing
        Me.WidthIncreaseButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WidthIncreaseButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'UndoSelectionButton
        '
        Me.UndoSelectionButton.Appearance = Appearance16
        Me.UndoSelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.UndoSelectionButton.ConHover = True
        Me.UndoSelectionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UndoSelectionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.UndoSelectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UndoSelectionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.UndoSelectionButton.Image = Nothing
        Me.UndoSelectionButton.Location = New System.Drawing.Point(17, 8)
        Me.UndoSelectionButton.Name = "BtnDeshacerSeleccion"
        Me.UndoSelectionButton.PressedAppearance = Appearance16
        Me.UndoSelectionButton.Size = New System.Drawing.Size(109, 50)
        Me.UndoSelectionButton.TabIndex = 22
        Me.UndoSelectionButton.Text = "Deshacer" & vbCrLf & "Selección"
        Me.UndoSelectionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UndoSelectionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PropertiesButtonBoard
        '
        Me.PropertiesButtonBoard.AnguloGradienteTeclas = 40.0!
        Me.PropertiesButtonBoard.AutoTextSizeTeclas = False
        Me.PropertiesButtonBoard.BackColorInterior = System.Drawing.Color.FromArgb(192, 192, 0)
        Me.PropertiesButtonBoard.BordeExternoTeclas = 3
        Me.PropertiesButtonBoard.BordeInternoTeclas = 2
        Me.PropertiesButtonBoard.BorderColor = System.Drawing.Color.Black
        Me.PropertiesButtonBoard.BorderRadius = 0
        Me.PropertiesButtonBoard.BorderSize = 1
        Me.PropertiesButtonBoard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PropertiesButtonBoard.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.PropertiesButtonBoard.ColorTexto = System.Drawing.Color.Empty
        Me.PropertiesButtonBoard.Columnas = 3
        Me.PropertiesButtonBoard.ConLogoChicote = False
        Me.PropertiesButtonBoard.EnabledTeclasTodas = True
        Me.PropertiesButtonBoard.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.PropertiesButtonBoard.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.PropertiesButtonBoard.Location = New System.Drawing.Point(81, 142)
        Me.PropertiesButtonBoard.MargenHor = 5
        Me.PropertiesButtonBoard.MargenVer = 5
        Me.PropertiesButtonBoard.Margin = New System.Windows.Forms.Padding(2)
        Me.PropertiesButtonBoard.ModoEdicion = True
        Me.PropertiesButtonBoard.Name = "ZBotoneraTPVPropiedades"
        Me.PropertiesButtonBoard.Pagina = 0
        Me.PropertiesButtonBoard.Paginas = 1
        Me.PropertiesButtonBoard.RadioTeclas = 4
        Me.PropertiesButtonBoard.RellenarVaciosConTeclas = False
        Me.PropertiesButtonBoard.RutaLogo = ""
        Me.PropertiesButtonBoard.Size = New System.Drawing.Size(203, 339)
        Me.PropertiesButtonBoard.TabIndex = 0
        Me.PropertiesButtonBoard.TabStop = False
        Me.PropertiesButtonBoard.TamanyoSombraTeclas = 2
        Me.PropertiesButtonBoard.TeclaHeight = 64
        Me.PropertiesButtonBoard.TeclaWidth = 64
        Me.PropertiesButtonBoard.Text = "ZBotoneraTPV3"
        Me.PropertiesButtonBoard.TextoCadenaLimiteTeclas = "....."
        '
        'InsertPageButton
        '
        Me.InsertPageButton.Appearance = Appearance17
        Me.InsertPageButton.BackColor = System.Drawing.Color.Transparent
        Me.InsertPageButton.ConHover = True
        Me.InsertPageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InsertPageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.InsertPageButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InsertPageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.InsertPageButton.Image = Nothing
        Me.InsertPageButton.Location = New System.Drawing.Point(942, 144)
        Me.InsertPageButton.Name = "BtnInsertarPagina"
        Me.InsertPageButton.PressedAppearance = Appearance17
        Me.InsertPageButton.Size = New System.Drawing.Size(53, 45)
        Me.InsertPageButton.TabIndex = 57
        Me.InsertPageButton.Text = "Insert."
        Me.InsertPageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InsertPageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TotalPagesLabel
        '
        Me.TotalPagesLabel.BackColor = System.Drawing.Color.White
        Me.TotalPagesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPagesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TotalPagesLabel.Location = New System.Drawing.Point(942, 62)
        Me.TotalPagesLabel.Name = "LabelPantpeldaZotal"
        Me.TotalPagesLabel.Size = New System.Drawing.Size(53, 22)
        Me.TotalPagesLabel.TabIndex = 56
        Me.TotalPagesLabel.Text = "1"
        Me.TotalPagesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentPageLabel
        '
        Me.CurrentPageLabel.BackColor = System.Drawing.Color.White
        Me.CurrentPageLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurrentPageLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CurrentPageLabel.Location = New System.Drawing.Point(942, 41)
        Me.CurrentPageLabel.Name = "LabelPantallaN"
        Me.CurrentPageLabel.Size = New System.Drawing.Size(53, 22)
        Me.CurrentPageLabel.TabIndex = 55
        Me.CurrentPageLabel.Text = "1"
        Me.CurrentPageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AddPageButton
        '
        Me.AddPageButton.Appearance = Appearance18
        Me.AddPageButton.BackColor = System.Drawing.Color.Transparent
        Me.AddPageButton.ConHover = True
        Me.AddPageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AddPageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.AddPageButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.AddPageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AddPageButton.Image = Nothing
        Me.AddPageButton.Location = New System.Drawing.Point(942, 93)
        Me.AddPageButton.Name = "BtnAnyadirPagina"
        Me.AddPageButton.PressedAppearance = Appearance18
        Me.AddPageButton.Size = New System.Drawing.Size(53, 45)
        Me.AddPageButton.TabIndex = 54
        Me.AddPageButton.Text = "Añad."
        Me.AddPageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AddPageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeletePageButton
        '
        Me.DeletePageButton.Appearance = Appearance19
        Me.DeletePageButton.BackColor = System.Drawing.Color.Transparent
        Me.DeletePageButton.ConHover = True
        Me.DeletePageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeletePageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.DeletePageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeletePageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeletePageButton.Image = Nothing
        Me.DeletePageButton.Location = New System.Drawing.Point(942, 195)
        Me.DeletePageButton.Name = "BtnEliminarPagina"
        Me.DeletePageButton.PressedAppearance = Appearance19
        Me.DeletePageButton.Size = New System.Drawing.Size(53, 45)
        Me.DeletePageButton.TabIndex = 53
        Me.DeletePageButton.Text = "Supr."
        Me.DeletePageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeletePageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DestinationButtonBoard
        '
        Me.DestinationButtonBoard.AnguloGradienteTeclas = 40.0!
        Me.DestinationButtonBoard.AutoTextSizeTeclas = False
        Me.DestinationButtonBoard.BackColorInterior = System.Drawing.Color.FromArgb(192, 192, 0)
        Me.DestinationButtonBoard.BordeExternoTeclas = 3
        Me.DestinationButtonBoard.BordeInternoTeclas = 2
        Me.DestinationButtonBoard.BorderColor = System.Drawing.Color.Black
        Me.DestinationButtonBoard.BorderRadius = 0
        Me.DestinationButtonBoard.BorderSize = 1
        Me.DestinationButtonBoard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DestinationButtonBoard.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.DestinationButtonBoard.ColorTexto = System.Drawing.Color.Empty
        Me.DestinationButtonBoard.Columnas = 3
        Me.DestinationButtonBoard.ConLogoChicote = False
        Me.DestinationButtonBoard.EnabledTeclasTodas = True
        Me.DestinationButtonBoard.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.DestinationButtonBoard.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.DestinationButtonBoard.Location = New System.Drawing.Point(734, 2)
        Me.DestinationButtonBoard.MargenHor = 5
        Me.DestinationButtonBoard.MargenVer = 5
        Me.DestinationButtonBoard.Margin = New System.Windows.Forms.Padding(0)
        Me.DestinationButtonBoard.ModoEdicion = True
        Me.DestinationButtonBoard.Name = "ZBotoneraTPVDestino"
        Me.DestinationButtonBoard.Pagina = 0
        Me.DestinationButtonBoard.Paginas = 1
        Me.DestinationButtonBoard.RadioTeclas = 4
        Me.DestinationButtonBoard.RellenarVaciosConTeclas = False
        Me.DestinationButtonBoard.RutaLogo = ""
        Me.DestinationButtonBoard.Size = New System.Drawing.Size(203, 724)
        Me.DestinationButtonBoard.TabIndex = 0
        Me.DestinationButtonBoard.TabStop = False
        Me.DestinationButtonBoard.TamanyoSombraTeclas = 2
        Me.DestinationButtonBoard.TeclaHeight = 64
        Me.DestinationButtonBoard.TeclaWidth = 64
        Me.DestinationButtonBoard.Text = "ZBotoneraTPV1"
        Me.DestinationButtonBoard.TextoCadenaLimiteTeclas = "....."
        '
        'DestinationNextButton
        '
        Me.DestinationNextButton.Appearance = Appearance20
        Me.DestinationNextButton.BackColor = System.Drawing.Color.Transparent
        Me.DestinationNextButton.ConHover = True
        Me.DestinationNextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DestinationNextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.DestinationNextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DestinationNextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DestinationNextButton.Image = Nothing
        Me.DestinationNextButton.Location = New System.Drawing.Point(942, 335)
        Me.DestinationNextButton.Name = "BtnDestinoSiguiente"
        Me.DestinationNextButton.PressedAppearance = Appearance20
        Me.DestinationNextButton.Size = New System.Drawing.Size(53, 45)
        Me.DestinationNextButton.TabIndex = 52
        Me.DestinationNextButton.Text = "Sig"
        Me.DestinationNextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DestinationNextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeleteKeyButton
        '
        Me.DeleteKeyButton.Appearance = Appearance21
        Me.DeleteKeyButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteKeyButton.ConHover = True
        Me.DeleteKeyButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteKeyButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.DeleteKeyButton.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteKeyButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeleteKeyButton.Image = My.Resources.Resources.yqa
        Me.DeleteKeyButton.Location = New System.Drawing.Point(942, 412)
        Me.DeleteKeyButton.Name = "BtnBorrarTecla"
        Me.DeleteKeyButton.PressedAppearance = Appearance21
        Me.DeleteKeyButton.Size = New System.Drawing.Size(53, 45)
        Me.DeleteKeyButton.TabIndex = 51
        Me.DeleteKeyButton.Text = Nothing
        Me.DeleteKeyButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteKeyButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TpvButtonBoardEditorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionBarHeight = 19
        Me.ClientSize = New System.Drawing.Size(1003, 714)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(1015, 750)
        Me.MinimumSize = New System.Drawing.Size(1015, 750)
        Me.Name = "FormEditorBotoneraTPV"
        Me.ShowInTaskbar = False
        Me.Text = "Diseño Teclas TPV"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.LogoGroupBox.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.HeightTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KeySelectionColorPicker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.WidthTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DestinationPrevButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OriginPrevButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OriginNextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OriginButtonBoard As CapaUtil.zBotoneraTPV
    Friend WithEvents LogoGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AddLogoButton As CapaRecursos.BotonNaranja
    Friend WithEvents DeleteLogoButton As CapaRecursos.BotonNaranja
    Friend WithEvents AddMacroKeyButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FillEmptyKeysCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AddEmptyKeyButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TerminalDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalCodeLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents HeightTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents HeightDecreaseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HeightIncreaseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents KeySelectionColorPicker As Infragistics.Win.UltraWinEditors.UltraColorPicker
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents WidthDecreaseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents WidthTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents WidthIncreaseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UndoSelectionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PropertiesButtonBoard As CapaUtil.zBotoneraTPV
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DuplicateBoardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SaveBoardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteBoardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InsertPageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TotalPagesLabel As System.Windows.Forms.Label
    Friend WithEvents CurrentPageLabel As System.Windows.Forms.Label
    Friend WithEvents AddPageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeletePageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DestinationButtonBoard As CapaUtil.zBotoneraTPV
    Friend WithEvents DestinationNextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteKeyButton As CapaUtil.TellaNoBotonSinFoco
End Class
