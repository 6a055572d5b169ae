<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class HistoricoBalanzasEmpaquetadoForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Historico_BalanzasEmpaquetado", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Movimiento")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Articulo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Articulo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peso")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Kilo")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Total")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tara")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Transaccion")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empaquetado_Autoventa")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroEtiquetas")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.StartTerminalLabel = New System.Windows.Forms.Label()
        Me.EndTerminalLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SearchButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EndTerminalEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.StartTerminalEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.EndDateEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FechaInicial = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.EndTerminalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.StartTerminalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.EndDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.StartDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.DescTermFinalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DescTermInicialLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProfileDataSet = New CapaDatos.DsPerfilDeEmpaquetado()
        Me.HistoricoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ResultsGrid = New CapaUtil.TellaNoGrid()
        Me.ListButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.EndTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoricoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SearchButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.ListButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 544)
        Me.PanelPie.Size = New System.Drawing.Size(943, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ResultsGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(943, 613)
        Me.PanelPpal.Controls.SetChildIndex(Me.ResultsGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'StartTerminalLabel
        '
        Me.StartTerminalLabel.AutoSize = True
        Me.StartTerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTerminalLabel.Location = New System.Drawing.Point(55, 17)
        Me.StartTerminalLabel.Name = "LblTermIni"
        Me.StartTerminalLabel.Size = New System.Drawing.Size(92, 15)
        Me.StartTerminalLabel.TabIndex = 90
        Me.StartTerminalLabel.Text = "Terminal Inicial"
        '
        'EndTerminalLabel
        '
        Me.EndTerminalLabel.AutoSize = True
        Me.EndTerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndTerminalLabel.Location = New System.Drawing.Point(55, 56)
        Me.EndTerminalLabel.Name = "LblTermFin"
        Me.EndTerminalLabel.Size = New System.Drawing.Size(85, 15)
        Me.EndTerminalLabel.TabIndex = 94
        Me.EndTerminalLabel.Text = "Terminal Final"
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(117, 15)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance1
        Me.CancelButton.Size = New System.Drawing.Size(132, 37)
        Me.CancelButton.TabIndex = 70
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'SearchButton
        '
        Me.SearchButton.Appearance = Appearance2
        Me.SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchButton.ConHover = True
        Me.SearchButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.SearchButton.Image = Nothing
        Me.SearchButton.Location = New System.Drawing.Point(393, 15)
        Me.SearchButton.Name = "btnBuscar"
        Me.SearchButton.PressedAppearance = Appearance2
        Me.SearchButton.Size = New System.Drawing.Size(132, 37)
        Me.SearchButton.TabIndex = 69
        Me.SearchButton.Text = "BUSCAR"
        Me.SearchButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'EndTerminalEditor
        '
        Me.EndTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndTerminalEditor.Location = New System.Drawing.Point(160, 52)
        Me.EndTerminalEditor.MaxLength = 5
        Me.EndTerminalEditor.Name = "TermFinal"
        Me.EndTerminalEditor.Size = New System.Drawing.Size(62, 22)
        Me.EndTerminalEditor.TabIndex = 108
        '
        'StartTerminalEditor
        '
        Me.StartTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTerminalEditor.Location = New System.Drawing.Point(160, 13)
        Me.StartTerminalEditor.MaxLength = 5
        Me.StartTerminalEditor.Name = "TermInicial"
        Me.StartTerminalEditor.Size = New System.Drawing.Size(62, 22)
        Me.StartTerminalEditor.TabIndex = 107
        '
        'EndDateEditor
        '
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateEditor.Location = New System.Drawing.Point(756, 52)
        Me.EndDateEditor.MaxLength = 10
        Me.EndDateEditor.Name = "FechaFinal"
        Me.EndDateEditor.Size = New System.Drawing.Size(77, 22)
        Me.EndDateEditor.TabIndex = 106
        '
        'FechaInicial
        '
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(756, 13)
        Me.FechaInicial.MaxLength = 10
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(77, 22)
        Me.FechaInicial.TabIndex = 105
        '
        'EndTerminalSearchButton
        '
        Me.EndTerminalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndTerminalSearchButton.CausesValidation = False
        Me.EndTerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndTerminalSearchButton.Location = New System.Drawing.Point(228, 52)
        Me.EndTerminalSearchButton.Name = "BuscarTermFinal"
        Me.EndTerminalSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.EndTerminalSearchButton.TabIndex = 104
        Me.EndTerminalSearchButton.TabStop = False
        Me.EndTerminalSearchButton.Text = ". . ."
        Me.EndTerminalSearchButton.UseVisualStyleBackColor = False
        '
        'StartTerminalSearchButton
        '
        Me.StartTerminalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.StartTerminalSearchButton.CausesValidation = False
        Me.StartTerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTerminalSearchButton.Location = New System.Drawing.Point(228, 13)
        Me.StartTerminalSearchButton.Name = "BurcarTermInicial"
        Me.StartTerminalSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.StartTerminalSearchButton.TabIndex = 103
        Me.StartTerminalSearchButton.TabStop = False
        Me.StartTerminalSearchButton.Text = ". . ."
        Me.StartTerminalSearchButton.UseVisualStyleBackColor = False
        '
        'EndDateSearchButton
        '
        Me.EndDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateSearchButton.CausesValidation = False
        Me.EndDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateSearchButton.Location = New System.Drawing.Point(839, 52)
        Me.EndDateSearchButton.Name = "BuscarFecFinal"
        Me.EndDateSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.EndDateSearchButton.TabIndex = 102
        Me.EndDateSearchButton.TabStop = False
        Me.EndDateSearchButton.Text = ". . ."
        Me.EndDateSearchButton.UseVisualStyleBackColor = False
        '
        'StartDateSearchButton
        '
        Me.StartDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateSearchButton.CausesValidation = False
        Me.StartDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateSearchButton.Location = New System.Drawing.Point(839, 13)
        Me.StartDateSearchButton.Name = "BuscarFecInicial"
        Me.StartDateSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.StartDateSearchButton.TabIndex = 101
        Me.StartDateSearchButton.TabStop = False
        Me.StartDateSearchButton.Text = ". . ."
        Me.StartDateSearchButton.UseVisualStyleBackColor = False
        '
        'DescTermFinalLabel
        '
        Me.DescTermFinalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescTermFinalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescTermFinalLabel.Location = New System.Drawing.Point(269, 52)
        Me.DescTermFinalLabel.Name = "DescTermFinal"
        Me.DescTermFinalLabel.Size = New System.Drawing.Size(303, 22)
        Me.DescTermFinalLabel.TabIndex = 95
        Me.DescTermFinalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescTermFinalLabel.Value = Nothing
        Me.DescTermFinalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DescTermInicialLabel
        '
        Me.DescTermInicialLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescTermInicialLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescTermInicialLabel.Location = New System.Drawing.Point(269, 13)
        Me.DescTermInicialLabel.Name = "DescTermInicial"
        Me.DescTermInicialLabel.Size = New System.Drawing.Size(303, 22)
        Me.DescTermInicialLabel.TabIndex = 91
        Me.DescTermInicialLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescTermInicialLabel.Value = Nothing
        Me.DescTermInicialLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(664, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Fecha Final"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(664, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Fecha Inicial"
        '
        'ProfileDataSet
        '
        Me.ProfileDataSet.DataSetName = "DsPerfilDeEmpaquetado"
        Me.ProfileDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HistoricoBindingSource
        '
        Me.HistoricoBindingSource.DataMember = "Historico_BalanzasEmpaquetado"
        Me.HistoricoBindingSource.DataSource = Me.ProfileDataSet
        '
        'ResultsGrid
        '
        Me.ResultsGrid.ArribaAbajo = False
        Me.ResultsGrid.AsignarLayoutEdicion = False
        Me.ResultsGrid.AsignarLayoutLectura = True
        Me.ResultsGrid.BloquearEdicion = False
        Me.ResultsGrid.DataSource = Me.HistoricoBindingSource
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
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ResultsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.BackColor2 = System.Drawing.Color.SlateGray
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ResultsGrid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.ResultsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ResultsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.ResultsGrid.DisplayLayout.Override.RowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Me.ResultsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Me.ResultsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance7.BackColor = System.Drawing.Color.SlateGray
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Appearance7.ForeColor = System.Drawing.Color.White
        Me.ResultsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance7
        Me.ResultsGrid.Location = New System.Drawing.Point(9, 103)
        Me.ResultsGrid.Name = "Grid"
        Me.ResultsGrid.Size = New System.Drawing.Size(929, 434)
        Me.ResultsGrid.TabIndex = 72
        '
        'ListButton
        '
        Me.ListButton.Appearance = Appearance8
        Me.ListButton.BackColor = System.Drawing.Color.Transparent
        Me.ListButton.ConHover = True
        Me.ListButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ListButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.ListButton.Image = Nothing
        Me.ListButton.Location = New System.Drawing.Point(696, 15)
        Me.ListButton.Name = "Listar"
        Me.ListButton.PressedAppearance = Appearance8
        Me.ListButton.Size = New System.Drawing.Size(132, 37)
        Me.ListButton.TabIndex = 73
        Me.ListButton.Text = "Listar"
        Me.ListButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ListButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.EndTerminalEditor)
        Me.Panel1.Controls.Add(Me.StartTerminalLabel)
        Me.Panel1.Controls.Add(Me.StartTerminalEditor)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.EndDateEditor)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Controls.Add(Me.DescTermInicialLabel)
        Me.Panel1.Controls.Add(Me.EndTerminalSearchButton)
        Me.Panel1.Controls.Add(Me.EndTerminalLabel)
        Me.Panel1.Controls.Add(Me.StartTerminalSearchButton)
        Me.Panel1.Controls.Add(Me.DescTermFinalLabel)
        Me.Panel1.Controls.Add(Me.EndDateSearchButton)
        Me.Panel1.Controls.Add(Me.StartDateSearchButton)
        Me.Panel1.Location = New System.Drawing.Point(9, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(929, 87)
        Me.Panel1.TabIndex = 74
        '
        'HistoricoBalanzasEmpaquetadoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(943, 613)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormHistoricoBalanzas"
        Me.ShowInTaskbar = False
        Me.Text = "HISTÓRICO BALANZAS EMPAQUETADO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.EndTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoricoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DescTermFinalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DescTermInicialLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartTerminalLabel As System.Windows.Forms.Label
    Friend WithEvents EndTerminalLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndTerminalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartTerminalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FechaInicial As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents EndTerminalEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents StartTerminalEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ProfileDataSet As CapaDatos.DsPerfilDeEmpaquetado
    Friend WithEvents HistoricoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ResultsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ListButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
