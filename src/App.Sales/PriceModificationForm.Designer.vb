Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PriceModificationForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Arreglos_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Manual")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.Keypad = New CapaUtil.zCalculadora()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CodeValueLabel = New System.Windows.Forms.Label()
        Me.DescriptionValueLabel = New System.Windows.Forms.Label()
        Me.CodeHeaderLabel = New System.Windows.Forms.Label()
        Me.PriceGroup = New System.Windows.Forms.GroupBox()
        Me.RecoverAllButton = New CapaUtil.TellaNoBotonClick()
        Me.RecoverPrice5Button = New CapaUtil.TellaNoBotonClick()
        Me.RecoverPrice4Button = New CapaUtil.TellaNoBotonClick()
        Me.RecoverPrice3Button = New CapaUtil.TellaNoBotonClick()
        Me.RecoverPrice2Button = New CapaUtil.TellaNoBotonClick()
        Me.RecoverPrice1Button = New CapaUtil.TellaNoBotonClick()
        Me.ChangeAllButton = New CapaUtil.TellaNoBotonClick()
        Me.ChangePrice5Button = New CapaUtil.TellaNoBotonClick()
        Me.ChangePrice4Button = New CapaUtil.TellaNoBotonClick()
        Me.ChangePrice3Button = New CapaUtil.TellaNoBotonClick()
        Me.ChangePrice2Button = New CapaUtil.TellaNoBotonClick()
        Me.ChangePrice1Button = New CapaUtil.TellaNoBotonClick()
        Me.PriceValueLabel5 = New System.Windows.Forms.Label()
        Me.PriceValueLabel4 = New System.Windows.Forms.Label()
        Me.PriceValueLabel3 = New System.Windows.Forms.Label()
        Me.PriceValueLabel2 = New System.Windows.Forms.Label()
        Me.PriceLabel5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PriceLabel1 = New System.Windows.Forms.Label()
        Me.PriceValueLabel1 = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PriceGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 626)
        Me.PanelPie.Size = New System.Drawing.Size(713, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(713, 695)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.Grid)
        Me.ContentPanel.Controls.Add(Me.Keypad)
        Me.ContentPanel.Controls.Add(Me.Label2)
        Me.ContentPanel.Controls.Add(Me.CodeValueLabel)
        Me.ContentPanel.Controls.Add(Me.DescriptionValueLabel)
        Me.ContentPanel.Controls.Add(Me.CodeHeaderLabel)
        Me.ContentPanel.Controls.Add(Me.PriceGroup)
        Me.ContentPanel.Location = New System.Drawing.Point(5, 3)
        Me.ContentPanel.Name = "Panel5"
        Me.ContentPanel.Size = New System.Drawing.Size(701, 620)
        Me.ContentPanel.TabIndex = 68
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = True
        Me.Grid.BloquearEdicion = False
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 56
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 86
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 57
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn4.CellAppearance = Appearance1
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn4.Header.Appearance = Appearance2
        UltraGridColumn4.Header.Caption = "Descripción"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 180
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn5.CellAppearance = Appearance3
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn5.Header.Appearance = Appearance5
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 60
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 93
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn7.CellAppearance = Appearance7
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn7.Header.Appearance = Appearance8
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.VertScrollBar = True
        UltraGridColumn7.Width = 305
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.BackColor2 = System.Drawing.Color.SlateGray
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.Grid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance4
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Me.Grid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance11.BackColor = System.Drawing.Color.SlateGray
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Appearance11.ForeColor = System.Drawing.Color.White
        Me.Grid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance11
        Me.Grid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(6, 67)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(688, 223)
        Me.Grid.TabIndex = 149
        '
        'Keypad
        '
        Me.Keypad.AnguloGradienteTeclas = 40.0!
        Me.Keypad.BackColor = System.Drawing.Color.Black
        Me.Keypad.BackColorInterior = System.Drawing.Color.White
        Me.Keypad.BackColorPantalla = System.Drawing.Color.Black
        Me.Keypad.BordeExternoTeclas = 3
        Me.Keypad.BordeInternoTeclas = 2
        Me.Keypad.BorderColor = System.Drawing.Color.Black
        Me.Keypad.BorderRadius = 0
        Me.Keypad.BorderSize = 1
        Me.Keypad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Keypad.CerosALaIzquierda = False
        Me.Keypad.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Keypad.ColorTexto = System.Drawing.Color.Empty
        Me.Keypad.EnabledTeclas = True
        Me.Keypad.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Keypad.ForeColorPantalla = System.Drawing.Color.White
        Me.Keypad.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Keypad.LabCal = ""
        Me.Keypad.Location = New System.Drawing.Point(383, 303)
        Me.Keypad.MargenDer = 3
        Me.Keypad.MargenInf = 4
        Me.Keypad.MargenIzq = 3
        Me.Keypad.MargenSup = 3
        Me.Keypad.Name = "ZCalculadora1"
        Me.Keypad.PantallaHeight = 25
        Me.Keypad.PantallaVisible = True
        Me.Keypad.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Keypad.RadioTeclas = 4
        Me.Keypad.SeparacionVerBtn = 0
        Me.Keypad.SeparacionVerPant = 5
        Me.Keypad.SeperacionHorBtn = 0
        Me.Keypad.Size = New System.Drawing.Size(310, 305)
        Me.Keypad.TabIndex = 0
        Me.Keypad.TabStop = False
        Me.Keypad.TamanyoSombraTeclas = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(154, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(540, 27)
        Me.Label2.TabIndex = 148
        Me.Label2.Text = "Descripción"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CodeValueLabel
        '
        Me.CodeValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodeValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeValueLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeValueLabel.ForeColor = System.Drawing.Color.Black
        Me.CodeValueLabel.Location = New System.Drawing.Point(7, 39)
        Me.CodeValueLabel.Name = "LabelCodigo"
        Me.CodeValueLabel.Size = New System.Drawing.Size(141, 25)
        Me.CodeValueLabel.TabIndex = 145
        Me.CodeValueLabel.Text = "8888888888888"
        Me.CodeValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DescriptionValueLabel
        '
        Me.DescriptionValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescriptionValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionValueLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionValueLabel.ForeColor = System.Drawing.Color.Black
        Me.DescriptionValueLabel.Location = New System.Drawing.Point(154, 40)
        Me.DescriptionValueLabel.Name = "LabelDescripcion"
        Me.DescriptionValueLabel.Size = New System.Drawing.Size(540, 24)
        Me.DescriptionValueLabel.TabIndex = 146
        Me.DescriptionValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CodeHeaderLabel
        '
        Me.CodeHeaderLabel.BackColor = System.Drawing.Color.White
        Me.CodeHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeHeaderLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeHeaderLabel.ForeColor = System.Drawing.Color.Black
        Me.CodeHeaderLabel.Location = New System.Drawing.Point(7, 11)
        Me.CodeHeaderLabel.Name = "Label1"
        Me.CodeHeaderLabel.Size = New System.Drawing.Size(141, 27)
        Me.CodeHeaderLabel.TabIndex = 147
        Me.CodeHeaderLabel.Text = "Código"
        Me.CodeHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PriceGroup
        '
        Me.PriceGroup.Controls.Add(Me.RecoverAllButton)
        Me.PriceGroup.Controls.Add(Me.RecoverPrice5Button)
        Me.PriceGroup.Controls.Add(Me.RecoverPrice4Button)
        Me.PriceGroup.Controls.Add(Me.RecoverPrice3Button)
        Me.PriceGroup.Controls.Add(Me.RecoverPrice2Button)
        Me.PriceGroup.Controls.Add(Me.RecoverPrice1Button)
        Me.PriceGroup.Controls.Add(Me.ChangeAllButton)
        Me.PriceGroup.Controls.Add(Me.ChangePrice5Button)
        Me.PriceGroup.Controls.Add(Me.ChangePrice4Button)
        Me.PriceGroup.Controls.Add(Me.ChangePrice3Button)
        Me.PriceGroup.Controls.Add(Me.ChangePrice2Button)
        Me.PriceGroup.Controls.Add(Me.ChangePrice1Button)
        Me.PriceGroup.Controls.Add(Me.PriceValueLabel5)
        Me.PriceGroup.Controls.Add(Me.PriceValueLabel4)
        Me.PriceGroup.Controls.Add(Me.PriceValueLabel3)
        Me.PriceGroup.Controls.Add(Me.PriceValueLabel2)
        Me.PriceGroup.Controls.Add(Me.PriceLabel5)
        Me.PriceGroup.Controls.Add(Me.Label6)
        Me.PriceGroup.Controls.Add(Me.Label4)
        Me.PriceGroup.Controls.Add(Me.Label3)
        Me.PriceGroup.Controls.Add(Me.PriceLabel1)
        Me.PriceGroup.Controls.Add(Me.PriceValueLabel1)
        Me.PriceGroup.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceGroup.ForeColor = System.Drawing.Color.Navy
        Me.PriceGroup.Location = New System.Drawing.Point(6, 303)
        Me.PriceGroup.Name = "PanelPreciosTPV"
        Me.PriceGroup.Size = New System.Drawing.Size(371, 305)
        Me.PriceGroup.TabIndex = 144
        Me.PriceGroup.TabStop = False
        Me.PriceGroup.Text = "Precios Artículo"
        '
        'RecoverAllButton
        '
        Me.RecoverAllButton.BackColor = System.Drawing.Color.Transparent
        Me.RecoverAllButton.CausesValidation = False
        Me.RecoverAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecoverAllButton.Location = New System.Drawing.Point(17, 264)
        Me.RecoverAllButton.Name = "BtnRecuperarTodos"
        Me.RecoverAllButton.Size = New System.Drawing.Size(246, 28)
        Me.RecoverAllButton.TabIndex = 156
        Me.RecoverAllButton.TabStop = False
        Me.RecoverAllButton.Tag = "2"
        Me.RecoverAllButton.Text = "Recuperar todos los precios originales"
        Me.RecoverAllButton.UseVisualStyleBackColor = False
        '
        'RecoverPrice5Button
        '
        Me.RecoverPrice5Button.BackColor = System.Drawing.Color.Transparent
        Me.RecoverPrice5Button.CausesValidation = False
        Me.RecoverPrice5Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecoverPrice5Button.ForeColor = System.Drawing.Color.Black
        Me.RecoverPrice5Button.Location = New System.Drawing.Point(317, 185)
        Me.RecoverPrice5Button.Name = "BtnRecuperaPrecio5"
        Me.RecoverPrice5Button.Size = New System.Drawing.Size(42, 23)
        Me.RecoverPrice5Button.TabIndex = 155
        Me.RecoverPrice5Button.TabStop = False
        Me.RecoverPrice5Button.Tag = "5"
        Me.RecoverPrice5Button.Text = "X"
        Me.RecoverPrice5Button.UseVisualStyleBackColor = False
        '
        'RecoverPrice4Button
        '
        Me.RecoverPrice4Button.BackColor = System.Drawing.Color.Transparent
        Me.RecoverPrice4Button.CausesValidation = False
        Me.RecoverPrice4Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecoverPrice4Button.ForeColor = System.Drawing.Color.Black
        Me.RecoverPrice4Button.Location = New System.Drawing.Point(317, 148)
        Me.RecoverPrice4Button.Name = "BtnRecuperaPrecio4"
        Me.RecoverPrice4Button.Size = New System.Drawing.Size(42, 23)
        Me.RecoverPrice4Button.TabIndex = 154
        Me.RecoverPrice4Button.TabStop = False
        Me.RecoverPrice4Button.Tag = "4"
        Me.RecoverPrice4Button.Text = "X"
        Me.RecoverPrice4Button.UseVisualStyleBackColor = False
        '
        'RecoverPrice3Button
        '
        Me.RecoverPrice3Button.BackColor = System.Drawing.Color.Transparent
        Me.RecoverPrice3Button.CausesValidation = False
        Me.RecoverPrice3Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecoverPrice3Button.ForeColor = System.Drawing.Color.Black
        Me.RecoverPrice3Button.Location = New System.Drawing.Point(317, 111)
        Me.RecoverPrice3Button.Name = "BtnRecuperaPrecio3"
        Me.RecoverPrice3Button.Size = New System.Drawing.Size(42, 23)
        Me.RecoverPrice3Button.TabIndex = 153
        Me.RecoverPrice3Button.TabStop = False
        Me.RecoverPrice3Button.Tag = "3"
        Me.RecoverPrice3Button.Text = "X"
        Me.RecoverPrice3Button.UseVisualStyleBackColor = False
        '
        'RecoverPrice2Button
        '
        Me.RecoverPrice2Button.BackColor = System.Drawing.Color.Transparent
        Me.RecoverPrice2Button.CausesValidation = False
        Me.RecoverPrice2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecoverPrice2Button.ForeColor = System.Drawing.Color.Black
        Me.RecoverPrice2Button.Location = New System.Drawing.Point(317, 74)
        Me.RecoverPrice2Button.Name = "BtnRecuperaPrecio2"
        Me.RecoverPrice2Button.Size = New System.Drawing.Size(42, 23)
        Me.RecoverPrice2Button.TabIndex = 152
        Me.RecoverPrice2Button.TabStop = False
        Me.RecoverPrice2Button.Tag = "2"
        Me.RecoverPrice2Button.Text = "X"
        Me.RecoverPrice2Button.UseVisualStyleBackColor = False
        '
        'RecoverPrice1Button
        '
        Me.RecoverPrice1Button.BackColor = System.Drawing.Color.Transparent
        Me.RecoverPrice1Button.CausesValidation = False
        Me.RecoverPrice1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecoverPrice1Button.ForeColor = System.Drawing.Color.Black
        Me.RecoverPrice1Button.Location = New System.Drawing.Point(317, 34)
        Me.RecoverPrice1Button.Name = "BtnRecuperaPrecio1"
        Me.RecoverPrice1Button.Size = New System.Drawing.Size(42, 25)
        Me.RecoverPrice1Button.TabIndex = 151
        Me.RecoverPrice1Button.TabStop = False
        Me.RecoverPrice1Button.Tag = "1"
        Me.RecoverPrice1Button.Text = "X"
        Me.RecoverPrice1Button.UseVisualStyleBackColor = False
        '
        'ChangeAllButton
        '
        Me.ChangeAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ChangeAllButton.CausesValidation = False
        Me.ChangeAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeAllButton.Location = New System.Drawing.Point(17, 223)
        Me.ChangeAllButton.Name = "BtnCambiarTodos"
        Me.ChangeAllButton.Size = New System.Drawing.Size(246, 28)
        Me.ChangeAllButton.TabIndex = 150
        Me.ChangeAllButton.TabStop = False
        Me.ChangeAllButton.Tag = "2"
        Me.ChangeAllButton.Text = "Cambiar todos los precios"
        Me.ChangeAllButton.UseVisualStyleBackColor = False
        '
        'ChangePrice5Button
        '
        Me.ChangePrice5Button.BackColor = System.Drawing.Color.Transparent
        Me.ChangePrice5Button.CausesValidation = False
        Me.ChangePrice5Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangePrice5Button.ForeColor = System.Drawing.Color.Black
        Me.ChangePrice5Button.Location = New System.Drawing.Point(269, 185)
        Me.ChangePrice5Button.Name = "BtnCambioPrecio5"
        Me.ChangePrice5Button.Size = New System.Drawing.Size(42, 23)
        Me.ChangePrice5Button.TabIndex = 149
        Me.ChangePrice5Button.TabStop = False
        Me.ChangePrice5Button.Tag = "5"
        Me.ChangePrice5Button.Text = ". . ."
        Me.ChangePrice5Button.UseVisualStyleBackColor = False
        '
        'ChangePrice4Button
        '
        Me.ChangePrice4Button.BackColor = System.Drawing.Color.Transparent
        Me.ChangePrice4Button.CausesValidation = False
        Me.ChangePrice4Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangePrice4Button.ForeColor = System.Drawing.Color.Black
        Me.ChangePrice4Button.Location = New System.Drawing.Point(269, 148)
        Me.ChangePrice4Button.Name = "BtnCambioPrecio4"
        Me.ChangePrice4Button.Size = New System.Drawing.Size(42, 23)
        Me.ChangePrice4Button.TabIndex = 148
        Me.ChangePrice4Button.TabStop = False
        Me.ChangePrice4Button.Tag = "4"
        Me.ChangePrice4Button.Text = ". . ."
        Me.ChangePrice4Button.UseVisualStyleBackColor = False
        '
        'ChangePrice3Button
        '
        Me.ChangePrice3Button.BackColor = System.Drawing.Color.Transparent
        Me.ChangePrice3Button.CausesValidation = False
        Me.ChangePrice3Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangePrice3Button.ForeColor = System.Drawing.Color.Black
        Me.ChangePrice3Button.Location = New System.Drawing.Point(269, 111)
        Me.ChangePrice3Button.Name = "BtnCambioPrecio3"
        Me.ChangePrice3Button.Size = New System.Drawing.Size(42, 23)
        Me.ChangePrice3Button.TabIndex = 147
        Me.ChangePrice3Button.TabStop = False
        Me.ChangePrice3Button.Tag = "3"
        Me.ChangePrice3Button.Text = ". . ."
        Me.ChangePrice3Button.UseVisualStyleBackColor = False
        '
        'ChangePrice2Button
        '
        Me.ChangePrice2Button.BackColor = System.Drawing.Color.Transparent
        Me.ChangePrice2Button.CausesValidation = False
        Me.ChangePrice2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangePrice2Button.ForeColor = System.Drawing.Color.Black
        Me.ChangePrice2Button.Location = New System.Drawing.Point(269, 74)
        Me.ChangePrice2Button.Name = "BtnCambioPrecio2"
        Me.ChangePrice2Button.Size = New System.Drawing.Size(42, 23)
        Me.ChangePrice2Button.TabIndex = 146
        Me.ChangePrice2Button.TabStop = False
        Me.ChangePrice2Button.Tag = "2"
        Me.ChangePrice2Button.Text = ". . ."
        Me.ChangePrice2Button.UseVisualStyleBackColor = False
        '
        'ChangePrice1Button
        '
        Me.ChangePrice1Button.BackColor = System.Drawing.Color.Transparent
        Me.ChangePrice1Button.CausesValidation = False
        Me.ChangePrice1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangePrice1Button.ForeColor = System.Drawing.Color.Black
        Me.ChangePrice1Button.Location = New System.Drawing.Point(269, 34)
        Me.ChangePrice1Button.Name = "BtnCambioPrecio1"
        Me.ChangePrice1Button.Size = New System.Drawing.Size(42, 25)
        Me.ChangePrice1Button.TabIndex = 145
        Me.ChangePrice1Button.TabStop = False
        Me.ChangePrice1Button.Tag = "1"
        Me.ChangePrice1Button.Text = ". . ."
        Me.ChangePrice1Button.UseVisualStyleBackColor = False
        '
        'PriceValueLabel5
        '
        Me.PriceValueLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PriceValueLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceValueLabel5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceValueLabel5.ForeColor = System.Drawing.Color.Black
        Me.PriceValueLabel5.Location = New System.Drawing.Point(143, 185)
        Me.PriceValueLabel5.Name = "LabelPrecio5"
        Me.PriceValueLabel5.Size = New System.Drawing.Size(120, 23)
        Me.PriceValueLabel5.TabIndex = 32
        Me.PriceValueLabel5.Tag = ""
        Me.PriceValueLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PriceValueLabel4
        '
        Me.PriceValueLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PriceValueLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceValueLabel4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceValueLabel4.ForeColor = System.Drawing.Color.Black
        Me.PriceValueLabel4.Location = New System.Drawing.Point(143, 148)
        Me.PriceValueLabel4.Name = "LabelPrecio4"
        Me.PriceValueLabel4.Size = New System.Drawing.Size(120, 23)
        Me.PriceValueLabel4.TabIndex = 31
        Me.PriceValueLabel4.Tag = ""
        Me.PriceValueLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PriceValueLabel3
        '
        Me.PriceValueLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PriceValueLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceValueLabel3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceValueLabel3.ForeColor = System.Drawing.Color.Black
        Me.PriceValueLabel3.Location = New System.Drawing.Point(143, 111)
        Me.PriceValueLabel3.Name = "LabelPrecio3"
        Me.PriceValueLabel3.Size = New System.Drawing.Size(120, 23)
        Me.PriceValueLabel3.TabIndex = 30
        Me.PriceValueLabel3.Tag = ""
        Me.PriceValueLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PriceValueLabel2
        '
        Me.PriceValueLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PriceValueLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceValueLabel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceValueLabel2.ForeColor = System.Drawing.Color.Black
        Me.PriceValueLabel2.Location = New System.Drawing.Point(143, 74)
        Me.PriceValueLabel2.Name = "LabelPrecio2"
        Me.PriceValueLabel2.Size = New System.Drawing.Size(120, 23)
        Me.PriceValueLabel2.TabIndex = 29
        Me.PriceValueLabel2.Tag = ""
        Me.PriceValueLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PriceLabel5
        '
        Me.PriceLabel5.BackColor = System.Drawing.Color.White
        Me.PriceLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceLabel5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceLabel5.ForeColor = System.Drawing.Color.Black
        Me.PriceLabel5.Location = New System.Drawing.Point(17, 185)
        Me.PriceLabel5.Name = "Label7"
        Me.PriceLabel5.Size = New System.Drawing.Size(120, 23)
        Me.PriceLabel5.TabIndex = 28
        Me.PriceLabel5.Text = "Precio -5-"
        Me.PriceLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(17, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 23)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Precio -4-"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(17, 111)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 23)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Precio -3-"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(17, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 23)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Precio -2-"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PriceLabel1
        '
        Me.PriceLabel1.BackColor = System.Drawing.Color.White
        Me.PriceLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceLabel1.ForeColor = System.Drawing.Color.Black
        Me.PriceLabel1.Location = New System.Drawing.Point(17, 34)
        Me.PriceLabel1.Name = "Label5"
        Me.PriceLabel1.Size = New System.Drawing.Size(120, 25)
        Me.PriceLabel1.TabIndex = 24
        Me.PriceLabel1.Text = "Precio -1-"
        Me.PriceLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PriceValueLabel1
        '
        Me.PriceValueLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PriceValueLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceValueLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceValueLabel1.ForeColor = System.Drawing.Color.Black
        Me.PriceValueLabel1.Location = New System.Drawing.Point(143, 34)
        Me.PriceValueLabel1.Name = "LabelPrecio1"
        Me.PriceValueLabel1.Size = New System.Drawing.Size(120, 25)
        Me.PriceValueLabel1.TabIndex = 23
        Me.PriceValueLabel1.Tag = ""
        Me.PriceValueLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance12
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(95, 13)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance12
        Me.CancelButton.Size = New System.Drawing.Size(114, 40)
        Me.CancelButton.TabIndex = 57
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance13
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(522, 13)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance13
        Me.AcceptButton.Size = New System.Drawing.Size(114, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Actualizar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'PriceModificationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(713, 695)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvModifPreciosPlus"
        Me.ShowInTaskbar = False
        Me.Text = "MODIFICACIÓN PRECIOS ARTÍCULO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PriceGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ContentPanel As Panel
    Friend Shadows WithEvents AcceptButton As TellaNoBotonSinFoco
    Friend WithEvents PriceGroup As GroupBox
    Friend Shadows WithEvents CancelButton As TellaNoBotonSinFoco
    Friend WithEvents Label2 As Label
    Friend WithEvents CodeValueLabel As Label
    Friend WithEvents DescriptionValueLabel As Label
    Friend WithEvents CodeHeaderLabel As Label
    Friend WithEvents PriceLabel1 As Label
    Friend WithEvents PriceValueLabel1 As Label
    Friend WithEvents PriceValueLabel5 As Label
    Friend WithEvents PriceValueLabel4 As Label
    Friend WithEvents PriceValueLabel3 As Label
    Friend WithEvents PriceValueLabel2 As Label
    Friend WithEvents PriceLabel5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ChangeAllButton As TellaNoBotonClick
    Friend WithEvents ChangePrice5Button As TellaNoBotonClick
    Friend WithEvents ChangePrice4Button As TellaNoBotonClick
    Friend WithEvents ChangePrice3Button As TellaNoBotonClick
    Friend WithEvents ChangePrice2Button As TellaNoBotonClick
    Friend WithEvents ChangePrice1Button As TellaNoBotonClick
    Friend WithEvents Keypad As zCalculadora
    Friend WithEvents RecoverAllButton As TellaNoBotonClick
    Friend WithEvents RecoverPrice5Button As TellaNoBotonClick
    Friend WithEvents RecoverPrice4Button As TellaNoBotonClick
    Friend WithEvents RecoverPrice3Button As TellaNoBotonClick
    Friend WithEvents RecoverPrice2Button As TellaNoBotonClick
    Friend WithEvents RecoverPrice1Button As TellaNoBotonClick
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
End Class
