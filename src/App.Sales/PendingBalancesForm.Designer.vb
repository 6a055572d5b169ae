<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PendingBalancesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Saldos_Cabecera", -1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comensales")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HayPagos")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Saldos_Cabecera_Saldos_Lineas")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Saldos_Cabecera_Saldos_Pagos")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagos", 0)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SummarySettings5 As Infragistics.Win.UltraWinGrid.SummarySettings = New Infragistics.Win.UltraWinGrid.SummarySettings("ImporteTotal", Infragistics.Win.UltraWinGrid.SummaryType.Sum, Nothing, "Total", 2, True, "Saldos_Cabecera", 0, Infragistics.Win.UltraWinGrid.SummaryPosition.Right, Nothing, -1, False)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SummarySettings1 As Infragistics.Win.UltraWinGrid.SummarySettings = New Infragistics.Win.UltraWinGrid.SummarySettings("Mesas", Infragistics.Win.UltraWinGrid.SummaryType.Count, Nothing, "Mesa", 0, True, "Saldos_Cabecera", 0, Infragistics.Win.UltraWinGrid.SummaryPosition.Left, Nothing, -1, False)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SummarySettings2 As Infragistics.Win.UltraWinGrid.SummarySettings = New Infragistics.Win.UltraWinGrid.SummarySettings("TotalComensales", Infragistics.Win.UltraWinGrid.SummaryType.Sum, Nothing, "Comensales", 1, True, "Saldos_Cabecera", 0, Infragistics.Win.UltraWinGrid.SummaryPosition.Center, Nothing, -1, False)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Saldos_Cabecera_Saldos_Lineas", 0)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto")
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Invitacion")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Saldos_Cabecera_Saldos_Pagos", 0)
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdPago")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MetaInfo")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.CalcManager = New Infragistics.Win.UltraWinCalcManager.UltraCalcManager(Me.components)
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.NextButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LastButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PreviousButton = New CapaUtil.TellaNoBotonSinFoco
        Me.FirstButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Saldos_CabeceraUltraGrid = New CapaUtil.TellaNoGrid
        Me.BalancesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComandasDataSet = New CapaDatos.DsComandas
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco
        Me.BalanceSummaryButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Salones = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.CalcManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Saldos_CabeceraUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BalancesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComandasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.Salones)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.BalanceSummaryButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 606)
        Me.PanelPie.Size = New System.Drawing.Size(1012, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.NextButton)
        Me.PanelPpal.Controls.Add(Me.LastButton)
        Me.PanelPpal.Controls.Add(Me.PreviousButton)
        Me.PanelPpal.Controls.Add(Me.FirstButton)
        Me.PanelPpal.Controls.Add(Me.Saldos_CabeceraUltraGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(1012, 675)
        Me.PanelPpal.Controls.SetChildIndex(Me.Saldos_CabeceraUltraGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.FirstButton, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PreviousButton, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LastButton, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.NextButton, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'CalcManager
        '
        Me.CalcManager.ContainingControl = Me
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance13
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(617, 11)
        Me.AcceptButton.Name = "ZBotonAceptar"
        Me.AcceptButton.PressedAppearance = Appearance13
        Me.AcceptButton.Size = New System.Drawing.Size(156, 45)
        Me.AcceptButton.TabIndex = 30
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'NextButton
        '
        Me.NextButton.Appearance = Appearance14
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(957, 498)
        Me.NextButton.Name = "ZBotonSiguiente"
        Me.NextButton.PressedAppearance = Appearance14
        Me.NextButton.Size = New System.Drawing.Size(52, 49)
        Me.NextButton.TabIndex = 29
        Me.NextButton.Text = Nothing
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'LastButton
        '
        Me.LastButton.Appearance = Appearance15
        Me.LastButton.BackColor = System.Drawing.Color.Transparent
        Me.LastButton.ConHover = True
        Me.LastButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LastButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.LastButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.LastButton.Image = Nothing
        Me.LastButton.Location = New System.Drawing.Point(957, 553)
        Me.LastButton.Name = "ZBotonUltimo"
        Me.LastButton.PressedAppearance = Appearance15
        Me.LastButton.Size = New System.Drawing.Size(52, 49)
        Me.LastButton.TabIndex = 28
        Me.LastButton.Text = Nothing
        Me.LastButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LastButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinHorizontal
        '
        'PreviousButton
        '
        Me.PreviousButton.Appearance = Appearance16
        Me.PreviousButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousButton.ConHover = True
        Me.PreviousButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.PreviousButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.PreviousButton.Image = Nothing
        Me.PreviousButton.Location = New System.Drawing.Point(957, 61)
        Me.PreviousButton.Name = "ZBotonAnterior"
        Me.PreviousButton.PressedAppearance = Appearance16
        Me.PreviousButton.Size = New System.Drawing.Size(52, 49)
        Me.PreviousButton.TabIndex = 27
        Me.PreviousButton.Text = Nothing
        Me.PreviousButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'FirstButton
        '
        Me.FirstButton.Appearance = Appearance17
        Me.FirstButton.BackColor = System.Drawing.Color.Transparent
        Me.FirstButton.ConHover = True
        Me.FirstButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FirstButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.FirstButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.FirstButton.Image = Nothing
        Me.FirstButton.Location = New System.Drawing.Point(957, 6)
        Me.FirstButton.Name = "ZBotonPrimero"
        Me.FirstButton.PressedAppearance = Appearance17
        Me.FirstButton.Size = New System.Drawing.Size(52, 49)
        Me.FirstButton.TabIndex = 26
        Me.FirstButton.Text = Nothing
        Me.FirstButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FirstButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance18
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(807, 11)
        Me.ExitButton.Name = "ZBotonSinFocoSalir"
        Me.ExitButton.PressedAppearance = Appearance18
        Me.ExitButton.Size = New System.Drawing.Size(156, 45)
        Me.ExitButton.TabIndex = 25
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Saldos_CabeceraUltraGrid
        '
        Me.Saldos_CabeceraUltraGrid.ArribaAbajo = False
        Me.Saldos_CabeceraUltraGrid.AsignarLayoutEdicion = False
        Me.Saldos_CabeceraUltraGrid.AsignarLayoutLectura = False
        Me.Saldos_CabeceraUltraGrid.BloquearEdicion = False
        Me.Saldos_CabeceraUltraGrid.CalcManager = Me.CalcManager
        Me.Saldos_CabeceraUltraGrid.DataSource = Me.BalancesBindingSource
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Appearance = Appearance21
        UltraGridColumn9.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.VisibleRows
        UltraGridColumn9.Header.Caption = "MesaNoValida"
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.Width = 80
        UltraGridColumn10.Format = ""
        UltraGridColumn10.Header.Caption = "PAX"
        UltraGridColumn10.Header.VisiblePosition = 2
        UltraGridColumn10.MaskInput = "nnnn"
        UltraGridColumn10.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(66, 0)
        UltraGridColumn10.Width = 67
        UltraGridColumn11.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.VisibleRows
        Appearance19.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn11.CellAppearance = Appearance19
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn11.MaskInput = "{currency:-6.2}"
        UltraGridColumn11.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(133, 0)
        UltraGridColumn11.Width = 143
        UltraGridColumn12.Header.VisiblePosition = 4
        UltraGridColumn12.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(443, 0)
        UltraGridColumn12.Width = 417
        UltraGridColumn13.Format = ""
        UltraGridColumn13.Header.VisiblePosition = 5
        UltraGridColumn13.MaskInput = "{LOC}hh:mm"
        UltraGridColumn13.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(68, 0)
        UltraGridColumn13.Width = 65
        UltraGridColumn14.Header.VisiblePosition = 6
        UltraGridColumn14.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(85, 0)
        UltraGridColumn14.Width = 87
        UltraGridColumn15.Header.VisiblePosition = 7
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.Caption = "Mesa"
        UltraGridColumn16.Header.VisiblePosition = 1
        UltraGridColumn16.MaskInput = "nnn"
        UltraGridColumn16.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(63, 0)
        UltraGridColumn16.Width = 74
        UltraGridColumn17.Header.Caption = "Comprob."
        UltraGridColumn17.Header.VisiblePosition = 8
        UltraGridColumn17.MaskInput = ""
        UltraGridColumn18.Header.VisiblePosition = 9
        UltraGridColumn18.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Image
        UltraGridColumn5.Header.VisiblePosition = 10
        UltraGridColumn6.Header.VisiblePosition = 11
        UltraGridColumn7.DataType = GetType(System.Drawing.Bitmap)
        UltraGridColumn7.Header.VisiblePosition = 12
        UltraGridColumn7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Image
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Appearance3.BackColor = System.Drawing.Color.Blue
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        UltraGridBand1.Header.Appearance = Appearance3
        UltraGridBand1.Header.Caption = "SALDOS PENDIENTES"
        UltraGridBand1.Indentation = 2
        UltraGridBand1.IndentationGroupByRow = 0
        UltraGridBand1.IndentationGroupByRowExpansionIndicator = 0
        UltraGridBand1.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        UltraGridBand1.Override.BorderStyleSummaryFooter = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.White
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        UltraGridBand1.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        UltraGridBand1.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        UltraGridBand1.Override.RowAppearance = Appearance6
        Appearance7.TextTrimming = Infragistics.Win.TextTrimming.None
        SummarySettings5.Appearance = Appearance7
        SummarySettings5.DisplayFormat = "IMPORTE TOTAL {0:0.00}"
        SummarySettings5.GroupBySummaryValueAppearance = Appearance8
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.None
        SummarySettings1.Appearance = Appearance9
        SummarySettings1.DisplayFormat = "MESAS {0:##0}"
        SummarySettings1.GroupBySummaryValueAppearance = Appearance10
        Appearance1.TextTrimming = Infragistics.Win.TextTrimming.None
        SummarySettings2.Appearance = Appearance1
        SummarySettings2.DisplayFormat = "TOTAL COMENSALES {0:###0}"
        SummarySettings2.GroupBySummaryValueAppearance = Appearance2
        UltraGridBand1.Summaries.AddRange(New Infragistics.Win.UltraWinGrid.SummarySettings() {SummarySettings5, SummarySettings1, SummarySettings2})
        UltraGridBand1.SummaryFooterCaption = "RESUMEN"
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn1.CellAppearance = Appearance11
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.MaskInput = "-nn,nnn.nnn"
        UltraGridColumn1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(75, 0)
        UltraGridColumn1.Width = 120
        UltraGridColumn2.Header.Caption = "Descripción"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(213, 0)
        UltraGridColumn2.Width = 247
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn3.CellAppearance = Appearance12
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.MaskInput = "{currency:7.2}"
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(87, 0)
        UltraGridColumn3.Width = 120
        Appearance58.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn4.CellAppearance = Appearance58
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.MaskInput = "{currency:6.2}"
        UltraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(96, 0)
        UltraGridColumn4.Width = 141
        Appearance53.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn19.CellAppearance = Appearance53
        UltraGridColumn19.Header.VisiblePosition = 4
        UltraGridColumn19.MaskInput = "{currency:6.2}"
        UltraGridColumn19.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(67, 0)
        UltraGridColumn19.Width = 95
        Appearance54.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn20.CellAppearance = Appearance54
        UltraGridColumn20.Header.VisiblePosition = 5
        UltraGridColumn20.MaskInput = "{currency:-7.2}"
        UltraGridColumn20.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(97, 0)
        UltraGridColumn20.Width = 124
        UltraGridColumn21.Header.VisiblePosition = 6
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 7
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 8
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 9
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 10
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25})
        UltraGridBand2.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        UltraGridBand2.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        UltraGridBand2.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        Appearance59.BackColor = System.Drawing.Color.AliceBlue
        Appearance59.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance59.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance59.FontData.SizeInPoints = 10.0!
        Appearance59.ForeColor = System.Drawing.Color.Black
        UltraGridBand2.Override.HeaderAppearance = Appearance59
        Appearance50.BackColor = System.Drawing.Color.Lavender
        UltraGridBand2.Override.RowAlternateAppearance = Appearance50
        Appearance51.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance51.BorderColor = System.Drawing.Color.MidnightBlue
        Appearance51.FontData.SizeInPoints = 10.0!
        Appearance51.ForeColor = System.Drawing.Color.DimGray
        UltraGridBand2.Override.RowAppearance = Appearance51
        Appearance52.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        UltraGridBand2.Override.SummaryFooterAppearance = Appearance52
        UltraGridBand2.UseRowLayout = True
        UltraGridColumn26.Header.VisiblePosition = 0
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 1
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 2
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 3
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 4
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.Header.VisiblePosition = 5
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.Header.VisiblePosition = 6
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.Header.VisiblePosition = 7
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.Header.VisiblePosition = 8
        UltraGridColumn34.Hidden = True
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34})
        UltraGridBand6.Hidden = True
        UltraGridBand6.UseRowLayout = True
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.GroupByBox.Hidden = True
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.InterBandSpacing = 10
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dashed
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dashed
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.GroupBySummaryDisplayStyle = Infragistics.Win.UltraWinGrid.GroupBySummaryDisplayStyle.SummaryCells
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.GroupBySummaryValueAppearance = Appearance45
        Appearance46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance46.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.HeaderAppearance = Appearance46
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance47.BackColor = System.Drawing.Color.Maroon
        Appearance47.FontData.Name = "Arial"
        Appearance47.FontData.SizeInPoints = 14.0!
        Appearance47.ForeColor = System.Drawing.Color.White
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance47
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.SummaryFooterSpacingAfter = 5
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.SummaryFooterSpacingBefore = 5
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance48.FontData.SizeInPoints = 10.0!
        Appearance48.ForeColor = System.Drawing.Color.Maroon
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.Override.SummaryValueAppearance = Appearance48
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.RowConnectorColor = System.Drawing.Color.Transparent
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Saldos_CabeceraUltraGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControlOnLastCell
        Me.Saldos_CabeceraUltraGrid.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Saldos_CabeceraUltraGrid.Location = New System.Drawing.Point(4, 6)
        Me.Saldos_CabeceraUltraGrid.Name = "Saldos_CabeceraUltraGrid"
        Me.Saldos_CabeceraUltraGrid.Size = New System.Drawing.Size(951, 597)
        Me.Saldos_CabeceraUltraGrid.TabIndex = 24
        '
        'BalancesBindingSource
        '
        Me.BalancesBindingSource.DataMember = "Saldos_Cabecera"
        Me.BalancesBindingSource.DataSource = Me.ComandasDataSet
        '
        'ComandasDataSet
        '
        Me.ComandasDataSet.DataSetName = "DsComandas"
        Me.ComandasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance22
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(237, 11)
        Me.PrintButton.Name = "Imprimir"
        Me.PrintButton.PressedAppearance = Appearance22
        Me.PrintButton.Size = New System.Drawing.Size(156, 45)
        Me.PrintButton.TabIndex = 31
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BalanceSummaryButton
        '
        Me.BalanceSummaryButton.Appearance = Appearance23
        Me.BalanceSummaryButton.BackColor = System.Drawing.Color.Transparent
        Me.BalanceSummaryButton.ConHover = True
        Me.BalanceSummaryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BalanceSummaryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalanceSummaryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.BalanceSummaryButton.Image = Nothing
        Me.BalanceSummaryButton.Location = New System.Drawing.Point(47, 11)
        Me.BalanceSummaryButton.Name = "ResumenSaldos"
        Me.BalanceSummaryButton.PressedAppearance = Appearance23
        Me.BalanceSummaryButton.Size = New System.Drawing.Size(156, 45)
        Me.BalanceSummaryButton.TabIndex = 32
        Me.BalanceSummaryButton.Text = "Resumen Saldos y Comensales"
        Me.BalanceSummaryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BalanceSummaryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Salones
        '
        Me.Salones.Appearance = Appearance24
        Me.Salones.BackColor = System.Drawing.Color.Transparent
        Me.Salones.ConHover = True
        Me.Salones.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Salones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Salones.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.Salones.Image = Nothing
        Me.Salones.Location = New System.Drawing.Point(427, 11)
        Me.Salones.Name = "Salones"
        Me.Salones.PressedAppearance = Appearance24
        Me.Salones.Size = New System.Drawing.Size(156, 45)
        Me.Salones.TabIndex = 33
        Me.Salones.Text = "Todos los Salones"
        Me.Salones.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Salones.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FormTpvSaldos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 675)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(1024, 721)
        Me.MinimumSize = New System.Drawing.Size(1024, 721)
        Me.Name = "FormTpvSaldos"
        Me.ShowInTaskbar = False
        Me.Text = "SALDOS PENDIENTES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.CalcManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Saldos_CabeceraUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BalancesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComandasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComandasDataSet As CapaDatos.DsComandas
    Friend WithEvents BalancesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Saldos_CabeceraUltraGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CalcManager As Infragistics.Win.UltraWinCalcManager.UltraCalcManager
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LastButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FirstButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BalanceSummaryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Salones As CapaUtil.TellaNoBotonSinFoco

End Class
