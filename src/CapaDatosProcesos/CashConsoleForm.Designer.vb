<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CashConsoleForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CajaConsola", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueado")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Accion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno_Activo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CerrarTurno")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CerrarCaja")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TerminalMasterCaja")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CajaConsola_CajaConsolaLineas")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CajaConsola_CajaConsolaLineas", 0)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueado")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Accion")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TerminalPadre")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno_Activo")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CerrarTurno")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CerrarCaja")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TerminalAsociado")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ConsoleDataSet = New CapaDatosProcesos.DsCajaConsola()
        Me.ConsoleBindings = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelectAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintSummaryCheck = New CapaUtil.TellaNoEditorCheck()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CloseDayButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CloseShiftButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LinesGrid = New CapaUtil.TellaNoGrid()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ConsoleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsoleBindings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.CloseShiftButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.CloseDayButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 387)
        Me.PanelPie.Size = New System.Drawing.Size(712, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PrintSummaryCheck)
        Me.PanelPpal.Controls.Add(Me.ClearAllButton)
        Me.PanelPpal.Controls.Add(Me.SelectAllButton)
        Me.PanelPpal.Controls.Add(Me.LinesGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(712, 456)
        Me.PanelPpal.Controls.SetChildIndex(Me.LinesGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SelectAllButton, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ClearAllButton, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PrintSummaryCheck, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ConsoleDataSet
        '
        Me.ConsoleDataSet.DataSetName = "DsCajaConsola"
        Me.ConsoleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConsoleBindings
        '
        Me.ConsoleBindings.DataMember = "CajaConsola"
        Me.ConsoleBindings.DataSource = Me.ConsoleDataSet
        '
        'SelectAllButton
        '
        Me.SelectAllButton.Appearance = Appearance1
        Me.SelectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllButton.ConHover = True
        Me.SelectAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.SelectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SelectAllButton.Image = Nothing
        Me.SelectAllButton.Location = New System.Drawing.Point(5, 347)
        Me.SelectAllButton.Name = "cmdTodos2"
        Me.SelectAllButton.PressedAppearance = Appearance1
        Me.SelectAllButton.Size = New System.Drawing.Size(161, 33)
        Me.SelectAllButton.TabIndex = 27
        Me.SelectAllButton.Text = "Seleccionar Todos"
        Me.SelectAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ClearAllButton
        '
        Me.ClearAllButton.Appearance = Appearance6
        Me.ClearAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearAllButton.ConHover = True
        Me.ClearAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ClearAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearAllButton.Image = Nothing
        Me.ClearAllButton.Location = New System.Drawing.Point(547, 347)
        Me.ClearAllButton.Name = "cmdNinguno2"
        Me.ClearAllButton.PressedAppearance = Appearance6
        Me.ClearAllButton.Size = New System.Drawing.Size(161, 33)
        Me.ClearAllButton.TabIndex = 28
        Me.ClearAllButton.Text = "Quitar todos"
        Me.ClearAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PrintSummaryCheck
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.PrintSummaryCheck.Appearance = Appearance2
        Me.PrintSummaryCheck.BackColor = System.Drawing.Color.Transparent
        Me.PrintSummaryCheck.BitAsociado = 0
        Me.PrintSummaryCheck.BloquearEdicion = False
        Me.PrintSummaryCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintSummaryCheck.Location = New System.Drawing.Point(189, 353)
        Me.PrintSummaryCheck.Name = "ImpresionResumen"
        Me.PrintSummaryCheck.Size = New System.Drawing.Size(334, 20)
        Me.PrintSummaryCheck.TabIndex = 413
        Me.PrintSummaryCheck.Text = "Imprimir resumen globalizado de importes"
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(223, 12)
        Me.HelpButton.Name = "cmdAyuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(122, 45)
        Me.HelpButton.TabIndex = 29
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'CloseDayButton
        '
        Me.CloseDayButton.Appearance = Appearance4
        Me.CloseDayButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseDayButton.ConHover = True
        Me.CloseDayButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseDayButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseDayButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CloseDayButton.Image = Nothing
        Me.CloseDayButton.Location = New System.Drawing.Point(513, 12)
        Me.CloseDayButton.Name = "cmdCerrarCaja"
        Me.CloseDayButton.PressedAppearance = Appearance4
        Me.CloseDayButton.Size = New System.Drawing.Size(122, 45)
        Me.CloseDayButton.TabIndex = 26
        Me.CloseDayButton.Text = "Cerrar Día"
        Me.CloseDayButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CloseDayButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CloseShiftButton
        '
        Me.CloseShiftButton.Appearance = Appearance5
        Me.CloseShiftButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseShiftButton.ConHover = True
        Me.CloseShiftButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseShiftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseShiftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CloseShiftButton.Image = Nothing
        Me.CloseShiftButton.Location = New System.Drawing.Point(366, 12)
        Me.CloseShiftButton.Name = "cmdCerrarTurnos"
        Me.CloseShiftButton.PressedAppearance = Appearance5
        Me.CloseShiftButton.Size = New System.Drawing.Size(122, 45)
        Me.CloseShiftButton.TabIndex = 25
        Me.CloseShiftButton.Text = "Cerrar Turno"
        Me.CloseShiftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CloseShiftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance10
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(76, 12)
        Me.ExitButton.Name = "cmdSalir"
        Me.ExitButton.PressedAppearance = Appearance10
        Me.ExitButton.Size = New System.Drawing.Size(122, 45)
        Me.ExitButton.TabIndex = 22
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'LinesGrid
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = False
        Me.LinesGrid.AsignarLayoutLectura = True
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.ConsoleBindings
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 131
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 78
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 175
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.Width = 285
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 140
        UltraGridColumn7.Header.VisiblePosition = 4
        UltraGridColumn7.Width = 170
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn9.Header.VisiblePosition = 7
        UltraGridColumn20.Header.VisiblePosition = 8
        UltraGridColumn21.Header.VisiblePosition = 9
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn20, UltraGridColumn21})
        UltraGridColumn11.Header.VisiblePosition = 0
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridColumn13.Header.VisiblePosition = 3
        UltraGridColumn15.Header.VisiblePosition = 4
        UltraGridColumn16.Header.VisiblePosition = 6
        UltraGridColumn17.Header.VisiblePosition = 5
        UltraGridColumn18.Header.VisiblePosition = 7
        UltraGridColumn19.Header.VisiblePosition = 8
        UltraGridColumn22.Header.VisiblePosition = 2
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn22})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LinesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Appearance7.BackColor2 = System.Drawing.Color.SlateGray
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Appearance7.ForeColor = System.Drawing.Color.Black
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance7
        Me.LinesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance9
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Me.LinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance11
        Me.LinesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance12.BackColor = System.Drawing.Color.SlateGray
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Appearance12.ForeColor = System.Drawing.Color.White
        Me.LinesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance12
        Me.LinesGrid.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesGrid.Location = New System.Drawing.Point(5, 5)
        Me.LinesGrid.Name = "UG"
        Me.LinesGrid.Size = New System.Drawing.Size(703, 336)
        Me.LinesGrid.TabIndex = 0
        '
        'FormCajaConsolaCentral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(712, 456)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormCajaConsolaCentral"
        Me.Text = "CIERRES CENTRALIZADOS DE TURNOS Y CAJA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ConsoleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsoleBindings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConsoleDataSet As CapaDatosProcesos.DsCajaConsola
    Friend WithEvents ConsoleBindings As System.Windows.Forms.BindingSource
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CloseShiftButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CloseDayButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SelectAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintSummaryCheck As CapaUtil.TellaNoEditorCheck
End Class
