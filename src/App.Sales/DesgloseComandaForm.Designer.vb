<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DesgloseComandaForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelGrid As System.Windows.Forms.Panel
    Friend WithEvents BtnFin As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnUp As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnInicio As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelTotalTitle As System.Windows.Forms.Label
    Friend WithEvents LblTotal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelPropinaTitle As System.Windows.Forms.Label
    Friend WithEvents LblPropina As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelDescuentoTitle As System.Windows.Forms.Label
    Friend WithEvents LblDescuento As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelRecargoTitle As System.Windows.Forms.Label
    Friend WithEvents LblRecargo As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BtnCancelar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridLineas As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents PanelMesa As System.Windows.Forms.Panel
    Friend WithEvents LabelSalonTitle As System.Windows.Forms.Label
    Friend WithEvents LblSalon As System.Windows.Forms.Label
    Friend WithEvents LabelComandaTitle As System.Windows.Forms.Label
    Friend WithEvents LblMesa As System.Windows.Forms.Label
    Friend WithEvents BtnDesglose1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnComentarios As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DesgloseDataSet As CapaDatos.DsDesgloseComanda
    Friend WithEvents BtnDesglose2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnDown As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents PanelTotales As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descuento")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Normal")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Menu")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fastfood")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pack")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lineas_Comentarios")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lineas_Suplementos")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lineas_Fastfood")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lineas_Menus")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lineas_Packs")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas_Comentarios", 0)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas_Suplementos", 0)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplementos_Comentarios")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Suplementos_Comentarios", 2)
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Suplementos")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas_Fastfood", 0)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas_Menus", 0)
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Menus_Comentarios")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Menus_Comentarios", 5)
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Menus")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas_Packs", 0)
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Packs_Suplementos_Packs")
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Packs_Suplementos_Packs", 7)
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Packs")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelGrid = New System.Windows.Forms.Panel()
        Me.PanelTotales = New System.Windows.Forms.Panel()
        Me.LblTotal = New CapaUtil.TellaNoLabelFormat()
        Me.LblPropina = New CapaUtil.TellaNoLabelFormat()
        Me.LblDescuento = New CapaUtil.TellaNoLabelFormat()
        Me.LblRecargo = New CapaUtil.TellaNoLabelFormat()
        Me.LabelTotalTitle = New System.Windows.Forms.Label()
        Me.LabelPropinaTitle = New System.Windows.Forms.Label()
        Me.LabelDescuentoTitle = New System.Windows.Forms.Label()
        Me.LabelRecargoTitle = New System.Windows.Forms.Label()
        Me.BtnDown = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridLineas = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.DesgloseDataSet = New CapaDatos.DsDesgloseComanda()
        Me.BtnFin = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnUp = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnInicio = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnDesglose2 = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnDesglose1 = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnComentarios = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnCancelar = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelMesa = New System.Windows.Forms.Panel()
        Me.LabelSalonTitle = New System.Windows.Forms.Label()
        Me.LblSalon = New System.Windows.Forms.Label()
        Me.LabelComandaTitle = New System.Windows.Forms.Label()
        Me.LblMesa = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.PanelGrid.SuspendLayout()
        Me.PanelTotales.SuspendLayout()
        CType(Me.GridLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesgloseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMesa.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelGrid
        '
        Me.PanelGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelGrid.BackColor = System.Drawing.Color.White
        Me.PanelGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelGrid.Controls.Add(Me.PanelTotales)
        Me.PanelGrid.Controls.Add(Me.BtnDown)
        Me.PanelGrid.Controls.Add(Me.GridLineas)
        Me.PanelGrid.Controls.Add(Me.BtnFin)
        Me.PanelGrid.Controls.Add(Me.BtnUp)
        Me.PanelGrid.Controls.Add(Me.BtnInicio)
        Me.PanelGrid.Location = New System.Drawing.Point(8, 40)
        Me.PanelGrid.Name = "PanelGrid"
        Me.PanelGrid.Size = New System.Drawing.Size(569, 572)
        Me.PanelGrid.TabIndex = 36
        '
        'PanelTotales
        '
        Me.PanelTotales.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelTotales.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelTotales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTotales.Controls.Add(Me.LblTotal)
        Me.PanelTotales.Controls.Add(Me.LblPropina)
        Me.PanelTotales.Controls.Add(Me.LblDescuento)
        Me.PanelTotales.Controls.Add(Me.LblRecargo)
        Me.PanelTotales.Controls.Add(Me.LabelTotalTitle)
        Me.PanelTotales.Controls.Add(Me.LabelPropinaTitle)
        Me.PanelTotales.Controls.Add(Me.LabelDescuentoTitle)
        Me.PanelTotales.Controls.Add(Me.LabelRecargoTitle)
        Me.PanelTotales.ForeColor = System.Drawing.Color.White
        Me.PanelTotales.Location = New System.Drawing.Point(-1, 528)
        Me.PanelTotales.Name = "Panel1"
        Me.PanelTotales.Size = New System.Drawing.Size(577, 43)
        Me.PanelTotales.TabIndex = 82
        '
        'LblTotal
        '
        Me.LblTotal.AutoSize = True
        Me.LblTotal.BackColor = System.Drawing.Color.Transparent
        Me.LblTotal.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.LblTotal.ForeColor = System.Drawing.Color.Black
        Me.LblTotal.Location = New System.Drawing.Point(458, 10)
        Me.LblTotal.Name = "LblTotal"
        Me.LblTotal.Size = New System.Drawing.Size(90, 21)
        Me.LblTotal.TabIndex = 42
        Me.LblTotal.Text = "8888,88 €"
        Me.LblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblTotal.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.LblTotal.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LblTotal.VerFechaLimite = New Date(CType(0, Long))
        Me.LblTotal.VerMoneda = True
        '
        'LblPropina
        '
        Me.LblPropina.AutoSize = True
        Me.LblPropina.BackColor = System.Drawing.Color.Transparent
        Me.LblPropina.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPropina.ForeColor = System.Drawing.Color.Black
        Me.LblPropina.Location = New System.Drawing.Point(309, 13)
        Me.LblPropina.Name = "LblPropina"
        Me.LblPropina.Size = New System.Drawing.Size(49, 14)
        Me.LblPropina.TabIndex = 42
        Me.LblPropina.Text = "888,88 €"
        Me.LblPropina.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblPropina.Value = New Decimal(New Integer() {88888, 0, 0, 131072})
        Me.LblPropina.VerCeros = False
        Me.LblPropina.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LblPropina.VerFechaLimite = New Date(CType(0, Long))
        Me.LblPropina.VerMoneda = True
        '
        'LblDescuento
        '
        Me.LblDescuento.AutoSize = True
        Me.LblDescuento.BackColor = System.Drawing.Color.Transparent
        Me.LblDescuento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescuento.ForeColor = System.Drawing.Color.Black
        Me.LblDescuento.Location = New System.Drawing.Point(190, 13)
        Me.LblDescuento.Name = "LblDescuento"
        Me.LblDescuento.Size = New System.Drawing.Size(49, 14)
        Me.LblDescuento.TabIndex = 42
        Me.LblDescuento.Text = "888,88 €"
        Me.LblDescuento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblDescuento.Value = New Decimal(New Integer() {88888, 0, 0, 131072})
        Me.LblDescuento.VerCeros = False
        Me.LblDescuento.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LblDescuento.VerFechaLimite = New Date(CType(0, Long))
        Me.LblDescuento.VerMoneda = True
        '
        'LblRecargo
        '
        Me.LblRecargo.AutoSize = True
        Me.LblRecargo.BackColor = System.Drawing.Color.Transparent
        Me.LblRecargo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRecargo.ForeColor = System.Drawing.Color.Black
        Me.LblRecargo.Location = New System.Drawing.Point(60, 13)
        Me.LblRecargo.Name = "LblRecargo"
        Me.LblRecargo.Size = New System.Drawing.Size(49, 14)
        Me.LblRecargo.TabIndex = 42
        Me.LblRecargo.Text = "888,88 €"
        Me.LblRecargo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblRecargo.Value = New Decimal(New Integer() {88888, 0, 0, 131072})
        Me.LblRecargo.VerCeros = False
        Me.LblRecargo.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LblRecargo.VerFechaLimite = New Date(CType(0, Long))
        Me.LblRecargo.VerMoneda = True
        '
        'LabelTotalTitle
        '
        Me.LabelTotalTitle.AutoSize = True
        Me.LabelTotalTitle.BackColor = System.Drawing.Color.Transparent
        Me.LabelTotalTitle.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.LabelTotalTitle.ForeColor = System.Drawing.Color.Black
        Me.LabelTotalTitle.Location = New System.Drawing.Point(389, 10)
        Me.LabelTotalTitle.Name = "LabelLTotal"
        Me.LabelTotalTitle.Size = New System.Drawing.Size(69, 21)
        Me.LabelTotalTitle.TabIndex = 41
        Me.LabelTotalTitle.Text = "TOTAL"
        '
        'LabelPropinaTitle
        '
        Me.LabelPropinaTitle.AutoSize = True
        Me.LabelPropinaTitle.BackColor = System.Drawing.Color.Transparent
        Me.LabelPropinaTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPropinaTitle.ForeColor = System.Drawing.Color.Black
        Me.LabelPropinaTitle.Location = New System.Drawing.Point(269, 13)
        Me.LabelPropinaTitle.Name = "LabelLPropina"
        Me.LabelPropinaTitle.Size = New System.Drawing.Size(43, 14)
        Me.LabelPropinaTitle.TabIndex = 41
        Me.LabelPropinaTitle.Text = "Propina"
        '
        'LabelDescuentoTitle
        '
        Me.LabelDescuentoTitle.AutoSize = True
        Me.LabelDescuentoTitle.BackColor = System.Drawing.Color.Transparent
        Me.LabelDescuentoTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDescuentoTitle.ForeColor = System.Drawing.Color.Black
        Me.LabelDescuentoTitle.Location = New System.Drawing.Point(135, 13)
        Me.LabelDescuentoTitle.Name = "LabelLDescuento"
        Me.LabelDescuentoTitle.Size = New System.Drawing.Size(59, 14)
        Me.LabelDescuentoTitle.TabIndex = 41
        Me.LabelDescuentoTitle.Text = "Descuento"
        '
        'LabelRecargoTitle
        '
        Me.LabelRecargoTitle.AutoSize = True
        Me.LabelRecargoTitle.BackColor = System.Drawing.Color.Transparent
        Me.LabelRecargoTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecargoTitle.ForeColor = System.Drawing.Color.Black
        Me.LabelRecargoTitle.Location = New System.Drawing.Point(15, 13)
        Me.LabelRecargoTitle.Name = "LabelLRecargo"
        Me.LabelRecargoTitle.Size = New System.Drawing.Size(48, 14)
        Me.LabelRecargoTitle.TabIndex = 41
        Me.LabelRecargoTitle.Text = "Recargo"
        '
        'BtnDown
        '
        Me.BtnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDown.Appearance = Appearance1
        Me.BtnDown.BackColor = System.Drawing.Color.Transparent
        Me.BtnDown.ConHover = True
        Me.BtnDown.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDown.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDown.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.BtnDown.Image = Nothing
        Me.BtnDown.Location = New System.Drawing.Point(515, 424)
        Me.BtnDown.Name = "BtnDown"
        Me.BtnDown.PressedAppearance = Appearance1
        Me.BtnDown.Size = New System.Drawing.Size(45, 45)
        Me.BtnDown.TabIndex = 81
        Me.BtnDown.Text = Nothing
        Me.BtnDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDown.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'GridLineas
        '
        Me.GridLineas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLineas.DataMember = "Lineas"
        Me.GridLineas.DataSource = Me.DesgloseDataSet
        Appearance2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridLineas.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridColumn10.Header.VisiblePosition = 12
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 8
        UltraGridColumn13.Header.VisiblePosition = 11
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        Appearance3.FontData.BoldAsString = "True"
        UltraGridBand1.Override.RowAppearance = Appearance3
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridColumn20.Header.VisiblePosition = 3
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20})
        UltraGridBand3.ColHeadersVisible = False
        UltraGridColumn21.Header.VisiblePosition = 0
        UltraGridColumn22.Header.VisiblePosition = 1
        UltraGridColumn23.Header.VisiblePosition = 2
        UltraGridColumn24.Header.VisiblePosition = 3
        UltraGridColumn25.Header.VisiblePosition = 4
        UltraGridColumn26.Header.VisiblePosition = 5
        UltraGridColumn27.Header.VisiblePosition = 6
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27})
        UltraGridBand4.ColHeadersVisible = False
        UltraGridColumn28.Header.VisiblePosition = 0
        UltraGridColumn29.Header.VisiblePosition = 1
        UltraGridColumn30.Header.VisiblePosition = 2
        UltraGridColumn31.Header.VisiblePosition = 3
        UltraGridColumn32.Header.VisiblePosition = 4
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        UltraGridBand5.ColHeadersVisible = False
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn35.Header.VisiblePosition = 2
        UltraGridColumn36.Header.VisiblePosition = 3
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36})
        UltraGridBand6.ColHeadersVisible = False
        UltraGridColumn37.Header.VisiblePosition = 0
        UltraGridColumn38.Header.VisiblePosition = 1
        UltraGridColumn39.Header.VisiblePosition = 2
        UltraGridColumn40.Header.VisiblePosition = 3
        UltraGridColumn41.Header.VisiblePosition = 4
        UltraGridColumn42.Header.VisiblePosition = 5
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42})
        UltraGridBand7.ColHeadersVisible = False
        UltraGridColumn43.Header.VisiblePosition = 0
        UltraGridColumn44.Header.VisiblePosition = 1
        UltraGridColumn45.Header.VisiblePosition = 2
        UltraGridColumn46.Header.VisiblePosition = 3
        UltraGridColumn47.Header.VisiblePosition = 4
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47})
        UltraGridBand8.ColHeadersVisible = False
        UltraGridColumn48.Header.VisiblePosition = 0
        UltraGridColumn49.Header.VisiblePosition = 1
        UltraGridColumn50.Header.VisiblePosition = 2
        UltraGridColumn51.Header.VisiblePosition = 3
        UltraGridColumn52.Header.VisiblePosition = 4
        UltraGridColumn53.Header.VisiblePosition = 5
        UltraGridColumn54.Header.VisiblePosition = 6
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54})
        UltraGridBand9.ColHeadersVisible = False
        UltraGridColumn55.Header.VisiblePosition = 0
        UltraGridColumn56.Header.VisiblePosition = 1
        UltraGridColumn57.Header.VisiblePosition = 2
        UltraGridColumn58.Header.VisiblePosition = 3
        UltraGridColumn59.Header.VisiblePosition = 4
        UltraGridColumn60.Header.VisiblePosition = 5
        UltraGridColumn61.Header.VisiblePosition = 6
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61})
        Me.GridLineas.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridLineas.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridLineas.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.GridLineas.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.GridLineas.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.GridLineas.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.GridLineas.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.GridLineas.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.GridLineas.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.GridLineas.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridLineas.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.GridLineas.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.GridLineas.DisplayLayout.InterBandSpacing = 0
        Me.GridLineas.DisplayLayout.MaxColScrollRegions = 1
        Me.GridLineas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.GridLineas.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Me.GridLineas.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridLineas.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridLineas.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridLineas.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridLineas.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLineas.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLineas.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.GridLineas.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(192, 192, 0)
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(92, 92, 0)
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridLineas.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.GridLineas.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance6.FontData.Name = "Arial"
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridLineas.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.FontData.Name = "Arial"
        Appearance7.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridLineas.DisplayLayout.Override.RowAppearance = Appearance7
        Me.GridLineas.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.GridLineas.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLineas.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridLineas.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLineas.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLineas.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridLineas.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridLineas.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.GridLineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLineas.Location = New System.Drawing.Point(-1, -1)
        Me.GridLineas.Name = "Grid"
        Me.GridLineas.Size = New System.Drawing.Size(510, 530)
        Me.GridLineas.TabIndex = 80
        '
        'DesgloseDataSet
        '
        Me.DesgloseDataSet.DataSetName = "DsDesgloseComanda"
        Me.DesgloseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtnFin
        '
        Me.BtnFin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnFin.Appearance = Appearance8
        Me.BtnFin.BackColor = System.Drawing.Color.Transparent
        Me.BtnFin.ConHover = True
        Me.BtnFin.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnFin.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnFin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFin.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.BtnFin.Image = Nothing
        Me.BtnFin.Location = New System.Drawing.Point(515, 475)
        Me.BtnFin.Name = "BtnFin"
        Me.BtnFin.PressedAppearance = Appearance8
        Me.BtnFin.Size = New System.Drawing.Size(45, 45)
        Me.BtnFin.TabIndex = 80
        Me.BtnFin.Text = Nothing
        Me.BtnFin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnFin.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'BtnUp
        '
        Me.BtnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUp.Appearance = Appearance9
        Me.BtnUp.BackColor = System.Drawing.Color.Transparent
        Me.BtnUp.ConHover = True
        Me.BtnUp.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnUp.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnUp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUp.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.BtnUp.Image = Nothing
        Me.BtnUp.Location = New System.Drawing.Point(514, 61)
        Me.BtnUp.Name = "BtnUp"
        Me.BtnUp.PressedAppearance = Appearance9
        Me.BtnUp.Size = New System.Drawing.Size(45, 45)
        Me.BtnUp.TabIndex = 78
        Me.BtnUp.Text = Nothing
        Me.BtnUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnUp.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'BtnInicio
        '
        Me.BtnInicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnInicio.Appearance = Appearance10
        Me.BtnInicio.BackColor = System.Drawing.Color.Transparent
        Me.BtnInicio.ConHover = True
        Me.BtnInicio.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnInicio.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.BtnInicio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInicio.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.BtnInicio.Image = Nothing
        Me.BtnInicio.Location = New System.Drawing.Point(514, 10)
        Me.BtnInicio.Name = "BtnInicio"
        Me.BtnInicio.PressedAppearance = Appearance10
        Me.BtnInicio.Size = New System.Drawing.Size(45, 45)
        Me.BtnInicio.TabIndex = 77
        Me.BtnInicio.Text = Nothing
        Me.BtnInicio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnInicio.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'BtnDesglose2
        '
        Me.BtnDesglose2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDesglose2.Appearance = Appearance11
        Me.BtnDesglose2.BackColor = System.Drawing.Color.Transparent
        Me.BtnDesglose2.ConHover = True
        Me.BtnDesglose2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnDesglose2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDesglose2.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnDesglose2.Image = Nothing
        Me.BtnDesglose2.Location = New System.Drawing.Point(282, 626)
        Me.BtnDesglose2.Name = "BtnDesglose2"
        Me.BtnDesglose2.PressedAppearance = Appearance11
        Me.BtnDesglose2.Size = New System.Drawing.Size(126, 42)
        Me.BtnDesglose2.TabIndex = 65
        Me.BtnDesglose2.Text = "Editar" & vbCrLf & "Desglose2"
        Me.BtnDesglose2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDesglose2.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnDesglose1
        '
        Me.BtnDesglose1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDesglose1.Appearance = Appearance12
        Me.BtnDesglose1.BackColor = System.Drawing.Color.Transparent
        Me.BtnDesglose1.ConHover = True
        Me.BtnDesglose1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnDesglose1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDesglose1.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnDesglose1.Image = Nothing
        Me.BtnDesglose1.Location = New System.Drawing.Point(150, 626)
        Me.BtnDesglose1.Name = "BtnDesglose1"
        Me.BtnDesglose1.PressedAppearance = Appearance12
        Me.BtnDesglose1.Size = New System.Drawing.Size(126, 42)
        Me.BtnDesglose1.TabIndex = 64
        Me.BtnDesglose1.Text = "Editar" & vbCrLf & "Desglose1"
        Me.BtnDesglose1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDesglose1.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnComentarios
        '
        Me.BtnComentarios.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnComentarios.Appearance = Appearance13
        Me.BtnComentarios.BackColor = System.Drawing.Color.Transparent
        Me.BtnComentarios.ConHover = True
        Me.BtnComentarios.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnComentarios.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnComentarios.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BtnComentarios.Image = Nothing
        Me.BtnComentarios.Location = New System.Drawing.Point(18, 626)
        Me.BtnComentarios.Name = "BtnComentarios"
        Me.BtnComentarios.PressedAppearance = Appearance13
        Me.BtnComentarios.Size = New System.Drawing.Size(126, 42)
        Me.BtnComentarios.TabIndex = 63
        Me.BtnComentarios.Text = "Editar" & vbCrLf & "Comentarios"
        Me.BtnComentarios.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnComentarios.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancelar.Appearance = Appearance14
        Me.BtnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.BtnCancelar.ConHover = True
        Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BtnCancelar.Image = Nothing
        Me.BtnCancelar.Location = New System.Drawing.Point(440, 626)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.PressedAppearance = Appearance14
        Me.BtnCancelar.Size = New System.Drawing.Size(129, 42)
        Me.BtnCancelar.TabIndex = 62
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnCancelar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'PanelMesa
        '
        Me.PanelMesa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelMesa.BackColor = System.Drawing.Color.White
        Me.PanelMesa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMesa.Controls.Add(Me.LabelSalonTitle)
        Me.PanelMesa.Controls.Add(Me.LblSalon)
        Me.PanelMesa.Controls.Add(Me.LabelComandaTitle)
        Me.PanelMesa.Controls.Add(Me.LblMesa)
        Me.PanelMesa.Location = New System.Drawing.Point(331, 7)
        Me.PanelMesa.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelMesa.Name = "PanelMesa"
        Me.PanelMesa.Size = New System.Drawing.Size(246, 28)
        Me.PanelMesa.TabIndex = 53
        '
        'LabelSalonTitle
        '
        Me.LabelSalonTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSalonTitle.Location = New System.Drawing.Point(139, 3)
        Me.LabelSalonTitle.Name = "LblTSalon"
        Me.LabelSalonTitle.Size = New System.Drawing.Size(51, 20)
        Me.LabelSalonTitle.TabIndex = 50
        Me.LabelSalonTitle.Text = "Salón"
        Me.LabelSalonTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblSalon
        '
        Me.LblSalon.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblSalon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblSalon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LblSalon.Location = New System.Drawing.Point(194, 3)
        Me.LblSalon.Name = "LblSalon"
        Me.LblSalon.Size = New System.Drawing.Size(43, 20)
        Me.LblSalon.TabIndex = 49
        Me.LblSalon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelComandaTitle
        '
        Me.LabelComandaTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelComandaTitle.Location = New System.Drawing.Point(7, 3)
        Me.LabelComandaTitle.Name = "LblTipoComanda"
        Me.LabelComandaTitle.Size = New System.Drawing.Size(71, 20)
        Me.LabelComandaTitle.TabIndex = 48
        Me.LabelComandaTitle.Text = "Comanda"
        Me.LabelComandaTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMesa
        '
        Me.LblMesa.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblMesa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMesa.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LblMesa.Location = New System.Drawing.Point(81, 3)
        Me.LblMesa.Name = "LblMesa"
        Me.LblMesa.Size = New System.Drawing.Size(48, 20)
        Me.LblMesa.TabIndex = 47
        Me.LblMesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.TitleLabel.Location = New System.Drawing.Point(8, 7)
        Me.TitleLabel.Name = "LblTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(328, 28)
        Me.TitleLabel.TabIndex = 82
        Me.TitleLabel.Text = "DESGLOSE DE LA COMANDA"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DesgloseComandaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.ClientSize = New System.Drawing.Size(586, 685)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnDesglose2)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.BtnDesglose1)
        Me.Controls.Add(Me.PanelMesa)
        Me.Controls.Add(Me.BtnComentarios)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.PanelGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(600, 700)
        Me.Name = "FormTpvDesgloseComanda"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PanelGrid.ResumeLayout(False)
        Me.PanelTotales.ResumeLayout(False)
        Me.PanelTotales.PerformLayout()
        CType(Me.GridLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesgloseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMesa.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
