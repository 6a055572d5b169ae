<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CtrlComandaCocina
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ComandaNiveles", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumComanda")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_ComandasLineas_CN")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NivelCambioEstado", 0)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImgEstadoNivel", 2)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_ComandasLineas_CN", 0)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLinea")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Comanda")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaMenu")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumCambio")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pasado")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anulado")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraAlta")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MinutosDesdeAltaHastaPasado")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaSubstituta")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumImpresion")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EstadoLinea")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_LineaSustituta")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasComentarios_ComandasLineas")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasFastFood_ComandasLineas")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasSuplementos_ComandasLineas")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasPack_ComandasLineas")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasTraspasos_ComandasLineas")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tiempo", 0)
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImgImpresion", 1)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasComentarios_ComandasLineas", 1)
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasFastFood_ComandasLineas", 1)
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Destacar")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasSuplementos_ComandasLineas", 1)
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_SuplementosComentarios_LineasSuplementos")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_SuplementosComentarios_LineasSuplementos", 4)
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Suplemento")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasPack_ComandasLineas", 1)
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_SuplementosPack_LineasPack")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_SuplementosPack_LineasPack", 6)
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pack")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasTraspasos_ComandasLineas", 1)
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumReferenciaMesa")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumSalon")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroComandaCocina")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoMovimiento")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CtrlComandaCocina))
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.GridComanda = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ComandaNivelesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMonitorCocina = New CapaDatosCocina.DsMonitorCocina()
        Me.Num_ComandaLabel = New System.Windows.Forms.Label()
        Me.CabeceraComandaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelNomEmpleado = New System.Windows.Forms.Label()
        Me.CabeceraTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelAviso = New System.Windows.Forms.Panel()
        Me.AvisoLabel = New System.Windows.Forms.Label()
        Me.AvisoDeComandaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AvisoPictureBox = New System.Windows.Forms.PictureBox()
        Me.AvisoCantidadLabel = New System.Windows.Forms.Label()
        Me.LabelTerm = New System.Windows.Forms.Label()
        Me.TellaNoEditorHoraDeLlegada = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.LabelSuturno = New System.Windows.Forms.Label()
        Me.LabelNombreSalon = New System.Windows.Forms.Label()
        Me.LabelPax = New System.Windows.Forms.Label()
        Me.LabelMesaTaburete = New System.Windows.Forms.Label()
        Me.TimerActualizacionTiempo = New System.Windows.Forms.Timer(Me.components)
        Me.OpcionesComandaContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FijarComandaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalidaDePlatosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalidaDePlatosBotomToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.AnularComandaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.GridComanda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComandaNivelesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMonitorCocina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabeceraComandaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CabeceraTableLayoutPanel.SuspendLayout()
        Me.PanelAviso.SuspendLayout()
        CType(Me.AvisoDeComandaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.AvisoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TellaNoEditorHoraDeLlegada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OpcionesComandaContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridComanda
        '
        Me.GridComanda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CabeceraTableLayoutPanel.SetColumnSpan(Me.GridComanda, 4)
        Me.GridComanda.DataSource = Me.ComandaNivelesBindingSource
        Appearance1.FontData.Name = "Microsoft Sans Serif"
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridComanda.DisplayLayout.Appearance = Appearance1
        Me.GridComanda.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.AutoEdit = False
        UltraGridColumn3.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn3.CellAppearance = Appearance11
        Appearance14.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Appearance14.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        UltraGridColumn3.CellButtonAppearance = Appearance14
        UltraGridColumn3.Header.VisiblePosition = 5
        UltraGridColumn3.MinWidth = 16
        UltraGridColumn3.NullText = ""
        UltraGridColumn3.Width = 200
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn21.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance2.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Appearance2.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Appearance2.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance2.ImageVAlign = Infragistics.Win.VAlign.Middle
        UltraGridColumn21.CellButtonAppearance = Appearance2
        UltraGridColumn21.DefaultCellValue = ""
        UltraGridColumn21.Header.VisiblePosition = 2
        UltraGridColumn21.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn21.Width = 32
        UltraGridColumn4.DefaultCellValue = "Descrpcion"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 200
        UltraGridColumn5.DataType = GetType(System.Drawing.Bitmap)
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 40
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn6, UltraGridColumn21, UltraGridColumn4, UltraGridColumn5})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        Appearance3.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.ItalicAsString = "True"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridBand1.Override.RowAppearance = Appearance3
        UltraGridBand1.Override.RowSpacingBefore = 2
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn10.Header.VisiblePosition = 3
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn11.Header.VisiblePosition = 4
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn12.Header.VisiblePosition = 5
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.Header.VisiblePosition = 6
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn14.Format = "0.###"
        UltraGridColumn14.Header.Caption = "Uds"
        UltraGridColumn14.Header.VisiblePosition = 7
        UltraGridColumn14.Width = 34
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn15.Header.Caption = "Descripción"
        UltraGridColumn15.Header.VisiblePosition = 8
        UltraGridColumn15.Width = 696
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.Header.VisiblePosition = 9
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn17.Header.VisiblePosition = 10
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn18.Header.VisiblePosition = 11
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn19.Header.VisiblePosition = 12
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn20.Header.VisiblePosition = 13
        UltraGridColumn20.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 14
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 15
        UltraGridColumn24.Header.VisiblePosition = 16
        UltraGridColumn25.Header.VisiblePosition = 19
        UltraGridColumn26.Header.VisiblePosition = 20
        UltraGridColumn27.Header.VisiblePosition = 21
        UltraGridColumn28.Header.VisiblePosition = 22
        UltraGridColumn29.Header.VisiblePosition = 23
        UltraGridColumn30.Header.VisiblePosition = 18
        UltraGridColumn31.DataType = GetType(System.Drawing.Bitmap)
        UltraGridColumn31.Header.Caption = ""
        UltraGridColumn31.Header.VisiblePosition = 17
        UltraGridColumn31.Width = 16
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31})
        UltraGridBand2.Indentation = 0
        UltraGridBand2.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        Appearance4.BackColor = System.Drawing.Color.Gold
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.SizeInPoints = 10.0!
        UltraGridBand2.Override.RowAppearance = Appearance4
        UltraGridBand2.UseRowLayout = True
        UltraGridBand3.ColHeadersVisible = False
        UltraGridColumn32.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn32.Header.VisiblePosition = 0
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn33.Header.VisiblePosition = 1
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn34.Format = "0.###"
        UltraGridColumn34.Header.VisiblePosition = 2
        UltraGridColumn35.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn35.Header.VisiblePosition = 3
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35})
        UltraGridBand3.Indentation = 0
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Transparent
        UltraGridBand3.Override.RowAppearance = Appearance5
        UltraGridBand3.UseRowLayout = True
        UltraGridBand4.ColHeadersVisible = False
        UltraGridColumn36.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn36.Header.VisiblePosition = 0
        UltraGridColumn36.Hidden = True
        UltraGridColumn37.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn37.Header.VisiblePosition = 1
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn38.Header.VisiblePosition = 2
        UltraGridColumn39.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn39.Header.VisiblePosition = 3
        UltraGridColumn40.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn40.Header.VisiblePosition = 4
        UltraGridColumn40.Hidden = True
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40})
        UltraGridBand4.Indentation = 0
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Transparent
        UltraGridBand4.Override.RowAppearance = Appearance6
        UltraGridBand4.UseRowLayout = True
        UltraGridBand5.ColHeadersVisible = False
        UltraGridColumn41.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn41.Format = ""
        UltraGridColumn41.Header.VisiblePosition = 0
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn42.Header.VisiblePosition = 1
        UltraGridColumn42.Hidden = True
        UltraGridColumn43.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn43.Format = "0.###"
        UltraGridColumn43.Header.VisiblePosition = 2
        UltraGridColumn43.Width = 142
        UltraGridColumn44.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn44.Header.VisiblePosition = 3
        UltraGridColumn44.Width = 173
        UltraGridColumn45.Header.VisiblePosition = 4
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45})
        UltraGridBand5.Indentation = 0
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Transparent
        UltraGridBand5.Override.RowAppearance = Appearance7
        UltraGridBand6.ColHeadersVisible = False
        UltraGridColumn46.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn46.Header.VisiblePosition = 0
        UltraGridColumn46.Hidden = True
        UltraGridColumn47.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn47.Header.VisiblePosition = 1
        UltraGridColumn47.Hidden = True
        UltraGridColumn48.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn48.Header.VisiblePosition = 2
        UltraGridColumn48.Hidden = True
        UltraGridColumn49.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn49.Format = "0.###"
        UltraGridColumn49.Header.VisiblePosition = 3
        UltraGridColumn49.Width = 142
        UltraGridColumn50.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn50.Header.VisiblePosition = 4
        UltraGridColumn50.Width = 173
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50})
        UltraGridBand6.Indentation = 0
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Transparent
        UltraGridBand6.Override.RowAppearance = Appearance8
        UltraGridBand7.ColHeadersVisible = False
        UltraGridColumn51.Header.VisiblePosition = 0
        UltraGridColumn51.Hidden = True
        UltraGridColumn52.Header.VisiblePosition = 1
        UltraGridColumn52.Hidden = True
        UltraGridColumn53.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn53.Format = "0.###"
        UltraGridColumn53.Header.VisiblePosition = 2
        UltraGridColumn53.Width = 133
        UltraGridColumn54.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn54.Header.VisiblePosition = 3
        UltraGridColumn54.Width = 163
        UltraGridColumn55.Header.VisiblePosition = 4
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55})
        UltraGridBand8.ColHeadersVisible = False
        UltraGridColumn56.Format = "0.###;0.###;SIN"
        UltraGridColumn56.Header.VisiblePosition = 0
        UltraGridColumn56.Hidden = True
        UltraGridColumn57.Header.VisiblePosition = 1
        UltraGridColumn57.Hidden = True
        UltraGridColumn58.Header.VisiblePosition = 2
        UltraGridColumn58.Hidden = True
        UltraGridColumn59.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn59.Format = "0.###"
        UltraGridColumn59.Header.VisiblePosition = 3
        UltraGridColumn59.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn59.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn59.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(42, 0)
        UltraGridColumn59.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn59.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn59.Width = 124
        UltraGridColumn60.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn60.Header.VisiblePosition = 4
        UltraGridColumn60.RowLayoutColumnInfo.OriginX = 1
        UltraGridColumn60.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn60.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn60.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn60.Width = 153
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60})
        UltraGridBand9.ColHeadersVisible = False
        UltraGridColumn61.Header.VisiblePosition = 0
        UltraGridColumn61.Hidden = True
        UltraGridColumn62.Header.VisiblePosition = 1
        UltraGridColumn62.Hidden = True
        UltraGridColumn63.Header.VisiblePosition = 2
        UltraGridColumn63.Hidden = True
        UltraGridColumn64.Header.VisiblePosition = 3
        UltraGridColumn64.Hidden = True
        UltraGridColumn65.Header.VisiblePosition = 4
        UltraGridColumn65.Width = 296
        UltraGridColumn66.Header.VisiblePosition = 5
        UltraGridColumn66.Hidden = True
        UltraGridColumn67.Header.VisiblePosition = 6
        UltraGridColumn67.Hidden = True
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67})
        Me.GridComanda.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridComanda.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridComanda.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.GridComanda.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.GridComanda.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.GridComanda.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.GridComanda.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.GridComanda.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.GridComanda.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.GridComanda.DisplayLayout.InterBandSpacing = 0
        Me.GridComanda.DisplayLayout.MaxColScrollRegions = 1
        Me.GridComanda.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridComanda.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Appearance10.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridComanda.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.GridComanda.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridComanda.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridComanda.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.GridComanda.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.GridComanda.DisplayLayout.Override.FixedRowIndicator = Infragistics.Win.UltraWinGrid.FixedRowIndicator.None
        Appearance12.BackColor = System.Drawing.Color.CornflowerBlue
        Appearance12.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.SizeInPoints = 10.0!
        Appearance12.ForeColor = System.Drawing.Color.White
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridComanda.DisplayLayout.Override.HeaderAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridComanda.DisplayLayout.Override.RowAppearance = Appearance13
        Me.GridComanda.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.SeparateElement
        Me.GridComanda.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.GridComanda.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Free
        Me.GridComanda.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridComanda.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridComanda.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridComanda.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridComanda.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.GridComanda.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.GridComanda.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridComanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridComanda.Location = New System.Drawing.Point(0, 44)
        Me.GridComanda.Margin = New System.Windows.Forms.Padding(0)
        Me.GridComanda.Name = "GridComanda"
        Me.GridComanda.Size = New System.Drawing.Size(334, 250)
        Me.GridComanda.TabIndex = 456
        '
        'ComandaNivelesBindingSource
        '
        Me.ComandaNivelesBindingSource.DataMember = "ComandaNiveles"
        Me.ComandaNivelesBindingSource.DataSource = Me.DsMonitorCocina
        '
        'DsMonitorCocina
        '
        Me.DsMonitorCocina.DataSetName = "DsMonitorCocina"
        Me.DsMonitorCocina.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Num_ComandaLabel
        '
        Me.Num_ComandaLabel.AutoSize = True
        Me.Num_ComandaLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Num_ComandaLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CabeceraComandaBindingSource, "Num_Comanda", True))
        Me.Num_ComandaLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num_ComandaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_ComandaLabel.ForeColor = System.Drawing.Color.White
        Me.Num_ComandaLabel.Location = New System.Drawing.Point(0, 0)
        Me.Num_ComandaLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.Num_ComandaLabel.MinimumSize = New System.Drawing.Size(76, 24)
        Me.Num_ComandaLabel.Name = "Num_ComandaLabel"
        Me.Num_ComandaLabel.Size = New System.Drawing.Size(76, 24)
        Me.Num_ComandaLabel.TabIndex = 20
        Me.Num_ComandaLabel.Text = "888888"
        Me.Num_ComandaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CabeceraComandaBindingSource
        '
        Me.CabeceraComandaBindingSource.AllowNew = False
        Me.CabeceraComandaBindingSource.DataMember = "CabeceraComanda"
        Me.CabeceraComandaBindingSource.DataSource = Me.DsMonitorCocina
        '
        'LabelNomEmpleado
        '
        Me.LabelNomEmpleado.BackColor = System.Drawing.Color.Transparent
        Me.LabelNomEmpleado.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CabeceraComandaBindingSource, "NombreEmpleadoApertura", True))
        Me.LabelNomEmpleado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelNomEmpleado.Location = New System.Drawing.Point(188, 20)
        Me.LabelNomEmpleado.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelNomEmpleado.Name = "LabelNomEmpleado"
        Me.LabelNomEmpleado.Size = New System.Drawing.Size(146, 24)
        Me.LabelNomEmpleado.TabIndex = 28
        Me.LabelNomEmpleado.Text = "NombreEmpleado"
        Me.LabelNomEmpleado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CabeceraTableLayoutPanel
        '
        Me.CabeceraTableLayoutPanel.BackColor = System.Drawing.Color.White
        Me.CabeceraTableLayoutPanel.ColumnCount = 4
        Me.CabeceraTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.CabeceraTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.CabeceraTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.CabeceraTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.CabeceraTableLayoutPanel.Controls.Add(Me.PanelAviso, 0, 3)
        Me.CabeceraTableLayoutPanel.Controls.Add(Me.LabelTerm, 2, 1)
        Me.CabeceraTableLayoutPanel.Controls.Add(Me.TellaNoEditorHoraDeLlegada, 2, 0)
        Me.CabeceraTableLayoutPanel.Controls.Add(Me.LabelSuturno, 0, 1)
        Me.CabeceraTableLayoutPanel.Controls.Add(Me.GridComanda, 0, 2)
        Me.CabeceraTableLayoutPanel.Controls.Add(Me.Num_ComandaLabel, 0, 0)
        Me.CabeceraTableLayoutPanel.Controls.Add(Me.LabelNombreSalon, 3, 0)
        Me.CabeceraTableLayoutPanel.Controls.Add(Me.LabelNomEmpleado, 3, 1)
        Me.CabeceraTableLayoutPanel.Controls.Add(Me.LabelPax, 1, 1)
        Me.CabeceraTableLayoutPanel.Controls.Add(Me.LabelMesaTaburete, 1, 0)
        Me.CabeceraTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CabeceraTableLayoutPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CabeceraTableLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.CabeceraTableLayoutPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.CabeceraTableLayoutPanel.Name = "CabeceraTableLayoutPanel"
        Me.CabeceraTableLayoutPanel.RowCount = 4
        Me.CabeceraTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.CabeceraTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.CabeceraTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.CabeceraTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.CabeceraTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.CabeceraTableLayoutPanel.Size = New System.Drawing.Size(334, 354)
        Me.CabeceraTableLayoutPanel.TabIndex = 457
        '
        'PanelAviso
        '
        Me.PanelAviso.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CabeceraTableLayoutPanel.SetColumnSpan(Me.PanelAviso, 4)
        Me.PanelAviso.Controls.Add(Me.AvisoLabel)
        Me.PanelAviso.Controls.Add(Me.Panel1)
        Me.PanelAviso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAviso.Location = New System.Drawing.Point(0, 294)
        Me.PanelAviso.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelAviso.Name = "PanelAviso"
        Me.PanelAviso.Size = New System.Drawing.Size(334, 60)
        Me.PanelAviso.TabIndex = 467
        '
        'AvisoLabel
        '
        Me.AvisoLabel.BackColor = System.Drawing.Color.DarkOrange
        Me.AvisoLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AvisoDeComandaBindingSource, "Mensaje", True))
        Me.AvisoLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AvisoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvisoLabel.ForeColor = System.Drawing.Color.Black
        Me.AvisoLabel.Location = New System.Drawing.Point(47, 0)
        Me.AvisoLabel.Margin = New System.Windows.Forms.Padding(0, 2, 2, 2)
        Me.AvisoLabel.Name = "AvisoLabel"
        Me.AvisoLabel.Size = New System.Drawing.Size(287, 60)
        Me.AvisoLabel.TabIndex = 465
        Me.AvisoLabel.Text = "0123456789012345678901234567890123456789"
        Me.AvisoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AvisoDeComandaBindingSource
        '
        Me.AvisoDeComandaBindingSource.DataMember = "AvisoDeComanda"
        Me.AvisoDeComandaBindingSource.DataSource = Me.DsMonitorCocina
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.AvisoPictureBox)
        Me.Panel1.Controls.Add(Me.AvisoCantidadLabel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(47, 60)
        Me.Panel1.TabIndex = 466
        '
        'AvisoPictureBox
        '
        Me.AvisoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AvisoPictureBox.Image = CType(resources.GetObject("AvisoPictureBox.Image"), System.Drawing.Image)
        Me.AvisoPictureBox.InitialImage = CType(resources.GetObject("AvisoPictureBox.InitialImage"), System.Drawing.Image)
        Me.AvisoPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.AvisoPictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.AvisoPictureBox.Name = "AvisoPictureBox"
        Me.AvisoPictureBox.Size = New System.Drawing.Size(47, 39)
        Me.AvisoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.AvisoPictureBox.TabIndex = 0
        Me.AvisoPictureBox.TabStop = False
        '
        'AvisoCantidadLabel
        '
        Me.AvisoCantidadLabel.BackColor = System.Drawing.Color.DarkOrange
        Me.AvisoCantidadLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AvisoCantidadLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvisoCantidadLabel.ForeColor = System.Drawing.Color.Maroon
        Me.AvisoCantidadLabel.Location = New System.Drawing.Point(0, 39)
        Me.AvisoCantidadLabel.Name = "AvisoCantidadLabel"
        Me.AvisoCantidadLabel.Size = New System.Drawing.Size(47, 21)
        Me.AvisoCantidadLabel.TabIndex = 1
        Me.AvisoCantidadLabel.Text = "88"
        Me.AvisoCantidadLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelTerm
        '
        Me.LabelTerm.AutoSize = True
        Me.LabelTerm.BackColor = System.Drawing.Color.Transparent
        Me.LabelTerm.Location = New System.Drawing.Point(138, 22)
        Me.LabelTerm.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.LabelTerm.Name = "LabelTerm"
        Me.LabelTerm.Size = New System.Drawing.Size(40, 13)
        Me.LabelTerm.TabIndex = 463
        Me.LabelTerm.Text = "T 000"
        Me.LabelTerm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TellaNoEditorHoraDeLlegada
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance15.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance15.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance15.TextVAlign = Infragistics.Win.VAlign.Middle
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TellaNoEditorHoraDeLlegada.Appearance = Appearance15
        Me.TellaNoEditorHoraDeLlegada.AutoSize = False
        Me.TellaNoEditorHoraDeLlegada.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TellaNoEditorHoraDeLlegada.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraComandaBindingSource, "HoraAlta", True))
        Me.TellaNoEditorHoraDeLlegada.DataFilter = ZFiltroGridFecha1
        Me.TellaNoEditorHoraDeLlegada.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TellaNoEditorHoraDeLlegada.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.TellaNoEditorHoraDeLlegada.Enabled = False
        Me.TellaNoEditorHoraDeLlegada.FormatProvider = New System.Globalization.CultureInfo("")
        Me.TellaNoEditorHoraDeLlegada.FormatString = ""
        Me.TellaNoEditorHoraDeLlegada.Location = New System.Drawing.Point(138, 0)
        Me.TellaNoEditorHoraDeLlegada.Margin = New System.Windows.Forms.Padding(0)
        Me.TellaNoEditorHoraDeLlegada.MaskInput = "{LOC}hh:mm"
        Me.TellaNoEditorHoraDeLlegada.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.TellaNoEditorHoraDeLlegada.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TellaNoEditorHoraDeLlegada.Name = "TellaNoEditorHoraDeLlegada"
        Me.TellaNoEditorHoraDeLlegada.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TellaNoEditorHoraDeLlegada.ReadOnly = True
        Me.TellaNoEditorHoraDeLlegada.ShowInkButton = Infragistics.Win.ShowInkButton.WhenInkAvailable
        Me.TellaNoEditorHoraDeLlegada.Size = New System.Drawing.Size(50, 17)
        Me.TellaNoEditorHoraDeLlegada.TabIndex = 462
        Me.TellaNoEditorHoraDeLlegada.Value = Nothing
        '
        'LabelSuturno
        '
        Me.LabelSuturno.AutoSize = True
        Me.LabelSuturno.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSuturno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CabeceraComandaBindingSource, "SuTurno", True))
        Me.LabelSuturno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSuturno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSuturno.ForeColor = System.Drawing.Color.White
        Me.LabelSuturno.Location = New System.Drawing.Point(0, 20)
        Me.LabelSuturno.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSuturno.MinimumSize = New System.Drawing.Size(76, 24)
        Me.LabelSuturno.Name = "LabelSuturno"
        Me.LabelSuturno.Size = New System.Drawing.Size(76, 24)
        Me.LabelSuturno.TabIndex = 459
        Me.LabelSuturno.Text = "888"
        Me.LabelSuturno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNombreSalon
        '
        Me.LabelNombreSalon.BackColor = System.Drawing.Color.Transparent
        Me.LabelNombreSalon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CabeceraComandaBindingSource, "NombreSalon", True))
        Me.LabelNombreSalon.Location = New System.Drawing.Point(188, 0)
        Me.LabelNombreSalon.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelNombreSalon.Name = "LabelNombreSalon"
        Me.LabelNombreSalon.Size = New System.Drawing.Size(146, 20)
        Me.LabelNombreSalon.TabIndex = 460
        Me.LabelNombreSalon.Text = "NombreSalonLargo"
        Me.LabelNombreSalon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPax
        '
        Me.LabelPax.AutoSize = True
        Me.LabelPax.BackColor = System.Drawing.Color.Transparent
        Me.LabelPax.Location = New System.Drawing.Point(76, 22)
        Me.LabelPax.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.LabelPax.Name = "LabelPax"
        Me.LabelPax.Size = New System.Drawing.Size(46, 13)
        Me.LabelPax.TabIndex = 458
        Me.LabelPax.Text = "Pax 00"
        Me.LabelPax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelMesaTaburete
        '
        Me.LabelMesaTaburete.AutoSize = True
        Me.LabelMesaTaburete.BackColor = System.Drawing.Color.Transparent
        Me.LabelMesaTaburete.Location = New System.Drawing.Point(76, 2)
        Me.LabelMesaTaburete.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.LabelMesaTaburete.Name = "LabelMesaTaburete"
        Me.LabelMesaTaburete.Size = New System.Drawing.Size(62, 13)
        Me.LabelMesaTaburete.TabIndex = 461
        Me.LabelMesaTaburete.Text = "Mesa 000"
        '
        'OpcionesComandaContextMenuStrip
        '
        Me.OpcionesComandaContextMenuStrip.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcionesComandaContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FijarComandaToolStripMenuItem, Me.ToolStripSeparator1, Me.SalidaDePlatosToolStripMenuItem, Me.SalidaDePlatosBotomToolStripSeparator, Me.AnularComandaToolStripMenuItem})
        Me.OpcionesComandaContextMenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Table
        Me.OpcionesComandaContextMenuStrip.Name = "ContextMenuStrip1"
        Me.OpcionesComandaContextMenuStrip.ShowImageMargin = False
        Me.OpcionesComandaContextMenuStrip.Size = New System.Drawing.Size(199, 166)
        '
        'FijarComandaToolStripMenuItem
        '
        Me.FijarComandaToolStripMenuItem.Checked = True
        Me.FijarComandaToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FijarComandaToolStripMenuItem.Margin = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FijarComandaToolStripMenuItem.Name = "FijarComandaToolStripMenuItem"
        Me.FijarComandaToolStripMenuItem.Size = New System.Drawing.Size(198, 30)
        Me.FijarComandaToolStripMenuItem.Text = "Fijar"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(195, 6)
        '
        'SalidaDePlatosToolStripMenuItem
        '
        Me.SalidaDePlatosToolStripMenuItem.AutoSize = False
        Me.SalidaDePlatosToolStripMenuItem.Margin = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.SalidaDePlatosToolStripMenuItem.Name = "SalidaDePlatosToolStripMenuItem"
        Me.SalidaDePlatosToolStripMenuItem.Size = New System.Drawing.Size(198, 30)
        Me.SalidaDePlatosToolStripMenuItem.Text = "Salida de platos"
        '
        'SalidaDePlatosBotomToolStripSeparator
        '
        Me.SalidaDePlatosBotomToolStripSeparator.Name = "SalidaDePlatosBotomToolStripSeparator"
        Me.SalidaDePlatosBotomToolStripSeparator.Size = New System.Drawing.Size(195, 6)
        '
        'AnularComandaToolStripMenuItem
        '
        Me.AnularComandaToolStripMenuItem.AutoSize = False
        Me.AnularComandaToolStripMenuItem.Margin = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.AnularComandaToolStripMenuItem.Name = "AnularComandaToolStripMenuItem"
        Me.AnularComandaToolStripMenuItem.Size = New System.Drawing.Size(198, 30)
        Me.AnularComandaToolStripMenuItem.Text = "Anular"
        '
        'CtrlComandaCocina
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.CabeceraTableLayoutPanel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "CtrlComandaCocina"
        Me.Size = New System.Drawing.Size(334, 354)
        CType(Me.GridComanda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComandaNivelesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMonitorCocina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabeceraComandaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CabeceraTableLayoutPanel.ResumeLayout(False)
        Me.CabeceraTableLayoutPanel.PerformLayout()
        Me.PanelAviso.ResumeLayout(False)
        CType(Me.AvisoDeComandaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.AvisoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TellaNoEditorHoraDeLlegada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OpcionesComandaContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridComanda As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents CabeceraComandaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Num_ComandaLabel As System.Windows.Forms.Label
    Friend WithEvents DsMonitorCocina As CapaDatosCocina.DsMonitorCocina
    Friend WithEvents ComandaNivelesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelNomEmpleado As System.Windows.Forms.Label
    Friend WithEvents CabeceraTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelSuturno As System.Windows.Forms.Label
    Friend WithEvents LabelNombreSalon As System.Windows.Forms.Label
    Friend WithEvents LabelMesaTaburete As System.Windows.Forms.Label
    Friend WithEvents LabelPax As System.Windows.Forms.Label
    Friend WithEvents LabelTerm As System.Windows.Forms.Label
    Friend WithEvents TellaNoEditorHoraDeLlegada As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents TimerActualizacionTiempo As System.Windows.Forms.Timer
    Friend WithEvents PanelAviso As System.Windows.Forms.Panel
    Friend WithEvents AvisoLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AvisoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AvisoCantidadLabel As System.Windows.Forms.Label
    Friend WithEvents AvisoDeComandaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OpcionesComandaContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SalidaDePlatosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnularComandaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FijarComandaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalidaDePlatosBotomToolStripSeparator As System.Windows.Forms.ToolStripSeparator

End Class
