<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SoldBondsForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Pel_BonosVendidos_Lineas", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Usado")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Pel_BonosVendidos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bono")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pel_BonosVendidos_Pel_BonosVendidos_Lineas")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Pel_BonosVendidos_Pel_BonosVendidos_Lineas", 0)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Usado")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ShowSpentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HideSpentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.ClientPanel = New System.Windows.Forms.Panel()
        Me.HistoryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FileButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PhotoBox = New CapaUtil.TellaNoPictureBinding()
        Me.CustomerNameLabel = New System.Windows.Forms.Label()
        Me.BondsPanel = New System.Windows.Forms.Panel()
        Me.BondsCountLabel = New System.Windows.Forms.Label()
        Me.BondsTitleLabel = New System.Windows.Forms.Label()
        Me.SpentBondsPanel = New System.Windows.Forms.Panel()
        Me.SpentBondsCountLabel = New System.Windows.Forms.Label()
        Me.SpentBondsTitleLabel = New System.Windows.Forms.Label()
        Me.ElementsPanel = New System.Windows.Forms.Panel()
        Me.ElementsCountLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SpentElementsPanel = New System.Windows.Forms.Panel()
        Me.SpentElementsLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ElementsDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ElementsEndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ElementsUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ElementsHomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridElementos = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoldBondsDataSet = New CapaDatos.DsBonosVendidos()
        Me.GridBonos = New CapaUtil.TellaNoGrid()
        Me.BondsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BondsDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BondsEndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BondsUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BondsHomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        Me.ClientPanel.SuspendLayout()
        CType(Me.PhotoBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BondsPanel.SuspendLayout()
        Me.SpentBondsPanel.SuspendLayout()
        Me.ElementsPanel.SuspendLayout()
        Me.SpentElementsPanel.SuspendLayout()
        CType(Me.GridElementos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoldBondsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBonos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BondsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ShowSpentButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.HideSpentButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 529)
        Me.PanelPie.Size = New System.Drawing.Size(988, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 598)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ShowSpentButton
        '
        Me.ShowSpentButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ShowSpentButton.Appearance = Appearance1
        Me.ShowSpentButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowSpentButton.ConHover = True
        Me.ShowSpentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ShowSpentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowSpentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.ShowSpentButton.Image = Nothing
        Me.ShowSpentButton.Location = New System.Drawing.Point(205, 10)
        Me.ShowSpentButton.Name = "BtnVerGastados"
        Me.ShowSpentButton.PressedAppearance = Appearance1
        Me.ShowSpentButton.Size = New System.Drawing.Size(126, 45)
        Me.ShowSpentButton.TabIndex = 70
        Me.ShowSpentButton.Text = "Mostrar Bonos Gastados"
        Me.ShowSpentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowSpentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance2
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(26, 12)
        Me.PrintButton.Name = "BtnImprimir"
        Me.PrintButton.PressedAppearance = Appearance2
        Me.PrintButton.Size = New System.Drawing.Size(126, 42)
        Me.PrintButton.TabIndex = 64
        Me.PrintButton.Text = "Imprimir Bono"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(667, 12)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(126, 42)
        Me.ExitButton.TabIndex = 63
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance4
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(832, 12)
        Me.AcceptButton.Name = "BtnSeleccionar"
        Me.AcceptButton.PressedAppearance = Appearance4
        Me.AcceptButton.Size = New System.Drawing.Size(126, 42)
        Me.AcceptButton.TabIndex = 62
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'HideSpentButton
        '
        Me.HideSpentButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HideSpentButton.Appearance = Appearance5
        Me.HideSpentButton.BackColor = System.Drawing.Color.Transparent
        Me.HideSpentButton.ConHover = True
        Me.HideSpentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HideSpentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideSpentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.HideSpentButton.Image = Nothing
        Me.HideSpentButton.Location = New System.Drawing.Point(205, 12)
        Me.HideSpentButton.Name = "BtnOcultarGastados"
        Me.HideSpentButton.PressedAppearance = Appearance5
        Me.HideSpentButton.Size = New System.Drawing.Size(126, 45)
        Me.HideSpentButton.TabIndex = 71
        Me.HideSpentButton.Text = "Ocultar Bonos Gastados"
        Me.HideSpentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HideSpentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GridPanel
        '
        Me.GridPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.ClientPanel)
        Me.GridPanel.Controls.Add(Me.BondsPanel)
        Me.GridPanel.Controls.Add(Me.SpentBondsPanel)
        Me.GridPanel.Controls.Add(Me.ElementsPanel)
        Me.GridPanel.Controls.Add(Me.SpentElementsPanel)
        Me.GridPanel.Controls.Add(Me.ElementsDownButton)
        Me.GridPanel.Controls.Add(Me.ElementsEndButton)
        Me.GridPanel.Controls.Add(Me.ElementsUpButton)
        Me.GridPanel.Controls.Add(Me.ElementsHomeButton)
        Me.GridPanel.Controls.Add(Me.GridElementos)
        Me.GridPanel.Controls.Add(Me.GridBonos)
        Me.GridPanel.Controls.Add(Me.BondsDownButton)
        Me.GridPanel.Controls.Add(Me.BondsEndButton)
        Me.GridPanel.Controls.Add(Me.BondsUpButton)
        Me.GridPanel.Controls.Add(Me.BondsHomeButton)
        Me.GridPanel.Location = New System.Drawing.Point(10, 7)
        Me.GridPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.GridPanel.Name = "PanelGrid"
        Me.GridPanel.Size = New System.Drawing.Size(968, 514)
        Me.GridPanel.TabIndex = 44
        '
        'ClientPanel
        '
        Me.ClientPanel.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientPanel.Controls.Add(Me.HistoryButton)
        Me.ClientPanel.Controls.Add(Me.FileButton)
        Me.ClientPanel.Controls.Add(Me.PhotoBox)
        Me.ClientPanel.Controls.Add(Me.CustomerNameLabel)
        Me.ClientPanel.Location = New System.Drawing.Point(20, 7)
        Me.ClientPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ClientPanel.Name = "PanelCliente"
        Me.ClientPanel.Size = New System.Drawing.Size(439, 135)
        Me.ClientPanel.TabIndex = 185
        '
        'HistoryButton
        '
        Me.HistoryButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HistoryButton.Appearance = Appearance6
        Me.HistoryButton.BackColor = System.Drawing.Color.Transparent
        Me.HistoryButton.ConHover = True
        Me.HistoryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HistoryButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.HistoryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistoryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.HistoryButton.Image = Nothing
        Me.HistoryButton.Location = New System.Drawing.Point(240, 7)
        Me.HistoryButton.Name = "BtnHistorial"
        Me.HistoryButton.PressedAppearance = Appearance6
        Me.HistoryButton.Size = New System.Drawing.Size(86, 35)
        Me.HistoryButton.TabIndex = 187
        Me.HistoryButton.Text = "Historial"
        Me.HistoryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HistoryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FileButton
        '
        Me.FileButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FileButton.Appearance = Appearance7
        Me.FileButton.BackColor = System.Drawing.Color.Transparent
        Me.FileButton.ConHover = True
        Me.FileButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FileButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FileButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.FileButton.Image = Nothing
        Me.FileButton.Location = New System.Drawing.Point(143, 7)
        Me.FileButton.Name = "BtnFicha"
        Me.FileButton.PressedAppearance = Appearance7
        Me.FileButton.Size = New System.Drawing.Size(86, 35)
        Me.FileButton.TabIndex = 65
        Me.FileButton.Text = "Ficha"
        Me.FileButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FileButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PhotoBox
        '
        Me.PhotoBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhotoBox.Location = New System.Drawing.Point(10, 6)
        Me.PhotoBox.Name = "Foto"
        Me.PhotoBox.Size = New System.Drawing.Size(120, 120)
        Me.PhotoBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PhotoBox.TabIndex = 186
        Me.PhotoBox.TabStop = False
        '
        'CustomerNameLabel
        '
        Me.CustomerNameLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomerNameLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameLabel.Location = New System.Drawing.Point(137, 82)
        Me.CustomerNameLabel.Name = "LblNombre"
        Me.CustomerNameLabel.Size = New System.Drawing.Size(278, 43)
        Me.CustomerNameLabel.TabIndex = 184
        Me.CustomerNameLabel.Text = "FULANITO DE TAL"
        Me.CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'BondsPanel
        '
        Me.BondsPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BondsPanel.BackColor = System.Drawing.Color.Azure
        Me.BondsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BondsPanel.Controls.Add(Me.BondsCountLabel)
        Me.BondsPanel.Controls.Add(Me.BondsTitleLabel)
        Me.BondsPanel.Location = New System.Drawing.Point(18, 478)
        Me.BondsPanel.Name = "Panel2"
        Me.BondsPanel.Size = New System.Drawing.Size(195, 22)
        Me.BondsPanel.TabIndex = 184
        '
        'BondsCountLabel
        '
        Me.BondsCountLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BondsCountLabel.Location = New System.Drawing.Point(113, 2)
        Me.BondsCountLabel.Name = "LblBonos"
        Me.BondsCountLabel.Size = New System.Drawing.Size(41, 16)
        Me.BondsCountLabel.TabIndex = 183
        Me.BondsCountLabel.Text = "15"
        Me.BondsCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BondsTitleLabel
        '
        Me.BondsTitleLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BondsTitleLabel.Location = New System.Drawing.Point(25, 2)
        Me.BondsTitleLabel.Name = "Label1"
        Me.BondsTitleLabel.Size = New System.Drawing.Size(74, 16)
        Me.BondsTitleLabel.TabIndex = 183
        Me.BondsTitleLabel.Text = "Bonos"
        Me.BondsTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpentBondsPanel
        '
        Me.SpentBondsPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SpentBondsPanel.BackColor = System.Drawing.Color.Lavender
        Me.SpentBondsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpentBondsPanel.Controls.Add(Me.SpentBondsCountLabel)
        Me.SpentBondsPanel.Controls.Add(Me.SpentBondsTitleLabel)
        Me.SpentBondsPanel.Location = New System.Drawing.Point(211, 478)
        Me.SpentBondsPanel.Name = "Panel3"
        Me.SpentBondsPanel.Size = New System.Drawing.Size(195, 22)
        Me.SpentBondsPanel.TabIndex = 183
        '
        'SpentBondsCountLabel
        '
        Me.SpentBondsCountLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpentBondsCountLabel.Location = New System.Drawing.Point(113, 2)
        Me.SpentBondsCountLabel.Name = "LblGastadosB"
        Me.SpentBondsCountLabel.Size = New System.Drawing.Size(41, 16)
        Me.SpentBondsCountLabel.TabIndex = 184
        Me.SpentBondsCountLabel.Text = "15"
        Me.SpentBondsCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SpentBondsTitleLabel
        '
        Me.SpentBondsTitleLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpentBondsTitleLabel.Location = New System.Drawing.Point(25, 2)
        Me.SpentBondsTitleLabel.Name = "Label5"
        Me.SpentBondsTitleLabel.Size = New System.Drawing.Size(89, 16)
        Me.SpentBondsTitleLabel.TabIndex = 183
        Me.SpentBondsTitleLabel.Text = "Gastados"
        Me.SpentBondsTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ElementsPanel
        '
        Me.ElementsPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElementsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ElementsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementsPanel.Controls.Add(Me.ElementsCountLabel)
        Me.ElementsPanel.Controls.Add(Me.Label2)
        Me.ElementsPanel.Location = New System.Drawing.Point(489, 478)
        Me.ElementsPanel.Name = "Panel7"
        Me.ElementsPanel.Size = New System.Drawing.Size(205, 22)
        Me.ElementsPanel.TabIndex = 182
        '
        'ElementsCountLabel
        '
        Me.ElementsCountLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementsCountLabel.Location = New System.Drawing.Point(130, 2)
        Me.ElementsCountLabel.Name = "LblElementos"
        Me.ElementsCountLabel.Size = New System.Drawing.Size(41, 16)
        Me.ElementsCountLabel.TabIndex = 183
        Me.ElementsCountLabel.Text = "15"
        Me.ElementsCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(26, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 16)
        Me.Label2.TabIndex = 183
        Me.Label2.Text = "Elementos"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpentElementsPanel
        '
        Me.SpentElementsPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpentElementsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.SpentElementsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpentElementsPanel.Controls.Add(Me.SpentElementsLabel)
        Me.SpentElementsPanel.Controls.Add(Me.Label3)
        Me.SpentElementsPanel.Location = New System.Drawing.Point(693, 478)
        Me.SpentElementsPanel.Name = "Panel6"
        Me.SpentElementsPanel.Size = New System.Drawing.Size(204, 22)
        Me.SpentElementsPanel.TabIndex = 181
        '
        'SpentElementsLabel
        '
        Me.SpentElementsLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpentElementsLabel.Location = New System.Drawing.Point(130, 2)
        Me.SpentElementsLabel.Name = "LblGastadosE"
        Me.SpentElementsLabel.Size = New System.Drawing.Size(41, 16)
        Me.SpentElementsLabel.TabIndex = 184
        Me.SpentElementsLabel.Text = "15"
        Me.SpentElementsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 16)
        Me.Label3.TabIndex = 183
        Me.Label3.Text = "Gastados"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ElementsDownButton
        '
        Me.ElementsDownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElementsDownButton.Appearance = Appearance8
        Me.ElementsDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ElementsDownButton.ConHover = True
        Me.ElementsDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ElementsDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ElementsDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementsDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.ElementsDownButton.Image = Nothing
        Me.ElementsDownButton.Location = New System.Drawing.Point(903, 382)
        Me.ElementsDownButton.Name = "BtnDownE"
        Me.ElementsDownButton.PressedAppearance = Appearance8
        Me.ElementsDownButton.Size = New System.Drawing.Size(45, 45)
        Me.ElementsDownButton.TabIndex = 87
        Me.ElementsDownButton.Text = Nothing
        Me.ElementsDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ElementsDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'ElementsEndButton
        '
        Me.ElementsEndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElementsEndButton.Appearance = Appearance9
        Me.ElementsEndButton.BackColor = System.Drawing.Color.Transparent
        Me.ElementsEndButton.ConHover = True
        Me.ElementsEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ElementsEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ElementsEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementsEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.ElementsEndButton.Image = Nothing
        Me.ElementsEndButton.Location = New System.Drawing.Point(903, 433)
        Me.ElementsEndButton.Name = "BtnFinE"
        Me.ElementsEndButton.PressedAppearance = Appearance9
        Me.ElementsEndButton.Size = New System.Drawing.Size(45, 45)
        Me.ElementsEndButton.TabIndex = 86
        Me.ElementsEndButton.Text = Nothing
        Me.ElementsEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ElementsEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'ElementsUpButton
        '
        Me.ElementsUpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElementsUpButton.Appearance = Appearance10
        Me.ElementsUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ElementsUpButton.ConHover = True
        Me.ElementsUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ElementsUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ElementsUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementsUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.ElementsUpButton.Image = Nothing
        Me.ElementsUpButton.Location = New System.Drawing.Point(903, 60)
        Me.ElementsUpButton.Name = "BtnUpE"
        Me.ElementsUpButton.PressedAppearance = Appearance10
        Me.ElementsUpButton.Size = New System.Drawing.Size(45, 45)
        Me.ElementsUpButton.TabIndex = 85
        Me.ElementsUpButton.Text = Nothing
        Me.ElementsUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ElementsUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'ElementsHomeButton
        '
        Me.ElementsHomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElementsHomeButton.Appearance = Appearance11
        Me.ElementsHomeButton.BackColor = System.Drawing.Color.Transparent
        Me.ElementsHomeButton.ConHover = True
        Me.ElementsHomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ElementsHomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ElementsHomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementsHomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.ElementsHomeButton.Image = Nothing
        Me.ElementsHomeButton.Location = New System.Drawing.Point(903, 9)
        Me.ElementsHomeButton.Name = "BtnInicioE"
        Me.ElementsHomeButton.PressedAppearance = Appearance11
        Me.ElementsHomeButton.Size = New System.Drawing.Size(45, 45)
        Me.ElementsHomeButton.TabIndex = 84
        Me.ElementsHomeButton.Text = Nothing
        Me.ElementsHomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ElementsHomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'GridElementos
        '
        Me.GridElementos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridElementos.ArribaAbajo = False
        Me.GridElementos.AsignarLayoutEdicion = False
        Me.GridElementos.AsignarLayoutLectura = False
        Me.GridElementos.BloquearEdicion = False
        Me.GridElementos.DataSource = Me.LinesBindingSource
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridElementos.DisplayLayout.Appearance = Appearance12
        UltraGridColumn10.Header.Caption = "Número"
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn12.Header.VisiblePosition = 2
        UltraGridColumn13.Header.VisiblePosition = 3
        UltraGridColumn14.Header.VisiblePosition = 4
        UltraGridColumn15.Header.VisiblePosition = 5
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        UltraGridBand1.Indentation = 0
        Me.GridElementos.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridElementos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridElementos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridElementos.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.GridElementos.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance13.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.GridElementos.DisplayLayout.GroupByBox.Appearance = Appearance13
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridElementos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance14
        Me.GridElementos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridElementos.DisplayLayout.GroupByBox.Hidden = True
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance15.BackColor2 = System.Drawing.SystemColors.Control
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridElementos.DisplayLayout.GroupByBox.PromptAppearance = Appearance15
        Me.GridElementos.DisplayLayout.InterBandSpacing = 0
        Me.GridElementos.DisplayLayout.MaxColScrollRegions = 1
        Me.GridElementos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridElementos.DisplayLayout.Override.ActiveCellAppearance = Appearance16
        Me.GridElementos.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridElementos.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridElementos.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridElementos.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridElementos.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridElementos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridElementos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridElementos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Me.GridElementos.DisplayLayout.Override.CardAreaAppearance = Appearance17
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Appearance18.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.GridElementos.DisplayLayout.Override.CellAppearance = Appearance18
        Me.GridElementos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.GridElementos.DisplayLayout.Override.CellPadding = 0
        Appearance19.BackColor = System.Drawing.SystemColors.Control
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.GridElementos.DisplayLayout.Override.GroupByRowAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.FontData.SizeInPoints = 12.0!
        Appearance20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance20.TextHAlign = Infragistics.Win.HAlign.Left
        Me.GridElementos.DisplayLayout.Override.HeaderAppearance = Appearance20
        Me.GridElementos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.[Select]
        Me.GridElementos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.GridElementos.DisplayLayout.Override.RowAlternateAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance22.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance22.FontData.BoldAsString = "True"
        Appearance22.FontData.SizeInPoints = 14.0!
        Me.GridElementos.DisplayLayout.Override.RowAppearance = Appearance22
        Me.GridElementos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridElementos.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.GridElementos.DisplayLayout.Override.SelectedRowAppearance = Appearance23
        Me.GridElementos.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridElementos.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridElementos.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GridElementos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me.GridElementos.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridElementos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridElementos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridElementos.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.GridElementos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridElementos.Location = New System.Drawing.Point(489, 9)
        Me.GridElementos.Name = "GridElementos"
        Me.GridElementos.Size = New System.Drawing.Size(408, 467)
        Me.GridElementos.TabIndex = 83
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "Pel_BonosVendidos_Lineas"
        Me.LinesBindingSource.DataSource = Me.SoldBondsDataSet
        '
        'SoldBondsDataSet
        '
        Me.SoldBondsDataSet.DataSetName = "DsBonosVendidos"
        Me.SoldBondsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridBonos
        '
        Me.GridBonos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridBonos.ArribaAbajo = False
        Me.GridBonos.AsignarLayoutEdicion = False
        Me.GridBonos.AsignarLayoutLectura = False
        Me.GridBonos.BloquearEdicion = False
        Me.GridBonos.DataSource = Me.BondsBindingSource
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.GridBonos.DisplayLayout.Appearance = Appearance25
        UltraGridColumn1.Header.Caption = "Número"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn9.Header.VisiblePosition = 6
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn9})
        UltraGridBand3.Indentation = 0
        UltraGridBand4.ColHeadersVisible = False
        UltraGridColumn16.Header.VisiblePosition = 0
        UltraGridColumn17.Header.VisiblePosition = 1
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridColumn19.Header.VisiblePosition = 3
        UltraGridColumn20.Header.VisiblePosition = 4
        UltraGridColumn21.Header.VisiblePosition = 5
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21})
        UltraGridBand4.Indentation = 0
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer))
        UltraGridBand4.Override.RowAlternateAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance27.FontData.BoldAsString = "False"
        UltraGridBand4.Override.RowAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(32, Byte), Integer))
        UltraGridBand4.Override.SelectedRowAppearance = Appearance28
        Me.GridBonos.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.GridBonos.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.GridBonos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridBonos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridBonos.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.GridBonos.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance29.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance29.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance29.BorderColor = System.Drawing.SystemColors.Window
        Me.GridBonos.DisplayLayout.GroupByBox.Appearance = Appearance29
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridBonos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance30
        Me.GridBonos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridBonos.DisplayLayout.GroupByBox.Hidden = True
        Appearance31.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance31.BackColor2 = System.Drawing.SystemColors.Control
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance31.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridBonos.DisplayLayout.GroupByBox.PromptAppearance = Appearance31
        Me.GridBonos.DisplayLayout.InterBandSpacing = 0
        Me.GridBonos.DisplayLayout.MaxColScrollRegions = 1
        Me.GridBonos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridBonos.DisplayLayout.Override.ActiveCellAppearance = Appearance32
        Appearance33.BackColor = System.Drawing.Color.LemonChiffon
        Me.GridBonos.DisplayLayout.Override.ActiveRowAppearance = Appearance33
        Me.GridBonos.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridBonos.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridBonos.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridBonos.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridBonos.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridBonos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridBonos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridBonos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Me.GridBonos.DisplayLayout.Override.CardAreaAppearance = Appearance34
        Appearance35.BorderColor = System.Drawing.Color.Silver
        Appearance35.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.GridBonos.DisplayLayout.Override.CellAppearance = Appearance35
        Me.GridBonos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.GridBonos.DisplayLayout.Override.CellPadding = 0
        Appearance36.BackColor = System.Drawing.SystemColors.Control
        Appearance36.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance36.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance36.BorderColor = System.Drawing.SystemColors.Window
        Me.GridBonos.DisplayLayout.Override.GroupByRowAppearance = Appearance36
        Appearance37.BackColor = System.Drawing.Color.Lavender
        Appearance37.BackColor2 = System.Drawing.Color.SlateGray
        Appearance37.FontData.SizeInPoints = 12.0!
        Appearance37.ForeColor = System.Drawing.Color.Black
        Appearance37.TextHAlign = Infragistics.Win.HAlign.Left
        Me.GridBonos.DisplayLayout.Override.HeaderAppearance = Appearance37
        Me.GridBonos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.[Select]
        Me.GridBonos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance38.BackColor = System.Drawing.Color.Azure
        Me.GridBonos.DisplayLayout.Override.RowAlternateAppearance = Appearance38
        Appearance39.BackColor = System.Drawing.Color.Lavender
        Appearance39.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance39.FontData.BoldAsString = "True"
        Appearance39.FontData.SizeInPoints = 14.0!
        Me.GridBonos.DisplayLayout.Override.RowAppearance = Appearance39
        Me.GridBonos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridBonos.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridBonos.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridBonos.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridBonos.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GridBonos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance40
        Me.GridBonos.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridBonos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridBonos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridBonos.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridBonos.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.GridBonos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridBonos.Location = New System.Drawing.Point(18, 149)
        Me.GridBonos.Name = "GridBonos"
        Me.GridBonos.Size = New System.Drawing.Size(388, 329)
        Me.GridBonos.TabIndex = 83
        '
        'BondsBindingSource
        '
        Me.BondsBindingSource.DataMember = "Pel_BonosVendidos"
        Me.BondsBindingSource.DataSource = Me.SoldBondsDataSet
        '
        'BondsDownButton
        '
        Me.BondsDownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BondsDownButton.Appearance = Appearance41
        Me.BondsDownButton.BackColor = System.Drawing.Color.Transparent
        Me.BondsDownButton.ConHover = True
        Me.BondsDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BondsDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BondsDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BondsDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.BondsDownButton.Image = Nothing
        Me.BondsDownButton.Location = New System.Drawing.Point(412, 382)
        Me.BondsDownButton.Name = "BtnDownB"
        Me.BondsDownButton.PressedAppearance = Appearance41
        Me.BondsDownButton.Size = New System.Drawing.Size(45, 45)
        Me.BondsDownButton.TabIndex = 83
        Me.BondsDownButton.Text = Nothing
        Me.BondsDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BondsDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'BondsEndButton
        '
        Me.BondsEndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BondsEndButton.Appearance = Appearance42
        Me.BondsEndButton.BackColor = System.Drawing.Color.Transparent
        Me.BondsEndButton.ConHover = True
        Me.BondsEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BondsEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BondsEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BondsEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.BondsEndButton.Image = Nothing
        Me.BondsEndButton.Location = New System.Drawing.Point(412, 433)
        Me.BondsEndButton.Name = "BtnFinB"
        Me.BondsEndButton.PressedAppearance = Appearance42
        Me.BondsEndButton.Size = New System.Drawing.Size(45, 45)
        Me.BondsEndButton.TabIndex = 82
        Me.BondsEndButton.Text = Nothing
        Me.BondsEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BondsEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'BondsUpButton
        '
        Me.BondsUpButton.Appearance = Appearance43
        Me.BondsUpButton.BackColor = System.Drawing.Color.Transparent
        Me.BondsUpButton.ConHover = True
        Me.BondsUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BondsUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BondsUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BondsUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.BondsUpButton.Image = Nothing
        Me.BondsUpButton.Location = New System.Drawing.Point(412, 200)
        Me.BondsUpButton.Name = "BtnUpB"
        Me.BondsUpButton.PressedAppearance = Appearance43
        Me.BondsUpButton.Size = New System.Drawing.Size(45, 45)
        Me.BondsUpButton.TabIndex = 80
        Me.BondsUpButton.Text = Nothing
        Me.BondsUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BondsUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'BondsHomeButton
        '
        Me.BondsHomeButton.Appearance = Appearance44
        Me.BondsHomeButton.BackColor = System.Drawing.Color.Transparent
        Me.BondsHomeButton.ConHover = True
        Me.BondsHomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BondsHomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BondsHomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BondsHomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.BondsHomeButton.Image = Nothing
        Me.BondsHomeButton.Location = New System.Drawing.Point(412, 149)
        Me.BondsHomeButton.Name = "BtnInicioB"
        Me.BondsHomeButton.PressedAppearance = Appearance44
        Me.BondsHomeButton.Size = New System.Drawing.Size(45, 45)
        Me.BondsHomeButton.TabIndex = 79
        Me.BondsHomeButton.Text = Nothing
        Me.BondsHomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BondsHomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'SoldBondsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 598)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvBonos"
        Me.Text = "BONOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        Me.ClientPanel.ResumeLayout(False)
        CType(Me.PhotoBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BondsPanel.ResumeLayout(False)
        Me.SpentBondsPanel.ResumeLayout(False)
        Me.ElementsPanel.ResumeLayout(False)
        Me.SpentElementsPanel.ResumeLayout(False)
        CType(Me.GridElementos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoldBondsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBonos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BondsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ShowSpentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SoldBondsDataSet As CapaDatos.DsBonosVendidos
    Friend WithEvents BondsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HideSpentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridBonos As CapaUtil.TellaNoGrid
    Friend WithEvents GridElementos As CapaUtil.TellaNoGrid
    Friend WithEvents ElementsDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ElementsEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ElementsUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ElementsHomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BondsDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BondsEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BondsUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BondsHomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ElementsCountLabel As System.Windows.Forms.Label
    Friend WithEvents ElementsPanel As System.Windows.Forms.Panel
    Friend WithEvents SpentElementsPanel As System.Windows.Forms.Panel
    Friend WithEvents SpentElementsLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BondsPanel As System.Windows.Forms.Panel
    Friend WithEvents BondsTitleLabel As System.Windows.Forms.Label
    Friend WithEvents BondsCountLabel As System.Windows.Forms.Label
    Friend WithEvents SpentBondsPanel As System.Windows.Forms.Panel
    Friend WithEvents SpentBondsCountLabel As System.Windows.Forms.Label
    Friend WithEvents SpentBondsTitleLabel As System.Windows.Forms.Label
    Friend WithEvents ClientPanel As System.Windows.Forms.Panel
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents PhotoBox As CapaUtil.TellaNoPictureBinding
    Friend WithEvents HistoryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FileButton As CapaUtil.TellaNoBotonSinFoco
End Class
