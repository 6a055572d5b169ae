<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormVerEstadoMonitoresExternos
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
        Me.components = New System.ComponentModel.Container
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Niveles", -1)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdEmisor", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, True)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumComanda")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Niveles_Lineas")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Niveles_Lineas", 0)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdEmisor")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLinea")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraAlta")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MinutosDesdeAltaHastaPasado")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lineas_SubLineas")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas_SubLineas", 1)
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLineas_SubSubLineas")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SubLineas_SubSubLineas", 2)
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubSubLinea")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.SalirBotonNaranja = New CapaRecursos.BotonNaranja
        Me.DsEmisionCocina = New CapaDatosCocina.DsEmisionCocina
        Me.NivelesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComandaCocinaGrid = New CapaUtil.TellaNoGrid
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.AntLineas = New CapaRecursos.BotonNaranja
        Me.SigLineas = New CapaRecursos.BotonNaranja
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.DsEmisionCocina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NivelesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComandaCocinaGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SalirBotonNaranja)
        Me.PanelPie.Location = New System.Drawing.Point(0, 475)
        Me.PanelPie.Size = New System.Drawing.Size(728, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel8)
        Me.PanelPpal.Controls.Add(Me.ComandaCocinaGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(728, 544)
        Me.PanelPpal.Controls.SetChildIndex(Me.ComandaCocinaGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel8, 0)
        '
        'SalirBotonNaranja
        '
        Me.SalirBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.SalirBotonNaranja.ConHover = True
        Me.SalirBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SalirBotonNaranja.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.SalirBotonNaranja.Image = Nothing
        Me.SalirBotonNaranja.Location = New System.Drawing.Point(271, 11)
        Me.SalirBotonNaranja.Name = "SalirBotonNaranja"
        Me.SalirBotonNaranja.Size = New System.Drawing.Size(122, 45)
        Me.SalirBotonNaranja.TabIndex = 0
        Me.SalirBotonNaranja.Text = "Salir"
        Me.SalirBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DsEmisionCocina
        '
        Me.DsEmisionCocina.DataSetName = "DsEmisionCocina"
        Me.DsEmisionCocina.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NivelesBindingSource
        '
        Me.NivelesBindingSource.DataMember = "Niveles"
        Me.NivelesBindingSource.DataSource = Me.DsEmisionCocina
        '
        'ComandaCocinaGrid
        '
        Me.ComandaCocinaGrid.ArribaAbajo = True
        Me.ComandaCocinaGrid.AsignarLayoutEdicion = True
        Me.ComandaCocinaGrid.AsignarLayoutLectura = False
        Me.ComandaCocinaGrid.BloquearEdicion = False
        Me.ComandaCocinaGrid.DataSource = Me.NivelesBindingSource
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance11.FontData.Name = "Microsoft Sans Serif"
        Appearance11.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ComandaCocinaGrid.DisplayLayout.Appearance = Appearance11
        Me.ComandaCocinaGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn11.Header.VisiblePosition = 0
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn13.Header.VisiblePosition = 2
        UltraGridColumn14.Header.VisiblePosition = 3
        UltraGridColumn15.Header.VisiblePosition = 4
        UltraGridColumn16.Header.VisiblePosition = 5
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        UltraGridBand11.Indentation = 0
        Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
        UltraGridBand11.Override.RowAlternateAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.ItalicAsString = "True"
        Appearance2.FontData.SizeInPoints = 10.0!
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridBand11.Override.RowAppearance = Appearance2
        UltraGridColumn21.Header.VisiblePosition = 7
        UltraGridColumn22.Header.VisiblePosition = 0
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 1
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 2
        UltraGridColumn25.Header.VisiblePosition = 3
        UltraGridColumn26.Header.VisiblePosition = 4
        UltraGridColumn27.Header.VisiblePosition = 5
        UltraGridColumn28.Header.VisiblePosition = 6
        UltraGridColumn29.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29})
        UltraGridColumn31.Header.VisiblePosition = 0
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.Header.VisiblePosition = 1
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.Header.VisiblePosition = 2
        UltraGridColumn34.Header.VisiblePosition = 3
        UltraGridColumn35.Header.VisiblePosition = 4
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35})
        UltraGridColumn37.Header.VisiblePosition = 0
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.Header.VisiblePosition = 1
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.Header.VisiblePosition = 2
        UltraGridColumn40.Header.VisiblePosition = 3
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40})
        Me.ComandaCocinaGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.ComandaCocinaGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ComandaCocinaGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ComandaCocinaGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ComandaCocinaGrid.DisplayLayout.GroupByBox.Hidden = True
        Me.ComandaCocinaGrid.DisplayLayout.InterBandSpacing = 0
        Me.ComandaCocinaGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ComandaCocinaGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.ComandaCocinaGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance3
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.ComandaCocinaGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Me.ComandaCocinaGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ComandaCocinaGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ComandaCocinaGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ComandaCocinaGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ComandaCocinaGrid.DisplayLayout.Override.FixedRowAppearance = Appearance5
        Me.ComandaCocinaGrid.DisplayLayout.Override.FixedRowIndicator = Infragistics.Win.UltraWinGrid.FixedRowIndicator.None
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.FontData.SizeInPoints = 14.0!
        Appearance6.ForeColor = System.Drawing.Color.Black
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ComandaCocinaGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance6
        Me.ComandaCocinaGrid.DisplayLayout.Override.GroupByRowDescriptionMask = "[value]"
        Me.ComandaCocinaGrid.DisplayLayout.Override.GroupByRowExpansionStyle = Infragistics.Win.UltraWinGrid.GroupByRowExpansionStyle.DoubleClick
        Me.ComandaCocinaGrid.DisplayLayout.Override.GroupByRowInitialExpansionState = Infragistics.Win.UltraWinGrid.GroupByRowInitialExpansionState.Expanded
        Appearance7.BackColor = System.Drawing.Color.CornflowerBlue
        Appearance7.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.SizeInPoints = 10.0!
        Appearance7.ForeColor = System.Drawing.Color.White
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ComandaCocinaGrid.DisplayLayout.Override.HeaderAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ComandaCocinaGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.ComandaCocinaGrid.DisplayLayout.Override.RowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ComandaCocinaGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Me.ComandaCocinaGrid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.SeparateElement
        Me.ComandaCocinaGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.ComandaCocinaGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.ComandaCocinaGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ComandaCocinaGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ComandaCocinaGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ComandaCocinaGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance14
        Me.ComandaCocinaGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.ComandaCocinaGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.ComandaCocinaGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ComandaCocinaGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ComandaCocinaGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ComandaCocinaGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComandaCocinaGrid.Location = New System.Drawing.Point(23, 12)
        Me.ComandaCocinaGrid.Name = "ComandaCocinaGrid"
        Me.ComandaCocinaGrid.Size = New System.Drawing.Size(613, 435)
        Me.ComandaCocinaGrid.TabIndex = 28
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.AntLineas)
        Me.Panel8.Controls.Add(Me.SigLineas)
        Me.Panel8.Location = New System.Drawing.Point(653, 12)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(52, 435)
        Me.Panel8.TabIndex = 48
        '
        'AntLineas
        '
        Me.AntLineas.BackColor = System.Drawing.Color.Transparent
        Me.AntLineas.ConHover = True
        Me.AntLineas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AntLineas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Guindilla
        Me.AntLineas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AntLineas.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anterior
        Me.AntLineas.Image = Nothing
        Me.AntLineas.Location = New System.Drawing.Point(5, 4)
        Me.AntLineas.Name = "AntLineas"
        Me.AntLineas.Size = New System.Drawing.Size(41, 36)
        Me.AntLineas.TabIndex = 53
        Me.AntLineas.Text = Nothing
        Me.AntLineas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SigLineas
        '
        Me.SigLineas.BackColor = System.Drawing.Color.Transparent
        Me.SigLineas.ConHover = True
        Me.SigLineas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SigLineas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Guindilla
        Me.SigLineas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SigLineas.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.SigLineas.Image = Nothing
        Me.SigLineas.Location = New System.Drawing.Point(5, 394)
        Me.SigLineas.Name = "SigLineas"
        Me.SigLineas.Size = New System.Drawing.Size(41, 36)
        Me.SigLineas.TabIndex = 52
        Me.SigLineas.Text = Nothing
        Me.SigLineas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormVerEstadoMonitoresExternos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 544)
        Me.Name = "FormTpvVerEstadoMonitorCocina"
        Me.Text = "FormTpvVerEstadoMonitorCocina"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.DsEmisionCocina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NivelesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComandaCocinaGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SalirBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents DsEmisionCocina As CapaDatosCocina.DsEmisionCocina
    Friend WithEvents NivelesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComandaCocinaGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents AntLineas As CapaRecursos.BotonNaranja
    Friend WithEvents SigLineas As CapaRecursos.BotonNaranja
End Class
