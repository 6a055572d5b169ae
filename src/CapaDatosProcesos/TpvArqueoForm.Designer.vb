<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class TpvArqueoForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NSerie_Cabecera", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_NSerie_Lineas_NSerie_Cabecera")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_NSerie_Lineas_NSerie_Cabecera", 0)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Movimiento")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie_Alba")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Linea")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Ent")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Sal")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Signo")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.TerminalName = New System.Windows.Forms.Label()
        Me.TerminalCode = New System.Windows.Forms.Label()
        Me.LabelTerminal = New System.Windows.Forms.Label()
        Me.ShiftNumber = New System.Windows.Forms.Label()
        Me.LabelShift = New System.Windows.Forms.Label()
        Me.DateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.LabelDate = New System.Windows.Forms.Label()
        Me.PanelLines = New System.Windows.Forms.Panel()
        Me.ButtonNextHeader = New CapaRecursos.BotonNaranja()
        Me.ButtonSearchBreakdown = New CapaUtil.TellaNoBotonClick()
        Me.ButtonPrevHeader = New CapaRecursos.BotonNaranja()
        Me.GridLines = New CapaUtil.TellaNoGrid()
        Me.ButtonModifyDeposit = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonExit = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonHelp = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonDrawer = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonSaveCount = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonSimpleCount = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonGeneralCount = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonBlindCount = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelTotals = New System.Windows.Forms.Panel()
        Me.LabelHint = New System.Windows.Forms.Label()
        Me.CashTotal = New CapaUtil.TellaNoLabelFormat()
        Me.LabelCashTotal = New System.Windows.Forms.Label()
        Me.DepositTotal = New CapaUtil.TellaNoLabelFormat()
        Me.LabelDepositTotal = New System.Windows.Forms.Label()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PanelHeader.SuspendLayout()
        Me.PanelLines.SuspendLayout()
        CType(Me.GridLines, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTotals.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ButtonModifyDeposit)
        Me.PanelPie.Controls.Add(Me.ButtonExit)
        Me.PanelPie.Controls.Add(Me.ButtonBlindCount)
        Me.PanelPie.Controls.Add(Me.ButtonHelp)
        Me.PanelPie.Controls.Add(Me.ButtonGeneralCount)
        Me.PanelPie.Controls.Add(Me.ButtonDrawer)
        Me.PanelPie.Controls.Add(Me.ButtonSimpleCount)
        Me.PanelPie.Controls.Add(Me.ButtonSaveCount)
        Me.PanelPie.Location = New System.Drawing.Point(0, 423)
        Me.PanelPie.Size = New System.Drawing.Size(862, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelTotals)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Controls.Add(Me.PanelLines)
        Me.PanelPpal.Controls.Add(Me.PanelHeader)
        Me.PanelPpal.Size = New System.Drawing.Size(862, 492)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelHeader, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelLines, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelTotals, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel3
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.White
        Me.PanelHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelHeader.Controls.Add(Me.TerminalName)
        Me.PanelHeader.Controls.Add(Me.TerminalCode)
        Me.PanelHeader.Controls.Add(Me.LabelTerminal)
        Me.PanelHeader.Controls.Add(Me.ShiftNumber)
        Me.PanelHeader.Controls.Add(Me.LabelShift)
        Me.PanelHeader.Controls.Add(Me.DateLabel)
        Me.PanelHeader.Controls.Add(Me.LabelDate)
        Me.PanelHeader.Location = New System.Drawing.Point(6, 6)
        Me.PanelHeader.Name = "Panel3"
        Me.PanelHeader.Size = New System.Drawing.Size(850, 43)
        Me.PanelHeader.TabIndex = 33
        '
        'NomTerminal
        '
        Me.TerminalName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalName.Location = New System.Drawing.Point(475, 9)
        Me.TerminalName.Name = "NomTerminal"
        Me.TerminalName.Size = New System.Drawing.Size(367, 23)
        Me.TerminalName.TabIndex = 6
        Me.TerminalName.Text = "12345"
        Me.TerminalName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Terminal
        '
        Me.TerminalCode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalCode.Location = New System.Drawing.Point(415, 9)
        Me.TerminalCode.Name = "Terminal"
        Me.TerminalCode.Size = New System.Drawing.Size(54, 23)
        Me.TerminalCode.TabIndex = 5
        Me.TerminalCode.Text = "12345"
        Me.TerminalCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTerminal
        '
        Me.LabelTerminal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTerminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTerminal.Location = New System.Drawing.Point(335, 9)
        Me.LabelTerminal.Name = "LblTerminal"
        Me.LabelTerminal.Size = New System.Drawing.Size(74, 23)
        Me.LabelTerminal.TabIndex = 4
        Me.LabelTerminal.Text = "TERMINAL"
        Me.LabelTerminal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Turno
        '
        Me.ShiftNumber.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ShiftNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShiftNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftNumber.Location = New System.Drawing.Point(266, 9)
        Me.ShiftNumber.Name = "Turno"
        Me.ShiftNumber.Size = New System.Drawing.Size(33, 23)
        Me.ShiftNumber.TabIndex = 3
        Me.ShiftNumber.Text = "5"
        Me.ShiftNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTurno
        '
        Me.LabelShift.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelShift.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelShift.Location = New System.Drawing.Point(193, 9)
        Me.LabelShift.Name = "LblTurno"
        Me.LabelShift.Size = New System.Drawing.Size(67, 23)
        Me.LabelShift.TabIndex = 2
        Me.LabelShift.Text = "TURNO"
        Me.LabelShift.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fecha
        '
        Me.DateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(83, 9)
        Me.DateLabel.Name = "Fecha"
        Me.DateLabel.Size = New System.Drawing.Size(84, 23)
        Me.DateLabel.TabIndex = 1
        Me.DateLabel.Text = "01/01/1980"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateLabel.Value = New Date(1980, 1, 1, 0, 0, 0, 0)
        Me.DateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblFecha
        '
        Me.LabelDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDate.Location = New System.Drawing.Point(10, 9)
        Me.LabelDate.Name = "LblFecha"
        Me.LabelDate.Size = New System.Drawing.Size(67, 23)
        Me.LabelDate.TabIndex = 0
        Me.LabelDate.Text = "FECHA"
        Me.LabelDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.PanelLines.BackColor = System.Drawing.Color.White
        Me.PanelLines.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLines.Controls.Add(Me.ButtonNextHeader)
        Me.PanelLines.Controls.Add(Me.ButtonSearchBreakdown)
        Me.PanelLines.Controls.Add(Me.ButtonPrevHeader)
        Me.PanelLines.Controls.Add(Me.GridLines)
        Me.PanelLines.Location = New System.Drawing.Point(6, 52)
        Me.PanelLines.Name = "Panel1"
        Me.PanelLines.Size = New System.Drawing.Size(511, 320)
        Me.PanelLines.TabIndex = 41
        '
        'SigCabe
        '
        Me.ButtonNextHeader.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNextHeader.ConHover = True
        Me.ButtonNextHeader.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNextHeader.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonNextHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNextHeader.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.ButtonNextHeader.Image = Nothing
        Me.ButtonNextHeader.Location = New System.Drawing.Point(465, 279)
        Me.ButtonNextHeader.Name = "SigCabe"
        Me.ButtonNextHeader.Size = New System.Drawing.Size(41, 36)
        Me.ButtonNextHeader.TabIndex = 78
        Me.ButtonNextHeader.Text = Nothing
        Me.ButtonNextHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BuscarDesglose
        '
        Me.ButtonSearchBreakdown.CausesValidation = False
        Me.ButtonSearchBreakdown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonSearchBreakdown.Location = New System.Drawing.Point(465, 132)
        Me.ButtonSearchBreakdown.Name = "BuscarDesglose"
        Me.ButtonSearchBreakdown.Size = New System.Drawing.Size(41, 31)
        Me.ButtonSearchBreakdown.TabIndex = 74
        Me.ButtonSearchBreakdown.TabStop = False
        Me.ButtonSearchBreakdown.Text = ". . ."
        Me.ButtonSearchBreakdown.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonSearchBreakdown.UseVisualStyleBackColor = True
        '
        'AntCabe
        '
        Me.ButtonPrevHeader.BackColor = System.Drawing.Color.Transparent
        Me.ButtonPrevHeader.ConHover = True
        Me.ButtonPrevHeader.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonPrevHeader.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonPrevHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrevHeader.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.ButtonPrevHeader.Image = Nothing
        Me.ButtonPrevHeader.Location = New System.Drawing.Point(465, 3)
        Me.ButtonPrevHeader.Name = "AntCabe"
        Me.ButtonPrevHeader.Size = New System.Drawing.Size(41, 36)
        Me.ButtonPrevHeader.TabIndex = 77
        Me.ButtonPrevHeader.Text = Nothing
        Me.ButtonPrevHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridLineas
        '
        Me.GridLines.ArribaAbajo = False
        Me.GridLines.AsignarLayoutEdicion = False
        Me.GridLines.AsignarLayoutLectura = False
        Me.GridLines.BloquearEdicion = False
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn8.Header.VisiblePosition = 2
        UltraGridColumn9.Header.VisiblePosition = 3
        UltraGridColumn10.Header.VisiblePosition = 4
        UltraGridColumn11.Header.VisiblePosition = 5
        UltraGridColumn12.Header.VisiblePosition = 6
        UltraGridColumn13.Header.VisiblePosition = 7
        UltraGridColumn14.Header.VisiblePosition = 8
        UltraGridColumn15.Header.VisiblePosition = 9
        UltraGridColumn16.Header.VisiblePosition = 10
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        Me.GridLines.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridLines.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.GridLines.DisplayLayout.Override.FixedHeaderAppearance = Appearance1
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.GridLines.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.GridLines.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLines.Location = New System.Drawing.Point(10, 3)
        Me.GridLines.Name = "GridLineas"
        Me.GridLines.Size = New System.Drawing.Size(449, 312)
        Me.GridLines.TabIndex = 76
        '
        'Funcion8
        '
        Me.ButtonModifyDeposit.Appearance = Appearance4
        Me.ButtonModifyDeposit.BackColor = System.Drawing.Color.Transparent
        Me.ButtonModifyDeposit.ConHover = True
        Me.ButtonModifyDeposit.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonModifyDeposit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonModifyDeposit.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonModifyDeposit.Image = Nothing
        Me.ButtonModifyDeposit.Location = New System.Drawing.Point(535, 11)
        Me.ButtonModifyDeposit.Name = "Funcion8"
        Me.ButtonModifyDeposit.PressedAppearance = Appearance4
        Me.ButtonModifyDeposit.Size = New System.Drawing.Size(99, 45)
        Me.ButtonModifyDeposit.TabIndex = 82
        Me.ButtonModifyDeposit.Text = "Modificar Depósito"
        Me.ButtonModifyDeposit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonModifyDeposit.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Funcion1
        '
        Me.ButtonExit.Appearance = Appearance3
        Me.ButtonExit.BackColor = System.Drawing.Color.Transparent
        Me.ButtonExit.ConHover = True
        Me.ButtonExit.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonExit.Image = Nothing
        Me.ButtonExit.Location = New System.Drawing.Point(745, 11)
        Me.ButtonExit.Name = "Funcion1"
        Me.ButtonExit.PressedAppearance = Appearance3
        Me.ButtonExit.Size = New System.Drawing.Size(99, 45)
        Me.ButtonExit.TabIndex = 81
        Me.ButtonExit.Text = "Salir"
        Me.ButtonExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonExit.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Funcion2
        '
        Me.ButtonHelp.Appearance = Appearance5
        Me.ButtonHelp.BackColor = System.Drawing.Color.Transparent
        Me.ButtonHelp.ConHover = True
        Me.ButtonHelp.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonHelp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHelp.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonHelp.Image = Nothing
        Me.ButtonHelp.Location = New System.Drawing.Point(640, 11)
        Me.ButtonHelp.Name = "Funcion2"
        Me.ButtonHelp.PressedAppearance = Appearance5
        Me.ButtonHelp.Size = New System.Drawing.Size(99, 45)
        Me.ButtonHelp.TabIndex = 80
        Me.ButtonHelp.Text = "Ayuda"
        Me.ButtonHelp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonHelp.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Funcion3
        '
        Me.ButtonDrawer.Appearance = Appearance6
        Me.ButtonDrawer.BackColor = System.Drawing.Color.Transparent
        Me.ButtonDrawer.ConHover = True
        Me.ButtonDrawer.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonDrawer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDrawer.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonDrawer.Image = Nothing
        Me.ButtonDrawer.Location = New System.Drawing.Point(430, 11)
        Me.ButtonDrawer.Name = "Funcion3"
        Me.ButtonDrawer.PressedAppearance = Appearance6
        Me.ButtonDrawer.Size = New System.Drawing.Size(99, 45)
        Me.ButtonDrawer.TabIndex = 79
        Me.ButtonDrawer.Text = "Cajón"
        Me.ButtonDrawer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonDrawer.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Funcion4
        '
        Me.ButtonSaveCount.Appearance = Appearance9
        Me.ButtonSaveCount.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSaveCount.ConHover = True
        Me.ButtonSaveCount.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSaveCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveCount.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonSaveCount.Image = Nothing
        Me.ButtonSaveCount.Location = New System.Drawing.Point(325, 11)
        Me.ButtonSaveCount.Name = "Funcion4"
        Me.ButtonSaveCount.PressedAppearance = Appearance9
        Me.ButtonSaveCount.Size = New System.Drawing.Size(99, 45)
        Me.ButtonSaveCount.TabIndex = 78
        Me.ButtonSaveCount.Text = "Grabar Arqueo"
        Me.ButtonSaveCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSaveCount.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Funcion5
        '
        Me.ButtonSimpleCount.Appearance = Appearance8
        Me.ButtonSimpleCount.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSimpleCount.ConHover = True
        Me.ButtonSimpleCount.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSimpleCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSimpleCount.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonSimpleCount.Image = Nothing
        Me.ButtonSimpleCount.Location = New System.Drawing.Point(220, 11)
        Me.ButtonSimpleCount.Name = "Funcion5"
        Me.ButtonSimpleCount.PressedAppearance = Appearance8
        Me.ButtonSimpleCount.Size = New System.Drawing.Size(99, 45)
        Me.ButtonSimpleCount.TabIndex = 77
        Me.ButtonSimpleCount.Text = "Arqueo Simple"
        Me.ButtonSimpleCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSimpleCount.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Funcion6
        '
        Me.ButtonGeneralCount.Appearance = Appearance7
        Me.ButtonGeneralCount.BackColor = System.Drawing.Color.Transparent
        Me.ButtonGeneralCount.ConHover = True
        Me.ButtonGeneralCount.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonGeneralCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGeneralCount.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonGeneralCount.Image = Nothing
        Me.ButtonGeneralCount.Location = New System.Drawing.Point(115, 11)
        Me.ButtonGeneralCount.Name = "Funcion6"
        Me.ButtonGeneralCount.PressedAppearance = Appearance7
        Me.ButtonGeneralCount.Size = New System.Drawing.Size(99, 45)
        Me.ButtonGeneralCount.TabIndex = 76
        Me.ButtonGeneralCount.Text = "Arqueo General"
        Me.ButtonGeneralCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonGeneralCount.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Funcion7
        '
        Me.ButtonBlindCount.Appearance = Appearance10
        Me.ButtonBlindCount.BackColor = System.Drawing.Color.Transparent
        Me.ButtonBlindCount.ConHover = True
        Me.ButtonBlindCount.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonBlindCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBlindCount.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonBlindCount.Image = Nothing
        Me.ButtonBlindCount.Location = New System.Drawing.Point(10, 11)
        Me.ButtonBlindCount.Name = "Funcion7"
        Me.ButtonBlindCount.PressedAppearance = Appearance10
        Me.ButtonBlindCount.Size = New System.Drawing.Size(99, 45)
        Me.ButtonBlindCount.TabIndex = 75
        Me.ButtonBlindCount.Text = "Arqueo  Ciego"
        Me.ButtonBlindCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonBlindCount.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel4
        '
        Me.PanelTotals.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelTotals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTotals.Controls.Add(Me.LabelHint)
        Me.PanelTotals.Controls.Add(Me.CashTotal)
        Me.PanelTotals.Controls.Add(Me.LabelCashTotal)
        Me.PanelTotals.Controls.Add(Me.DepositTotal)
        Me.PanelTotals.Controls.Add(Me.LabelDepositTotal)
        Me.PanelTotals.Location = New System.Drawing.Point(6, 374)
        Me.PanelTotals.Name = "Panel4"
        Me.PanelTotals.Size = New System.Drawing.Size(850, 43)
        Me.PanelTotals.TabIndex = 45
        '
        'Label2
        '
        Me.LabelHint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelHint.Location = New System.Drawing.Point(523, 9)
        Me.LabelHint.Name = "Label2"
        Me.LabelHint.Size = New System.Drawing.Size(297, 23)
        Me.LabelHint.TabIndex = 4
        Me.LabelHint.Text = "Introduzca el valor, no el número de monedas"
        Me.LabelHint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalCaja
        '
        Me.CashTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CashTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CashTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashTotal.Location = New System.Drawing.Point(376, 9)
        Me.CashTotal.Name = "TotalCaja"
        Me.CashTotal.Size = New System.Drawing.Size(104, 23)
        Me.CashTotal.TabIndex = 3
        Me.CashTotal.Text = "5,00"
        Me.CashTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CashTotal.Value = CType(5, Decimal)
        Me.CashTotal.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.CashTotal.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label7
        '
        Me.LabelCashTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCashTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCashTotal.Location = New System.Drawing.Point(266, 9)
        Me.LabelCashTotal.Name = "Label7"
        Me.LabelCashTotal.Size = New System.Drawing.Size(104, 23)
        Me.LabelCashTotal.TabIndex = 2
        Me.LabelCashTotal.Text = "Total Caja"
        Me.LabelCashTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalDeposito
        '
        Me.DepositTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DepositTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepositTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepositTotal.Location = New System.Drawing.Point(120, 9)
        Me.DepositTotal.Name = "TotalDeposito"
        Me.DepositTotal.Size = New System.Drawing.Size(104, 23)
        Me.DepositTotal.TabIndex = 1
        Me.DepositTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DepositTotal.Value = Nothing
        Me.DepositTotal.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DepositTotal.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label9
        '
        Me.LabelDepositTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDepositTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDepositTotal.Location = New System.Drawing.Point(10, 9)
        Me.LabelDepositTotal.Name = "Label9"
        Me.LabelDepositTotal.Size = New System.Drawing.Size(104, 23)
        Me.LabelDepositTotal.TabIndex = 0
        Me.LabelDepositTotal.Text = "Total Depósito"
        Me.LabelDepositTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZCalculadora1
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = CType(3, Byte)
        Me.Calculator.BordeInternoTeclas = CType(2, Byte)
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(523, 52)
        Me.Calculator.MargenDer = CType(3, Byte)
        Me.Calculator.MargenInf = CType(4, Byte)
        Me.Calculator.MargenIzq = CType(3, Byte)
        Me.Calculator.MargenSup = CType(3, Byte)
        Me.Calculator.Name = "ZCalculadora1"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = CType(4, Byte)
        Me.Calculator.SeparacionVerBtn = CType(0, Byte)
        Me.Calculator.SeparacionVerPant = CType(5, Byte)
        Me.Calculator.SeperacionHorBtn = CType(0, Byte)
        Me.Calculator.Size = New System.Drawing.Size(333, 320)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = CType(2, Byte)
        '
        'FormTpvArqueo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(862, 492)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvArqueo"
        Me.ShowInTaskbar = False
        Me.Text = "ARQUEO DE CAJA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelLines.ResumeLayout(False)
        CType(Me.GridLines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTotals.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents TerminalName As Label
    Friend WithEvents TerminalCode As Label
    Friend WithEvents LabelTerminal As Label
    Friend WithEvents ShiftNumber As Label
    Friend WithEvents LabelShift As Label
    Friend WithEvents DateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelDate As Label
    Friend WithEvents PanelLines As Panel
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents PanelTotals As Panel
    Friend WithEvents LabelHint As Label
    Friend WithEvents CashTotal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelCashTotal As Label
    Friend WithEvents DepositTotal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelDepositTotal As Label
    Friend WithEvents ButtonBlindCount As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonGeneralCount As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonSimpleCount As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonSaveCount As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonDrawer As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonHelp As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonExit As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonModifyDeposit As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonSearchBreakdown As CapaUtil.TellaNoBotonClick
    Friend WithEvents GridLines As CapaUtil.TellaNoGrid
    Friend WithEvents ButtonPrevHeader As CapaRecursos.BotonNaranja
    Friend WithEvents ButtonNextHeader As CapaRecursos.BotonNaranja
End Class
