<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class JoinTablesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de componentes
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de componentes necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de componentes.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim AparienciaIcono7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AparienciaIcono6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AparienciaIcono8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AparienciaIcono11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AparienciaIcono9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AparienciaIcono10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AparienciaIcono12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UngroupAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.SeparateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TableGroupLabel = New System.Windows.Forms.Label()
        Me.MoveDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MoveUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CalculatorPanel = New System.Windows.Forms.Panel()
        Me.JoinButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CalculatorPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.UngroupAllButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 365)
        Me.PanelPie.Size = New System.Drawing.Size(508, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CalculatorPanel)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(508, 434)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CalculatorPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 0
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(12, 21)
        Me.Calculator.MargenDer = 0
        Me.Calculator.MargenInf = 0
        Me.Calculator.MargenIzq = 0
        Me.Calculator.MargenSup = 0
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 3
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(187, 244)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = AparienciaIcono7
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(340, 15)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = AparienciaIcono7
        Me.AcceptButton.Size = New System.Drawing.Size(141, 37)
        Me.AcceptButton.TabIndex = 63
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = AparienciaIcono6
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(183, 15)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = AparienciaIcono6
        Me.CancelButton.Size = New System.Drawing.Size(141, 37)
        Me.CancelButton.TabIndex = 62
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'UngroupAllButton
        '
        Me.UngroupAllButton.Appearance = AparienciaIcono8
        Me.UngroupAllButton.BackColor = System.Drawing.Color.Transparent
        Me.UngroupAllButton.ConHover = True
        Me.UngroupAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UngroupAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UngroupAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.UngroupAllButton.Image = Nothing
        Me.UngroupAllButton.Location = New System.Drawing.Point(26, 15)
        Me.UngroupAllButton.Name = "BtnSepararTodo"
        Me.UngroupAllButton.PressedAppearance = AparienciaIcono8
        Me.UngroupAllButton.Size = New System.Drawing.Size(141, 37)
        Me.UngroupAllButton.TabIndex = 64
        Me.UngroupAllButton.Text = "Deshacer grupo"
        Me.UngroupAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UngroupAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.Grid)
        Me.GridPanel.Controls.Add(Me.SeparateButton)
        Me.GridPanel.Controls.Add(Me.TableGroupLabel)
        Me.GridPanel.Controls.Add(Me.MoveDownButton)
        Me.GridPanel.Controls.Add(Me.MoveUpButton)
        Me.GridPanel.Location = New System.Drawing.Point(12, 9)
        Me.GridPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.GridPanel.Name = "Panel1"
        Me.GridPanel.Size = New System.Drawing.Size(259, 346)
        Me.GridPanel.TabIndex = 40
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        appearance34.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.Grid.DisplayLayout.Appearance = appearance34
        Me.Grid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        Me.Grid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        appearance35.BackColor = System.Drawing.SystemColors.ActiveBorder
        appearance35.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance35.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.GroupByBox.Appearance = appearance35
        appearance36.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid.DisplayLayout.GroupByBox.BandLabelAppearance = appearance36
        Me.Grid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        appearance37.BackColor = System.Drawing.SystemColors.ControlLightLight
        appearance37.BackColor2 = System.Drawing.SystemColors.Control
        appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance37.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid.DisplayLayout.GroupByBox.PromptAppearance = appearance37
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        appearance1.BackColor = System.Drawing.SystemColors.Window
        appearance1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid.DisplayLayout.Override.ActiveCellAppearance = appearance1
        appearance2.BackColor = System.Drawing.Color.Navy
        appearance2.ForeColor = System.Drawing.Color.White
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = appearance2
        Me.Grid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.Grid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        appearance3.BackColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.Override.CardAreaAppearance = appearance3
        appearance4.BorderColor = System.Drawing.Color.Silver
        appearance4.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.Grid.DisplayLayout.Override.CellAppearance = appearance4
        Me.Grid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.Grid.DisplayLayout.Override.CellPadding = 0
        appearance5.BackColor = System.Drawing.SystemColors.Control
        appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance5.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance5.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.Override.GroupByRowAppearance = appearance5
        appearance6.TextHAlign = Infragistics.Win.HAlign.Left
        Me.Grid.DisplayLayout.Override.HeaderAppearance = appearance6
        Me.Grid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.Grid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = appearance10
        appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        appearance11.BorderColor = System.Drawing.Color.Black
        appearance11.TextHAlign = Infragistics.Win.HAlign.Right
        Me.Grid.DisplayLayout.Override.RowAppearance = appearance11
        Me.Grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        appearance7.BackColor = System.Drawing.Color.Navy
        appearance7.ForeColor = System.Drawing.Color.White
        Me.Grid.DisplayLayout.Override.SelectedRowAppearance = appearance7
        Me.Grid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        appearance8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Grid.DisplayLayout.Override.TemplateAddRowAppearance = appearance8
        Me.Grid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Grid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Grid.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(14, 42)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(161, 290)
        Me.Grid.TabIndex = 42
        Me.Grid.Text = "UltraGrid1"
        '
        'SeparateButton
        '
        Me.SeparateButton.Appearance = AparienciaIcono11
        Me.SeparateButton.BackColor = System.Drawing.Color.Transparent
        Me.SeparateButton.ConHover = True
        Me.SeparateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SeparateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.SeparateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SeparateButton.Image = Nothing
        Me.SeparateButton.Location = New System.Drawing.Point(183, 161)
        Me.SeparateButton.Name = "BtnSeparar"
        Me.SeparateButton.PressedAppearance = AparienciaIcono11
        Me.SeparateButton.Size = New System.Drawing.Size(65, 47)
        Me.SeparateButton.TabIndex = 71
        Me.SeparateButton.Text = "Separar"
        Me.SeparateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeparateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TableGroupLabel
        '
        Me.TableGroupLabel.BackColor = System.Drawing.Color.White
        Me.TableGroupLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableGroupLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TableGroupLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableGroupLabel.Location = New System.Drawing.Point(14, 8)
        Me.TableGroupLabel.Name = "LblMesa"
        Me.TableGroupLabel.Size = New System.Drawing.Size(227, 25)
        Me.TableGroupLabel.TabIndex = 70
        Me.TableGroupLabel.Text = "GRUPO DE MESAS"
        Me.TableGroupLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MoveDownButton
        '
        Me.MoveDownButton.Appearance = AparienciaIcono9
        Me.MoveDownButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveDownButton.ConHover = True
        Me.MoveDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.MoveDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.MoveDownButton.Image = Nothing
        Me.MoveDownButton.Location = New System.Drawing.Point(191, 282)
        Me.MoveDownButton.Name = "BtnDownC"
        Me.MoveDownButton.PressedAppearance = AparienciaIcono9
        Me.MoveDownButton.Size = New System.Drawing.Size(50, 50)
        Me.MoveDownButton.TabIndex = 67
        Me.MoveDownButton.Text = Nothing
        Me.MoveDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'MoveUpButton
        '
        Me.MoveUpButton.Appearance = AparienciaIcono10
        Me.MoveUpButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveUpButton.ConHover = True
        Me.MoveUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.MoveUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.MoveUpButton.Image = Nothing
        Me.MoveUpButton.Location = New System.Drawing.Point(191, 42)
        Me.MoveUpButton.Name = "BtnUpC"
        Me.MoveUpButton.PressedAppearance = AparienciaIcono10
        Me.MoveUpButton.Size = New System.Drawing.Size(50, 50)
        Me.MoveUpButton.TabIndex = 66
        Me.MoveUpButton.Text = Nothing
        Me.MoveUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'CalculatorPanel
        '
        Me.CalculatorPanel.BackColor = System.Drawing.Color.White
        Me.CalculatorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorPanel.Controls.Add(Me.JoinButton)
        Me.CalculatorPanel.Controls.Add(Me.Calculator)
        Me.CalculatorPanel.Location = New System.Drawing.Point(283, 9)
        Me.CalculatorPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.CalculatorPanel.Name = "Panel2"
        Me.CalculatorPanel.Size = New System.Drawing.Size(213, 346)
        Me.CalculatorPanel.TabIndex = 41
        '
        'JoinButton
        '
        Me.JoinButton.Appearance = AparienciaIcono12
        Me.JoinButton.BackColor = System.Drawing.Color.Transparent
        Me.JoinButton.ConHover = True
        Me.JoinButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.JoinButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.JoinButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JoinButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.JoinButton.Image = Nothing
        Me.JoinButton.Location = New System.Drawing.Point(13, 285)
        Me.JoinButton.Name = "BtnJuntar"
        Me.JoinButton.PressedAppearance = AparienciaIcono12
        Me.JoinButton.Size = New System.Drawing.Size(186, 36)
        Me.JoinButton.TabIndex = 64
        Me.JoinButton.Text = "Juntar"
        Me.JoinButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JoinButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'JoinTablesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 434)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvJuntarMesas"
        Me.ShowInTaskbar = False
        Me.Text = "JUNTAR MESAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatorPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents UngroupAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents CalculatorPanel As System.Windows.Forms.Panel
    Friend WithEvents JoinButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MoveDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MoveUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TableGroupLabel As System.Windows.Forms.Label
    Friend WithEvents SeparateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
End Class
