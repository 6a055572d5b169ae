<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAvisosLeidos
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AvisoDeComanda", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumComanda")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroReferencia")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripcionTipo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreSalon")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodEmpleado")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreEmpleado")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraAlta")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mensaje")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Leido")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GridComanda = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TellaNoBotonScrollArriba = New CapaUtil.TellaNoBotonSinFoco()
        Me.TellaNoBotonScrollAbajo = New CapaUtil.TellaNoBotonSinFoco()
        Me.TellaNoBotonSalir = New CapaUtil.TellaNoBotonSinFoco()
        Me.DsMonitorCocina = New CapaDatosCocina.DsMonitorCocina()
        Me.AvisoDeComandaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.GridComanda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMonitorCocina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AvisoDeComandaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.AutoScroll = True
        Me.PanelPie.Controls.Add(Me.TellaNoBotonScrollArriba)
        Me.PanelPie.Controls.Add(Me.TellaNoBotonScrollAbajo)
        Me.PanelPie.Controls.Add(Me.TellaNoBotonSalir)
        Me.PanelPie.Location = New System.Drawing.Point(0, 626)
        Me.PanelPie.Size = New System.Drawing.Size(1012, 96)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GridComanda)
        Me.PanelPpal.Size = New System.Drawing.Size(1012, 722)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridComanda, 0)
        '
        'GridComanda
        '
        Me.GridComanda.DataSource = Me.AvisoDeComandaBindingSource
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Me.GridComanda.DisplayLayout.Appearance = Appearance24
        Me.GridComanda.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 38
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn2.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(62, 0)
        UltraGridColumn2.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn2.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn2.Width = 75
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn3.Header.Caption = "Comanda"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn3.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(88, 0)
        UltraGridColumn3.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn3.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn3.Width = 82
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn4.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn4.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn4.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn4.Width = 65
        UltraGridColumn5.Header.Caption = "Número"
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn5.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn5.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn5.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(67, 0)
        UltraGridColumn5.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn5.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn5.Width = 88
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 42
        UltraGridColumn7.Header.Caption = "Tipo"
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn7.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn7.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn7.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn7.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn7.Width = 78
        Appearance25.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn8.CellAppearance = Appearance25
        UltraGridColumn8.Header.Caption = "Salón"
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn8.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn8.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(138, 0)
        UltraGridColumn8.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn8.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn8.Width = 138
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.Width = 70
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance27.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn10.CellAppearance = Appearance27
        UltraGridColumn10.Header.Caption = "Empleado"
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn10.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn10.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(311, 0)
        UltraGridColumn10.RowLayoutColumnInfo.SpanX = 8
        UltraGridColumn10.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn10.Width = 184
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Width = 63
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance28.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn12.CellAppearance = Appearance28
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn12.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn12.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(137, 0)
        UltraGridColumn12.RowLayoutColumnInfo.SpanX = 6
        UltraGridColumn12.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn12.Width = 69
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.Width = 38
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        UltraGridBand1.Indentation = 0
        Appearance30.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraGridBand1.Override.CellAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance31.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance31.FontData.BoldAsString = "True"
        Appearance31.FontData.ItalicAsString = "False"
        Appearance31.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridBand1.Override.RowAppearance = Appearance31
        UltraGridBand1.UseRowLayout = True
        Me.GridComanda.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridComanda.DisplayLayout.InterBandSpacing = 10
        Me.GridComanda.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridComanda.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.GridComanda.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance32.BackColor = System.Drawing.Color.Transparent
        Me.GridComanda.DisplayLayout.Override.CardAreaAppearance = Appearance32
        Me.GridComanda.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.GridComanda.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance33.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance33.ForeColor = System.Drawing.Color.Black
        Appearance33.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance33.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridComanda.DisplayLayout.Override.HeaderAppearance = Appearance33
        Me.GridComanda.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.GridComanda.DisplayLayout.Override.RowAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance38.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.GridComanda.DisplayLayout.Override.RowSelectorAppearance = Appearance38
        Me.GridComanda.DisplayLayout.Override.RowSelectorWidth = 12
        Me.GridComanda.DisplayLayout.Override.RowSpacingBefore = 2
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Appearance39.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance39.ForeColor = System.Drawing.Color.Black
        Me.GridComanda.DisplayLayout.Override.SelectedRowAppearance = Appearance39
        Me.GridComanda.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridComanda.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridComanda.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.GridComanda.DisplayLayout.RowConnectorColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.GridComanda.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Solid
        Me.GridComanda.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.GridComanda.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridComanda.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.GridComanda.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridComanda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridComanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridComanda.Location = New System.Drawing.Point(0, 0)
        Me.GridComanda.Margin = New System.Windows.Forms.Padding(0)
        Me.GridComanda.Name = "GridComanda"
        Me.GridComanda.Size = New System.Drawing.Size(1012, 626)
        Me.GridComanda.TabIndex = 457
        '
        'TellaNoBotonScrollArriba
        '
        Me.TellaNoBotonScrollArriba.Appearance = Appearance48
        Me.TellaNoBotonScrollArriba.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonScrollArriba.ConHover = True
        Me.TellaNoBotonScrollArriba.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TellaNoBotonScrollArriba.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonScrollArriba.Icono = CapaRecursos.BotonNaranja.IconoBoton.Flecha_Arriba
        Me.TellaNoBotonScrollArriba.Image = Nothing
        Me.TellaNoBotonScrollArriba.Location = New System.Drawing.Point(11, 10)
        Me.TellaNoBotonScrollArriba.Name = "TellaNoBotonScrollArriba"
        Me.TellaNoBotonScrollArriba.PressedAppearance = Appearance48
        Me.TellaNoBotonScrollArriba.Size = New System.Drawing.Size(68, 47)
        Me.TellaNoBotonScrollArriba.TabIndex = 2
        Me.TellaNoBotonScrollArriba.Text = Nothing
        Me.TellaNoBotonScrollArriba.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TellaNoBotonScrollArriba.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Flecha_Arriba
        '
        'TellaNoBotonScrollAbajo
        '
        Me.TellaNoBotonScrollAbajo.Appearance = Appearance49
        Me.TellaNoBotonScrollAbajo.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonScrollAbajo.ConHover = True
        Me.TellaNoBotonScrollAbajo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TellaNoBotonScrollAbajo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonScrollAbajo.Icono = CapaRecursos.BotonNaranja.IconoBoton.Flecha_Abajo
        Me.TellaNoBotonScrollAbajo.Image = Nothing
        Me.TellaNoBotonScrollAbajo.Location = New System.Drawing.Point(927, 9)
        Me.TellaNoBotonScrollAbajo.Name = "TellaNoBotonScrollAbajo"
        Me.TellaNoBotonScrollAbajo.PressedAppearance = Appearance49
        Me.TellaNoBotonScrollAbajo.Size = New System.Drawing.Size(68, 47)
        Me.TellaNoBotonScrollAbajo.TabIndex = 1
        Me.TellaNoBotonScrollAbajo.Text = Nothing
        Me.TellaNoBotonScrollAbajo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TellaNoBotonScrollAbajo.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Flecha_Abajo
        '
        'TellaNoBotonSalir
        '
        Me.TellaNoBotonSalir.Appearance = Appearance50
        Me.TellaNoBotonSalir.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonSalir.ConHover = True
        Me.TellaNoBotonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TellaNoBotonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.TellaNoBotonSalir.Image = Nothing
        Me.TellaNoBotonSalir.Location = New System.Drawing.Point(370, 10)
        Me.TellaNoBotonSalir.Name = "TellaNoBotonSalir"
        Me.TellaNoBotonSalir.PressedAppearance = Appearance50
        Me.TellaNoBotonSalir.Size = New System.Drawing.Size(217, 46)
        Me.TellaNoBotonSalir.TabIndex = 0
        Me.TellaNoBotonSalir.Text = "Salir"
        Me.TellaNoBotonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TellaNoBotonSalir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'DsMonitorCocina
        '
        Me.DsMonitorCocina.DataSetName = "DsMonitorCocina"
        Me.DsMonitorCocina.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AvisoDeComandaBindingSource
        '
        Me.AvisoDeComandaBindingSource.DataMember = "AvisoDeComanda"
        Me.AvisoDeComandaBindingSource.DataSource = Me.DsMonitorCocina
        '
        'FormAvisosLeidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 722)
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "FormAvisosLeidos"
        Me.Text = "Avisos Leídos"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.GridComanda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMonitorCocina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AvisoDeComandaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridComanda As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents TellaNoBotonSalir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TellaNoBotonScrollArriba As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TellaNoBotonScrollAbajo As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AvisoDeComandaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMonitorCocina As CapaDatosCocina.DsMonitorCocina
End Class
