<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MassPaymentForm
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
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DsDocumentos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Cierre")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Documento")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Con_Propina")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seleccion")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comensales")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.SelectAllButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CollectSelectionButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DeselectAllButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Label3 = New System.Windows.Forms.Label
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.EmployeeLabel = New System.Windows.Forms.Label
        Me.NextPageButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PreviousPageButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PaymentButton6 = New CapaUtil.TellaNoBotonClick
        Me.PaymentButton5 = New CapaUtil.TellaNoBotonClick
        Me.PaymentButton4 = New CapaUtil.TellaNoBotonClick
        Me.PaymentButton3 = New CapaUtil.TellaNoBotonClick
        Me.PaymentButton2 = New CapaUtil.TellaNoBotonClick
        Me.PaymentButton1 = New CapaUtil.TellaNoBotonClick
        Me.SelectedTotalDisplay = New CapaUtil.TellaNoLabelFormat
        Me.Label8 = New System.Windows.Forms.Label
        Me.PendingTotalDisplay = New CapaUtil.TellaNoLabelFormat
        Me.Grid = New CapaUtil.TellaNoGrid
        Me.DocumentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CollectionsDataSet = New CapaDatos.DsCobrosMasivosHos
        Me.OpenDrawerButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollectionsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.OpenDrawerButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SelectAllButton)
        Me.PanelPie.Controls.Add(Me.DeselectAllButton)
        Me.PanelPie.Controls.Add(Me.CollectSelectionButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 645)
        Me.PanelPie.Size = New System.Drawing.Size(932, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(932, 714)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'SelectAllButton
        '
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.WindowFrame
        Me.SelectAllButton.Appearance = Appearance1
        Me.SelectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllButton.ConHover = True
        Me.SelectAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SelectAllButton.Image = Nothing
        Me.SelectAllButton.Location = New System.Drawing.Point(196, 16)
        Me.SelectAllButton.Name = "MarcarTodo"
        Me.SelectAllButton.PressedAppearance = Appearance1
        Me.SelectAllButton.Size = New System.Drawing.Size(150, 34)
        Me.SelectAllButton.TabIndex = 69
        Me.SelectAllButton.Text = "Marcar Todo"
        Me.SelectAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CollectSelectionButton
        '
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.WindowFrame
        Me.CollectSelectionButton.Appearance = Appearance2
        Me.CollectSelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.CollectSelectionButton.ConHover = True
        Me.CollectSelectionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CollectSelectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectSelectionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.CollectSelectionButton.Image = Nothing
        Me.CollectSelectionButton.Location = New System.Drawing.Point(720, 16)
        Me.CollectSelectionButton.Name = "CobrarSeleccion"
        Me.CollectSelectionButton.PressedAppearance = Appearance2
        Me.CollectSelectionButton.Size = New System.Drawing.Size(182, 34)
        Me.CollectSelectionButton.TabIndex = 70
        Me.CollectSelectionButton.Text = "Cobrar Selección"
        Me.CollectSelectionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CollectSelectionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'DeselectAllButton
        '
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.BorderColor = System.Drawing.SystemColors.WindowFrame
        Me.DeselectAllButton.Appearance = Appearance7
        Me.DeselectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.DeselectAllButton.ConHover = True
        Me.DeselectAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeselectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeselectAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.DeselectAllButton.Image = Nothing
        Me.DeselectAllButton.Location = New System.Drawing.Point(375, 16)
        Me.DeselectAllButton.Name = "DesmarcarTodo"
        Me.DeselectAllButton.PressedAppearance = Appearance7
        Me.DeselectAllButton.Size = New System.Drawing.Size(150, 34)
        Me.DeselectAllButton.TabIndex = 68
        Me.DeselectAllButton.Text = "Desmarcar Todo"
        Me.DeselectAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeselectAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.BorderColor = System.Drawing.SystemColors.WindowFrame
        Me.ExitButton.Appearance = Appearance8
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cruz
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(20, 16)
        Me.ExitButton.Name = "Funcion6"
        Me.ExitButton.PressedAppearance = Appearance8
        Me.ExitButton.Size = New System.Drawing.Size(150, 34)
        Me.ExitButton.TabIndex = 67
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(609, 605)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 15)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Total Pendiente"
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.EmployeeLabel)
        Me.ContentPanel.Controls.Add(Me.NextPageButton)
        Me.ContentPanel.Controls.Add(Me.PreviousPageButton)
        Me.ContentPanel.Controls.Add(Me.PaymentButton6)
        Me.ContentPanel.Controls.Add(Me.PaymentButton5)
        Me.ContentPanel.Controls.Add(Me.PaymentButton4)
        Me.ContentPanel.Controls.Add(Me.PaymentButton3)
        Me.ContentPanel.Controls.Add(Me.PaymentButton2)
        Me.ContentPanel.Controls.Add(Me.PaymentButton1)
        Me.ContentPanel.Controls.Add(Me.SelectedTotalDisplay)
        Me.ContentPanel.Controls.Add(Me.Label8)
        Me.ContentPanel.Controls.Add(Me.PendingTotalDisplay)
        Me.ContentPanel.Controls.Add(Me.Label3)
        Me.ContentPanel.Controls.Add(Me.Grid)
        Me.ContentPanel.Location = New System.Drawing.Point(6, 8)
        Me.ContentPanel.Name = "Panel3"
        Me.ContentPanel.Size = New System.Drawing.Size(922, 637)
        Me.ContentPanel.TabIndex = 23
        '
        'EmployeeLabel
        '
        Me.EmployeeLabel.BackColor = System.Drawing.Color.Teal
        Me.EmployeeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployeeLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeLabel.ForeColor = System.Drawing.Color.White
        Me.EmployeeLabel.Location = New System.Drawing.Point(4, 6)
        Me.EmployeeLabel.Name = "LblEmpleado"
        Me.EmployeeLabel.Size = New System.Drawing.Size(855, 26)
        Me.EmployeeLabel.TabIndex = 86
        Me.EmployeeLabel.Text = "Empleado : 1 - CARMEN"
        Me.EmployeeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NextPageButton
        '
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.SystemColors.WindowFrame
        Me.NextPageButton.Appearance = Appearance13
        Me.NextPageButton.BackColor = System.Drawing.Color.Transparent
        Me.NextPageButton.ConHover = True
        Me.NextPageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextPageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.NextPageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextPageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.NextPageButton.Image = Nothing
        Me.NextPageButton.Location = New System.Drawing.Point(865, 543)
        Me.NextPageButton.Name = "ZBotonSiguiente"
        Me.NextPageButton.PressedAppearance = Appearance13
        Me.NextPageButton.Size = New System.Drawing.Size(52, 49)
        Me.NextPageButton.TabIndex = 85
        Me.NextPageButton.Text = Nothing
        Me.NextPageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextPageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'PreviousPageButton
        '
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.SystemColors.WindowFrame
        Me.PreviousPageButton.Appearance = Appearance14
        Me.PreviousPageButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousPageButton.ConHover = True
        Me.PreviousPageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousPageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.PreviousPageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousPageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.PreviousPageButton.Image = Nothing
        Me.PreviousPageButton.Location = New System.Drawing.Point(865, 126)
        Me.PreviousPageButton.Name = "ZBotonAnterior"
        Me.PreviousPageButton.PressedAppearance = Appearance14
        Me.PreviousPageButton.Size = New System.Drawing.Size(52, 49)
        Me.PreviousPageButton.TabIndex = 84
        Me.PreviousPageButton.Text = Nothing
        Me.PreviousPageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousPageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'PaymentButton6
        '
        Me.PaymentButton6.BackColor = System.Drawing.Color.Transparent
        Me.PaymentButton6.CausesValidation = False
        Me.PaymentButton6.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PaymentButton6.Location = New System.Drawing.Point(584, 82)
        Me.PaymentButton6.Name = "BtnFP6"
        Me.PaymentButton6.Size = New System.Drawing.Size(241, 35)
        Me.PaymentButton6.TabIndex = 83
        Me.PaymentButton6.TabStop = False
        Me.PaymentButton6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentButton6.UseVisualStyleBackColor = True
        '
        'PaymentButton5
        '
        Me.PaymentButton5.BackColor = System.Drawing.Color.Transparent
        Me.PaymentButton5.CausesValidation = False
        Me.PaymentButton5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PaymentButton5.ForeColor = System.Drawing.Color.Black
        Me.PaymentButton5.Location = New System.Drawing.Point(309, 82)
        Me.PaymentButton5.Name = "BtnFP5"
        Me.PaymentButton5.Size = New System.Drawing.Size(241, 35)
        Me.PaymentButton5.TabIndex = 82
        Me.PaymentButton5.TabStop = False
        Me.PaymentButton5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentButton5.UseVisualStyleBackColor = False
        '
        'PaymentButton4
        '
        Me.PaymentButton4.BackColor = System.Drawing.Color.Transparent
        Me.PaymentButton4.CausesValidation = False
        Me.PaymentButton4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PaymentButton4.Location = New System.Drawing.Point(38, 82)
        Me.PaymentButton4.Name = "BtnFP4"
        Me.PaymentButton4.Size = New System.Drawing.Size(241, 35)
        Me.PaymentButton4.TabIndex = 81
        Me.PaymentButton4.TabStop = False
        Me.PaymentButton4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentButton4.UseVisualStyleBackColor = True
        '
        'PaymentButton3
        '
        Me.PaymentButton3.BackColor = System.Drawing.Color.Transparent
        Me.PaymentButton3.CausesValidation = False
        Me.PaymentButton3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PaymentButton3.Location = New System.Drawing.Point(584, 40)
        Me.PaymentButton3.Name = "BtnFP3"
        Me.PaymentButton3.Size = New System.Drawing.Size(241, 36)
        Me.PaymentButton3.TabIndex = 80
        Me.PaymentButton3.TabStop = False
        Me.PaymentButton3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentButton3.UseVisualStyleBackColor = True
        '
        'PaymentButton2
        '
        Me.PaymentButton2.BackColor = System.Drawing.Color.Transparent
        Me.PaymentButton2.CausesValidation = False
        Me.PaymentButton2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PaymentButton2.Location = New System.Drawing.Point(309, 40)
        Me.PaymentButton2.Name = "BtnFP2"
        Me.PaymentButton2.Size = New System.Drawing.Size(241, 36)
        Me.PaymentButton2.TabIndex = 79
        Me.PaymentButton2.TabStop = False
        Me.PaymentButton2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentButton2.UseVisualStyleBackColor = True
        '
        'PaymentButton1
        '
        Me.PaymentButton1.BackColor = System.Drawing.Color.Transparent
        Me.PaymentButton1.CausesValidation = False
        Me.PaymentButton1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PaymentButton1.Location = New System.Drawing.Point(38, 40)
        Me.PaymentButton1.Name = "BtnFP1"
        Me.PaymentButton1.Size = New System.Drawing.Size(241, 36)
        Me.PaymentButton1.TabIndex = 78
        Me.PaymentButton1.TabStop = False
        Me.PaymentButton1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentButton1.UseVisualStyleBackColor = True
        '
        'SelectedTotalDisplay
        '
        Me.SelectedTotalDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SelectedTotalDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectedTotalDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedTotalDisplay.Location = New System.Drawing.Point(430, 602)
        Me.SelectedTotalDisplay.Name = "TotalSeleccion"
        Me.SelectedTotalDisplay.Size = New System.Drawing.Size(120, 21)
        Me.SelectedTotalDisplay.TabIndex = 77
        Me.SelectedTotalDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SelectedTotalDisplay.Value = Nothing
        Me.SelectedTotalDisplay.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.SelectedTotalDisplay.VerFechaLimite = New Date(CType(0, Long))
        Me.SelectedTotalDisplay.VerMoneda = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(300, 605)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 15)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "Total Seleccion"
        '
        'PendingTotalDisplay
        '
        Me.PendingTotalDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PendingTotalDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PendingTotalDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingTotalDisplay.Location = New System.Drawing.Point(739, 602)
        Me.PendingTotalDisplay.Name = "TotalPendiente"
        Me.PendingTotalDisplay.Size = New System.Drawing.Size(120, 21)
        Me.PendingTotalDisplay.TabIndex = 75
        Me.PendingTotalDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingTotalDisplay.Value = Nothing
        Me.PendingTotalDisplay.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.PendingTotalDisplay.VerFechaLimite = New Date(CType(0, Long))
        Me.PendingTotalDisplay.VerMoneda = True
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.DocumentsBindingSource
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance15
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.MaskInput = "{LOC}hh:mm"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance16.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance21
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance24
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(4, 126)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(855, 466)
        Me.Grid.TabIndex = 66
        '
        'DocumentsBindingSource
        '
        Me.DocumentsBindingSource.DataMember = "DsDocumentos"
        Me.DocumentsBindingSource.DataSource = Me.CollectionsDataSet
        '
        'CollectionsDataSet
        '
        Me.CollectionsDataSet.DataSetName = "DsCobrosMasivosHos"
        Me.CollectionsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OpenDrawerButton
        '
        Me.OpenDrawerButton.Appearance = Appearance25
        Me.OpenDrawerButton.BackColor = System.Drawing.Color.Transparent
        Me.OpenDrawerButton.ConHover = True
        Me.OpenDrawerButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OpenDrawerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenDrawerButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.OpenDrawerButton.Image = Nothing
        Me.OpenDrawerButton.Location = New System.Drawing.Point(550, 16)
        Me.OpenDrawerButton.Name = "AbrirCajon"
        Me.OpenDrawerButton.PressedAppearance = Appearance25
        Me.OpenDrawerButton.Size = New System.Drawing.Size(150, 34)
        Me.OpenDrawerButton.TabIndex = 71
        Me.OpenDrawerButton.Text = "Apertura Cajón"
        Me.OpenDrawerButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpenDrawerButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FormTransferenciaPagoMasivo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(932, 714)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormTransferenciaPagoMasivo"
        Me.Text = "COBROS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollectionsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents SelectAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeselectAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CollectSelectionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PendingTotalDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SelectedTotalDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CollectionsDataSet As CapaDatos.DsCobrosMasivosHos
    Friend WithEvents PaymentButton6 As CapaUtil.TellaNoBotonClick
    Friend WithEvents PaymentButton5 As CapaUtil.TellaNoBotonClick
    Friend WithEvents PaymentButton4 As CapaUtil.TellaNoBotonClick
    Friend WithEvents PaymentButton3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents PaymentButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents PaymentButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents DocumentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NextPageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousPageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EmployeeLabel As System.Windows.Forms.Label
    Friend WithEvents OpenDrawerButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
End Class
