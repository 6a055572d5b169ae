<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHistoricoCierresAutomaticos
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("HistoricoCierresAutomaticos_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaProceso")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraProceso")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescTerminal")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaCaja")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TurnoCaja")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EstadoFinal")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaError")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SearchButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.ClosingsBindings = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClosingsData = New CapaDatos.DsHistoricoCierres()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.EndDateEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.EndDateLabel = New System.Windows.Forms.Label()
        Me.StartDateEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.EndDateButton = New CapaUtil.TellaNoBotonClick()
        Me.StartDateButton = New CapaUtil.TellaNoBotonClick()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClosingsBindings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClosingsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterPanel.SuspendLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SearchButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 635)
        Me.PanelPie.Size = New System.Drawing.Size(1012, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FilterPanel)
        Me.PanelPpal.Controls.Add(Me.Grid)
        Me.PanelPpal.Size = New System.Drawing.Size(1012, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.Grid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.FilterPanel, 0)
        '
        'SearchButton
        '
        Me.SearchButton.Appearance = Appearance1
        Me.SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchButton.ConHover = True
        Me.SearchButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SearchButton.Image = Nothing
        Me.SearchButton.Location = New System.Drawing.Point(718, 11)
        Me.SearchButton.Name = "cmdBuscar"
        Me.SearchButton.PressedAppearance = Appearance1
        Me.SearchButton.Size = New System.Drawing.Size(122, 45)
        Me.SearchButton.TabIndex = 29
        Me.SearchButton.Text = "Buscar"
        Me.SearchButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(150, 11)
        Me.ExitButton.Name = "cmdSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(122, 45)
        Me.ExitButton.TabIndex = 22
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = True
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.ClosingsBindings
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.BackColor2 = System.Drawing.Color.SlateGray
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.Grid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Me.Grid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance7.BackColor = System.Drawing.Color.SlateGray
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Appearance7.ForeColor = System.Drawing.Color.White
        Me.Grid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance7
        Me.Grid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(5, 76)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(1004, 556)
        Me.Grid.TabIndex = 0
        '
        'ClosingsBindings
        '
        Me.ClosingsBindings.DataMember = "HistoricoCierresAutomaticos_Lineas"
        Me.ClosingsBindings.DataSource = Me.ClosingsData
        '
        'ClosingsData
        '
        Me.ClosingsData.DataSetName = "DsHistoricoCierres"
        Me.ClosingsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FilterPanel
        '
        Me.FilterPanel.BackColor = System.Drawing.Color.White
        Me.FilterPanel.Controls.Add(Me.StartDateLabel)
        Me.FilterPanel.Controls.Add(Me.EndDateEditor)
        Me.FilterPanel.Controls.Add(Me.EndDateLabel)
        Me.FilterPanel.Controls.Add(Me.StartDateEditor)
        Me.FilterPanel.Controls.Add(Me.EndDateButton)
        Me.FilterPanel.Controls.Add(Me.StartDateButton)
        Me.FilterPanel.Location = New System.Drawing.Point(5, 7)
        Me.FilterPanel.Name = "Panel1"
        Me.FilterPanel.Size = New System.Drawing.Size(1004, 63)
        Me.FilterPanel.TabIndex = 75
        '
        'StartDateLabel
        '
        Me.StartDateLabel.AutoSize = True
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(58, 25)
        Me.StartDateLabel.Name = "Label1"
        Me.StartDateLabel.Size = New System.Drawing.Size(77, 15)
        Me.StartDateLabel.TabIndex = 6
        Me.StartDateLabel.Text = "Fecha Inicial"
        '
        'EndDateEditor
        '
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateEditor.Location = New System.Drawing.Point(439, 20)
        Me.EndDateEditor.MaxLength = 10
        Me.EndDateEditor.Name = "FechaFinal"
        Me.EndDateEditor.Size = New System.Drawing.Size(77, 22)
        Me.EndDateEditor.TabIndex = 106
        '
        'EndDateLabel
        '
        Me.EndDateLabel.AutoSize = True
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(347, 24)
        Me.EndDateLabel.Name = "Label2"
        Me.EndDateLabel.Size = New System.Drawing.Size(70, 15)
        Me.EndDateLabel.TabIndex = 7
        Me.EndDateLabel.Text = "Fecha Final"
        '
        'StartDateEditor
        '
        Me.StartDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateEditor.Location = New System.Drawing.Point(150, 21)
        Me.StartDateEditor.MaxLength = 10
        Me.StartDateEditor.Name = "FechaInicial"
        Me.StartDateEditor.Size = New System.Drawing.Size(77, 22)
        Me.StartDateEditor.TabIndex = 105
        '
        'EndDateButton
        '
        Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateButton.CausesValidation = False
        Me.EndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateButton.Location = New System.Drawing.Point(522, 20)
        Me.EndDateButton.Name = "BuscarFecFinal"
        Me.EndDateButton.Size = New System.Drawing.Size(35, 22)
        Me.EndDateButton.TabIndex = 102
        Me.EndDateButton.TabStop = False
        Me.EndDateButton.Text = ". . ."
        Me.EndDateButton.UseVisualStyleBackColor = False
        '
        'StartDateButton
        '
        Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateButton.CausesValidation = False
        Me.StartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateButton.Location = New System.Drawing.Point(233, 21)
        Me.StartDateButton.Name = "BuscarFecInicial"
        Me.StartDateButton.Size = New System.Drawing.Size(35, 22)
        Me.StartDateButton.TabIndex = 101
        Me.StartDateButton.TabStop = False
        Me.StartDateButton.Text = ". . ."
        Me.StartDateButton.UseVisualStyleBackColor = False
        '
        'FormHistoricoCierresAutomaticos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 704)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormHistoricoCierresAutomaticos"
        Me.Text = "HISTÓRICO CIERRES AUTOMÁTICOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClosingsBindings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClosingsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterPanel.ResumeLayout(False)
        Me.FilterPanel.PerformLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FilterPanel As Panel
    Friend WithEvents StartDateLabel As Label
    Friend WithEvents EndDateEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents EndDateLabel As Label
    Friend WithEvents StartDateEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClosingsData As CapaDatos.DsHistoricoCierres
    Friend WithEvents ClosingsBindings As BindingSource
End Class
