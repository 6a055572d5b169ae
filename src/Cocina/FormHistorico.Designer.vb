<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> 
Partial Class FormHistorico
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("HistoricoComandas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumComandaHistorico")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Comanda")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroReferencia")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreSalon")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreEmpleadoApertura")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comensales")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaYHoraPrimeraLinea")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaYHoraSalida")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Comanda")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_HistoricoLineas_HistoricoComandas")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ComandaAlfa", 0)
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_HistoricoLineas_HistoricoComandas", 0)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumComandaHistorico")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pasado")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anulado")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MinutosDesdeAltaHastaPasado")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_HistoricoSubLineas_HistoricoLineas")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PasadoAlfa", 0)
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AnuladoAlfa", 1)
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TiempoAlfa", 2)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_HistoricoSubLineas_HistoricoLineas", 1)
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumComandaHistorico")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoSubLinea")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsAlfa", 0)
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GridHistorico = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.HistoricoComandasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsHistorico = New CapaDatosCocina.DsHistorico()
        Me.BtnSalir = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnFecha = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BtnFin = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnInicio = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnDown = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnUp = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.GridHistorico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoricoComandasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHistorico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.BtnSalir)
        Me.PanelPie.Controls.Add(Me.BtnFecha)
        Me.PanelPie.Location = New System.Drawing.Point(0, 529)
        Me.PanelPie.Size = New System.Drawing.Size(758, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(758, 598)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'GridHistorico
        '
        Me.GridHistorico.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridHistorico.DataSource = Me.HistoricoComandasBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Appearance1.FontData.BoldAsString = "False"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridHistorico.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.AutoEdit = False
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.AutoEdit = False
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn2.CellAppearance = Appearance2
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn2.Header.Appearance = Appearance3
        UltraGridColumn2.Header.Caption = "Term"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.AutoEdit = False
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn3.CellAppearance = Appearance4
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn3.Header.Appearance = Appearance5
        UltraGridColumn3.Header.Caption = "Num"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.AutoEdit = False
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.AutoEdit = False
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.AutoEdit = False
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.AutoEdit = False
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.AutoEdit = False
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn8.CellAppearance = Appearance6
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn8.Header.Appearance = Appearance7
        UltraGridColumn8.Header.Caption = "Pax"
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn9.AutoEdit = False
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn9.CellAppearance = Appearance8
        Appearance9.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn9.Header.Appearance = Appearance9
        UltraGridColumn9.Header.Caption = "Llegada"
        UltraGridColumn9.Header.VisiblePosition = 9
        Appearance10.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn10.CellAppearance = Appearance10
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn10.Header.Appearance = Appearance11
        UltraGridColumn10.Header.Caption = "Salida"
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 12
        UltraGridColumn13.Header.Caption = "Comanda"
        UltraGridColumn13.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        UltraGridBand1.Indentation = 0
        Appearance12.BackColor = System.Drawing.Color.CornflowerBlue
        Appearance12.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.ItalicAsString = "True"
        Appearance12.ForeColor = System.Drawing.Color.White
        UltraGridBand1.Override.HeaderAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.BorderColor = System.Drawing.Color.MidnightBlue
        Appearance13.FontData.ItalicAsString = "True"
        UltraGridBand1.Override.RowAppearance = Appearance13
        UltraGridColumn14.AutoEdit = False
        UltraGridColumn14.Header.VisiblePosition = 0
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.AutoEdit = False
        UltraGridColumn15.Header.VisiblePosition = 1
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.AutoEdit = False
        UltraGridColumn16.Header.VisiblePosition = 2
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.AutoEdit = False
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn17.CellAppearance = Appearance14
        Appearance15.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn17.Header.Appearance = Appearance15
        UltraGridColumn17.Header.Caption = "Uds"
        UltraGridColumn17.Header.VisiblePosition = 3
        UltraGridColumn18.AutoEdit = False
        UltraGridColumn18.Header.Caption = "Descripción"
        UltraGridColumn18.Header.VisiblePosition = 4
        UltraGridColumn19.AutoEdit = False
        UltraGridColumn19.Header.VisiblePosition = 7
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.AutoEdit = False
        UltraGridColumn20.Header.VisiblePosition = 8
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.AutoEdit = False
        UltraGridColumn21.Header.Caption = "Tiempo"
        UltraGridColumn21.Header.VisiblePosition = 9
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 11
        Appearance16.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn23.CellAppearance = Appearance16
        Appearance17.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn23.Header.Appearance = Appearance17
        UltraGridColumn23.Header.Caption = "Serv"
        UltraGridColumn23.Header.VisiblePosition = 5
        Appearance18.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn24.CellAppearance = Appearance18
        Appearance19.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn24.Header.Appearance = Appearance19
        UltraGridColumn24.Header.Caption = "Anul"
        UltraGridColumn24.Header.VisiblePosition = 6
        Appearance20.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn25.CellAppearance = Appearance20
        Appearance21.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn25.Header.Appearance = Appearance21
        UltraGridColumn25.Header.Caption = "Tiempo"
        UltraGridColumn25.Header.VisiblePosition = 10
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25})
        UltraGridBand2.Indentation = 0
        Appearance22.BackColor = System.Drawing.Color.Yellow
        Appearance22.BackColor2 = System.Drawing.Color.Yellow
        UltraGridBand2.Override.HeaderAppearance = Appearance22
        UltraGridBand2.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.OncePerGroupedRowIsland
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance23.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        UltraGridBand2.Override.RowAppearance = Appearance23
        UltraGridBand3.ColHeadersVisible = False
        UltraGridColumn26.AutoEdit = False
        UltraGridColumn26.Header.VisiblePosition = 0
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.AutoEdit = False
        UltraGridColumn27.Header.VisiblePosition = 1
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.AutoEdit = False
        UltraGridColumn28.Header.VisiblePosition = 2
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.AutoEdit = False
        UltraGridColumn29.Header.VisiblePosition = 3
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.AutoEdit = False
        UltraGridColumn30.Header.Caption = "Descripción"
        UltraGridColumn30.Header.VisiblePosition = 5
        UltraGridColumn31.AutoEdit = False
        UltraGridColumn31.Header.VisiblePosition = 6
        UltraGridColumn31.Hidden = True
        Appearance24.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn32.CellAppearance = Appearance24
        UltraGridColumn32.Header.Caption = "Uds"
        UltraGridColumn32.Header.VisiblePosition = 4
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        UltraGridBand3.Indentation = 0
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Appearance25.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.BorderColor = System.Drawing.Color.Yellow
        UltraGridBand3.Override.RowAppearance = Appearance25
        Me.GridHistorico.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridHistorico.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridHistorico.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.GridHistorico.DisplayLayout.InterBandSpacing = 0
        Me.GridHistorico.DisplayLayout.MaxColScrollRegions = 1
        Me.GridHistorico.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridHistorico.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.GridHistorico.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridHistorico.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridHistorico.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance26.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridHistorico.DisplayLayout.Override.HeaderAppearance = Appearance26
        Me.GridHistorico.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.[Select]
        Me.GridHistorico.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridHistorico.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridHistorico.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridHistorico.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridHistorico.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridHistorico.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridHistorico.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.GridHistorico.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridHistorico.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridHistorico.Location = New System.Drawing.Point(18, 19)
        Me.GridHistorico.Name = "GridHistorico"
        Me.GridHistorico.Size = New System.Drawing.Size(596, 467)
        Me.GridHistorico.TabIndex = 1
        '
        'HistoricoComandasBindingSource
        '
        Me.HistoricoComandasBindingSource.DataMember = "HistoricoComandas"
        Me.HistoricoComandasBindingSource.DataSource = Me.DsHistorico
        '
        'DsHistorico
        '
        Me.DsHistorico.DataSetName = "DsHistorico"
        Me.DsHistorico.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSalir.Appearance = Appearance27
        Me.BtnSalir.BackColor = System.Drawing.Color.Transparent
        Me.BtnSalir.ConHover = True
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnSalir.Image = Nothing
        Me.BtnSalir.Location = New System.Drawing.Point(465, 13)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.PressedAppearance = Appearance27
        Me.BtnSalir.Size = New System.Drawing.Size(153, 40)
        Me.BtnSalir.TabIndex = 25
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnSalir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'BtnFecha
        '
        Me.BtnFecha.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnFecha.Appearance = Appearance28
        Me.BtnFecha.BackColor = System.Drawing.Color.Transparent
        Me.BtnFecha.ConHover = True
        Me.BtnFecha.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnFecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFecha.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnFecha.Image = Nothing
        Me.BtnFecha.Location = New System.Drawing.Point(138, 13)
        Me.BtnFecha.Name = "BtnFecha"
        Me.BtnFecha.PressedAppearance = Appearance28
        Me.BtnFecha.Size = New System.Drawing.Size(153, 40)
        Me.BtnFecha.TabIndex = 69
        Me.BtnFecha.Text = "Fecha"
        Me.BtnFecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnFecha.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.GridHistorico)
        Me.Panel2.Controls.Add(Me.BtnFin)
        Me.Panel2.Controls.Add(Me.BtnInicio)
        Me.Panel2.Controls.Add(Me.BtnDown)
        Me.Panel2.Controls.Add(Me.BtnUp)
        Me.Panel2.Location = New System.Drawing.Point(34, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(685, 514)
        Me.Panel2.TabIndex = 71
        '
        'BtnFin
        '
        Me.BtnFin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnFin.Appearance = Appearance29
        Me.BtnFin.BackColor = System.Drawing.Color.Transparent
        Me.BtnFin.ConHover = True
        Me.BtnFin.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnFin.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.BtnFin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFin.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.BtnFin.Image = Nothing
        Me.BtnFin.Location = New System.Drawing.Point(620, 441)
        Me.BtnFin.Name = "BtnFin"
        Me.BtnFin.PressedAppearance = Appearance29
        Me.BtnFin.Size = New System.Drawing.Size(45, 45)
        Me.BtnFin.TabIndex = 68
        Me.BtnFin.Text = Nothing
        Me.BtnFin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnFin.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'BtnInicio
        '
        Me.BtnInicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnInicio.Appearance = Appearance30
        Me.BtnInicio.BackColor = System.Drawing.Color.Transparent
        Me.BtnInicio.ConHover = True
        Me.BtnInicio.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnInicio.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.BtnInicio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInicio.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.BtnInicio.Image = Nothing
        Me.BtnInicio.Location = New System.Drawing.Point(621, 19)
        Me.BtnInicio.Name = "BtnInicio"
        Me.BtnInicio.PressedAppearance = Appearance30
        Me.BtnInicio.Size = New System.Drawing.Size(45, 45)
        Me.BtnInicio.TabIndex = 65
        Me.BtnInicio.Text = Nothing
        Me.BtnInicio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnInicio.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'BtnDown
        '
        Me.BtnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDown.Appearance = Appearance31
        Me.BtnDown.BackColor = System.Drawing.Color.Transparent
        Me.BtnDown.ConHover = True
        Me.BtnDown.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDown.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.BtnDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDown.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.BtnDown.Image = Nothing
        Me.BtnDown.Location = New System.Drawing.Point(620, 390)
        Me.BtnDown.Name = "BtnDown"
        Me.BtnDown.PressedAppearance = Appearance31
        Me.BtnDown.Size = New System.Drawing.Size(45, 45)
        Me.BtnDown.TabIndex = 67
        Me.BtnDown.Text = Nothing
        Me.BtnDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDown.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'BtnUp
        '
        Me.BtnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUp.Appearance = Appearance32
        Me.BtnUp.BackColor = System.Drawing.Color.Transparent
        Me.BtnUp.ConHover = True
        Me.BtnUp.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnUp.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.BtnUp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUp.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.BtnUp.Image = Nothing
        Me.BtnUp.Location = New System.Drawing.Point(621, 70)
        Me.BtnUp.Name = "BtnUp"
        Me.BtnUp.PressedAppearance = Appearance32
        Me.BtnUp.Size = New System.Drawing.Size(45, 45)
        Me.BtnUp.TabIndex = 66
        Me.BtnUp.Text = Nothing
        Me.BtnUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnUp.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'FormHistorico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(758, 598)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormHistorico"
        Me.ShowInTaskbar = False
        Me.Text = "HISTORIAL DE COMANDAS DEL DÍA 16/03/2009"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.GridHistorico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoricoComandasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHistorico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsHistorico As CapaDatosCocina.DsHistorico
    Friend WithEvents HistoricoComandasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridHistorico As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents BtnSalir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnFin As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnDown As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnUp As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnInicio As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnFecha As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
