<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBusquedaSeleccion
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
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CabeceraComanda", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Comanda")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroReferencia")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreSalon")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreEmpleadoApertura")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comensales")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Comanda")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraAlta")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SuTurno")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraModificacion")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodEmpleadoApertura")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodEmpleadoUltimoEnvio")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreEmpleadoUltimoEnvio")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_ComandaNiveles_CabeceraComanda")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TiempoDeModificacion", 0)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_ComandaNiveles_CabeceraComanda", 0)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumComanda")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_ComandasLineas_CN")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_ComandasLineas_CN", 1)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLinea")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Comanda")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaMenu")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumCambio")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pasado")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anulado")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraAlta")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MinutosDesdeAltaHastaPasado")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaSubstituta")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumImpresion")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EstadoLinea")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_LineaSustituta")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasComentarios_ComandasLineas")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasFastFood_ComandasLineas")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasSuplementos_ComandasLineas")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasPack_ComandasLineas")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasTraspasos_ComandasLineas")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasComentarios_ComandasLineas", 2)
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasFastFood_ComandasLineas", 2)
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Destacar")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasSuplementos_ComandasLineas", 2)
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_SuplementosComentarios_LineasSuplementos")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_SuplementosComentarios_LineasSuplementos", 5)
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Suplemento")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasPack_ComandasLineas", 2)
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_SuplementosPack_LineasPack")
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_SuplementosPack_LineasPack", 7)
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pack")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasTraspasos_ComandasLineas", 2)
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumReferenciaMesa")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumSalon")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroComandaCocina")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoMovimiento")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraCalcManager1 = New Infragistics.Win.UltraWinCalcManager.UltraCalcManager(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BtnFin = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnInicio = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnDown = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnUp = New CapaUtil.TellaNoBotonSinFoco()
        Me.TimerCalculadoraPulsada = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TellaNoEditorOptionCampo = New CapaUtil.TellaNoEditorOption()
        Me.ZCalculadora1 = New CapaUtil.zCalculadora()
        Me.TellaNoBotonVerComanda = New CapaUtil.TellaNoBotonSinFoco()
        Me.TellaNoBotonSalir = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridComandas = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.DsMonitorCocina1 = New CapaDatosCocina.DsMonitorCocina()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.UltraCalcManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TellaNoEditorOptionCampo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridComandas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMonitorCocina1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.TellaNoBotonVerComanda)
        Me.PanelPie.Controls.Add(Me.TellaNoBotonSalir)
        Me.PanelPie.Location = New System.Drawing.Point(0, 653)
        Me.PanelPie.Size = New System.Drawing.Size(944, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(944, 722)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'UltraCalcManager1
        '
        Me.UltraCalcManager1.ContainingControl = Me
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.GridComandas)
        Me.Panel2.Controls.Add(Me.BtnFin)
        Me.Panel2.Controls.Add(Me.BtnInicio)
        Me.Panel2.Controls.Add(Me.BtnDown)
        Me.Panel2.Controls.Add(Me.BtnUp)
        Me.Panel2.Location = New System.Drawing.Point(12, 176)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(928, 474)
        Me.Panel2.TabIndex = 73
        '
        'BtnFin
        '
        Me.BtnFin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnFin.Appearance = Appearance5
        Me.BtnFin.BackColor = System.Drawing.Color.Transparent
        Me.BtnFin.ConHover = True
        Me.BtnFin.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnFin.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NaranjaMS
        Me.BtnFin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFin.Icono = CapaRecursos.BotonNaranja.IconoBoton.flecha_sel_abajo_final
        Me.BtnFin.Image = Nothing
        Me.BtnFin.Location = New System.Drawing.Point(868, 409)
        Me.BtnFin.Name = "BtnFin"
        Me.BtnFin.PressedAppearance = Appearance5
        Me.BtnFin.Size = New System.Drawing.Size(45, 45)
        Me.BtnFin.TabIndex = 68
        Me.BtnFin.Text = Nothing
        Me.BtnFin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnFin.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.flecha_sel_abajo_final
        '
        'BtnInicio
        '
        Me.BtnInicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnInicio.Appearance = Appearance6
        Me.BtnInicio.BackColor = System.Drawing.Color.Transparent
        Me.BtnInicio.ConHover = True
        Me.BtnInicio.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnInicio.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NaranjaMS
        Me.BtnInicio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInicio.Icono = CapaRecursos.BotonNaranja.IconoBoton.flecha_sel_arriba_final
        Me.BtnInicio.Image = Nothing
        Me.BtnInicio.Location = New System.Drawing.Point(868, 19)
        Me.BtnInicio.Name = "BtnInicio"
        Me.BtnInicio.PressedAppearance = Appearance6
        Me.BtnInicio.Size = New System.Drawing.Size(45, 45)
        Me.BtnInicio.TabIndex = 65
        Me.BtnInicio.Text = Nothing
        Me.BtnInicio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnInicio.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.flecha_sel_arriba_final
        '
        'BtnDown
        '
        Me.BtnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDown.Appearance = Appearance7
        Me.BtnDown.BackColor = System.Drawing.Color.Transparent
        Me.BtnDown.ConHover = True
        Me.BtnDown.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDown.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NaranjaMS
        Me.BtnDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDown.Icono = CapaRecursos.BotonNaranja.IconoBoton.flecha_sel_abajo
        Me.BtnDown.Image = Nothing
        Me.BtnDown.Location = New System.Drawing.Point(868, 358)
        Me.BtnDown.Name = "BtnDown"
        Me.BtnDown.PressedAppearance = Appearance7
        Me.BtnDown.Size = New System.Drawing.Size(45, 45)
        Me.BtnDown.TabIndex = 67
        Me.BtnDown.Text = Nothing
        Me.BtnDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDown.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.flecha_sel_abajo
        '
        'BtnUp
        '
        Me.BtnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUp.Appearance = Appearance8
        Me.BtnUp.BackColor = System.Drawing.Color.Transparent
        Me.BtnUp.ConHover = True
        Me.BtnUp.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnUp.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.NaranjaMS
        Me.BtnUp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUp.Icono = CapaRecursos.BotonNaranja.IconoBoton.flecha_sel_arriba
        Me.BtnUp.Image = Nothing
        Me.BtnUp.Location = New System.Drawing.Point(868, 70)
        Me.BtnUp.Name = "BtnUp"
        Me.BtnUp.PressedAppearance = Appearance8
        Me.BtnUp.Size = New System.Drawing.Size(45, 45)
        Me.BtnUp.TabIndex = 66
        Me.BtnUp.Text = Nothing
        Me.BtnUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnUp.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.flecha_sel_arriba
        '
        'TimerCalculadoraPulsada
        '
        Me.TimerCalculadoraPulsada.Interval = 300
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TellaNoEditorOptionCampo)
        Me.Panel1.Controls.Add(Me.ZCalculadora1)
        Me.Panel1.Location = New System.Drawing.Point(12, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(928, 160)
        Me.Panel1.TabIndex = 78
        '
        'TellaNoEditorOptionCampo
        '
        Appearance69.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance69.FontData.Name = "Arial"
        Appearance69.FontData.SizeInPoints = 16.0!
        Me.TellaNoEditorOptionCampo.Appearance = Appearance69
        Me.TellaNoEditorOptionCampo.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoEditorOptionCampo.BloquearEdicion = False
        Me.TellaNoEditorOptionCampo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TellaNoEditorOptionCampo.CheckedIndex = 0
        Me.TellaNoEditorOptionCampo.ItemAppearance = Appearance62
        ValueListItem5.DataValue = "Num_Comanda"
        ValueListItem5.DisplayText = "Referencia"
        ValueListItem6.DataValue = "SuTurno"
        ValueListItem6.DisplayText = "Turno"
        ValueListItem7.DataValue = "NumeroReferencia"
        ValueListItem7.DisplayText = "Número"
        ValueListItem8.DataValue = "HoraModificacion"
        ValueListItem8.DisplayText = "Modificadas"
        Me.TellaNoEditorOptionCampo.Items.Add(ValueListItem5)
        Me.TellaNoEditorOptionCampo.Items.Add(ValueListItem6)
        Me.TellaNoEditorOptionCampo.Items.Add(ValueListItem7)
        Me.TellaNoEditorOptionCampo.Items.Add(ValueListItem8)
        Me.TellaNoEditorOptionCampo.ItemSpacingHorizontal = 20
        Me.TellaNoEditorOptionCampo.Location = New System.Drawing.Point(6, 3)
        Me.TellaNoEditorOptionCampo.Name = "TellaNoEditorOptionCampo"
        Me.TellaNoEditorOptionCampo.Size = New System.Drawing.Size(917, 30)
        Me.TellaNoEditorOptionCampo.TabIndex = 74
        Me.TellaNoEditorOptionCampo.Text = "Referencia"
        '
        'ZCalculadora1
        '
        Me.ZCalculadora1.AnguloGradienteTeclas = 40.0!
        Me.ZCalculadora1.BackColor = System.Drawing.Color.Black
        Me.ZCalculadora1.BackColorInterior = System.Drawing.Color.Empty
        Me.ZCalculadora1.BackColorPantalla = System.Drawing.Color.Black
        Me.ZCalculadora1.BordeExternoTeclas = 3
        Me.ZCalculadora1.BordeInternoTeclas = 2
        Me.ZCalculadora1.BorderColor = System.Drawing.Color.Black
        Me.ZCalculadora1.BorderRadius = 0
        Me.ZCalculadora1.BorderSize = 1
        Me.ZCalculadora1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZCalculadora1.CerosALaIzquierda = False
        Me.ZCalculadora1.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.ZCalculadora1.ColorTexto = System.Drawing.Color.Empty
        Me.ZCalculadora1.EnabledTeclas = True
        Me.ZCalculadora1.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.NaranjaMS
        Me.ZCalculadora1.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.DeshabilitadoFR
        Me.ZCalculadora1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZCalculadora1.ForeColorPantalla = System.Drawing.Color.White
        Me.ZCalculadora1.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.StandarBinibu
        Me.ZCalculadora1.LabCal = ""
        Me.ZCalculadora1.Location = New System.Drawing.Point(6, 36)
        Me.ZCalculadora1.MargenDer = 3
        Me.ZCalculadora1.MargenInf = 0
        Me.ZCalculadora1.MargenIzq = 3
        Me.ZCalculadora1.MargenSup = 10
        Me.ZCalculadora1.Margin = New System.Windows.Forms.Padding(0)
        Me.ZCalculadora1.Name = "ZCalculadora1"
        Me.ZCalculadora1.PantallaHeight = 40
        Me.ZCalculadora1.PantallaVisible = True
        Me.ZCalculadora1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ZCalculadora1.RadioTeclas = 4
        Me.ZCalculadora1.SeparacionVerBtn = 0
        Me.ZCalculadora1.SeparacionVerPant = 5
        Me.ZCalculadora1.SeperacionHorBtn = 0
        Me.ZCalculadora1.Size = New System.Drawing.Size(917, 111)
        Me.ZCalculadora1.TabIndex = 0
        Me.ZCalculadora1.TabStop = False
        Me.ZCalculadora1.TamanyoSombraTeclas = 2
        '
        'TellaNoBotonVerComanda
        '
        Me.TellaNoBotonVerComanda.Appearance = Appearance34
        Me.TellaNoBotonVerComanda.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonVerComanda.ConHover = True
        Me.TellaNoBotonVerComanda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TellaNoBotonVerComanda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonVerComanda.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.TellaNoBotonVerComanda.Image = Nothing
        Me.TellaNoBotonVerComanda.Location = New System.Drawing.Point(540, 10)
        Me.TellaNoBotonVerComanda.Name = "TellaNoBotonVerComanda"
        Me.TellaNoBotonVerComanda.PressedAppearance = Appearance34
        Me.TellaNoBotonVerComanda.Size = New System.Drawing.Size(208, 47)
        Me.TellaNoBotonVerComanda.TabIndex = 76
        Me.TellaNoBotonVerComanda.Text = "Ir a Comanda"
        Me.TellaNoBotonVerComanda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TellaNoBotonVerComanda.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TellaNoBotonSalir
        '
        Me.TellaNoBotonSalir.Appearance = Appearance37
        Me.TellaNoBotonSalir.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonSalir.ConHover = True
        Me.TellaNoBotonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TellaNoBotonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.TellaNoBotonSalir.Image = Nothing
        Me.TellaNoBotonSalir.Location = New System.Drawing.Point(194, 10)
        Me.TellaNoBotonSalir.Name = "TellaNoBotonSalir"
        Me.TellaNoBotonSalir.PressedAppearance = Appearance37
        Me.TellaNoBotonSalir.Size = New System.Drawing.Size(208, 47)
        Me.TellaNoBotonSalir.TabIndex = 75
        Me.TellaNoBotonSalir.Text = "Salir"
        Me.TellaNoBotonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TellaNoBotonSalir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GridComandas
        '
        Me.GridComandas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridComandas.CalcManager = Me.UltraCalcManager1
        Me.GridComandas.DataMember = "CabeceraComanda"
        Me.GridComandas.DataSource = Me.DsMonitorCocina1
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance39.FontData.BoldAsString = "False"
        Appearance39.FontData.Name = "Arial"
        Appearance39.FontData.SizeInPoints = 14.0!
        Appearance39.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridComandas.DisplayLayout.Appearance = Appearance39
        UltraGridColumn1.Header.Caption = "Term."
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.RowLayoutColumnInfo.OriginX = 14
        UltraGridColumn1.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(64, 0)
        UltraGridColumn1.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn1.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn2.Header.Caption = "Ref."
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn2.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(58, 0)
        UltraGridColumn2.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn2.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn3.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(127, 0)
        UltraGridColumn3.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn3.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn4.Header.Caption = "Núm."
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn4.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(57, 0)
        UltraGridColumn4.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn4.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn5.Header.Caption = "Salón"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn5.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn5.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(270, 0)
        UltraGridColumn5.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn5.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn6.Header.Caption = "Empleado"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.RowLayoutColumnInfo.OriginX = 16
        UltraGridColumn6.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(138, 0)
        UltraGridColumn6.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn6.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn7.Header.Caption = "Pax"
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn7.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn7.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(50, 0)
        UltraGridColumn7.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn7.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.RowLayoutColumnInfo.OriginX = 12
        UltraGridColumn8.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn8.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn8.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn9.Header.Caption = "Alta"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.MaskInput = "{LOC}hh:mm"
        UltraGridColumn9.RowLayoutColumnInfo.OriginX = 10
        UltraGridColumn9.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn9.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(52, 0)
        UltraGridColumn9.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn9.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn10.Header.Caption = "Turno"
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.MaskInput = "nnn"
        UltraGridColumn10.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn10.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn10.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(64, 0)
        UltraGridColumn10.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn10.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn11.Header.Caption = "Modif."
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.MaskInput = "{LOC}hh:mm"
        UltraGridColumn11.RowLayoutColumnInfo.OriginX = 12
        UltraGridColumn11.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn11.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(79, 0)
        UltraGridColumn11.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn11.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 13
        UltraGridColumn14.Header.VisiblePosition = 15
        UltraGridColumn15.Header.VisiblePosition = 12
        UltraGridColumn18.DataType = GetType(Decimal)
        UltraGridColumn18.Format = "0 min;NO;NO"
        UltraGridColumn18.Formula = "if (datediff( ""s"" , [HoraAlta], [HoraModificacion]  )>0,Max(datediff( ""n"" , [HoraModif" &
            "icacion],now()),1),0)"
        UltraGridColumn18.Header.Caption = "Modif."
        UltraGridColumn18.Header.VisiblePosition = 14
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.RowLayoutColumnInfo.OriginX = 12
        UltraGridColumn18.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn18.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(68, 0)
        UltraGridColumn18.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn18.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn18.Width = 62
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn18})
        UltraGridBand1.Indentation = 0
        Appearance4.BackColor = System.Drawing.Color.CornflowerBlue
        Appearance4.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.ItalicAsString = "True"
        Appearance4.ForeColor = System.Drawing.Color.White
        UltraGridBand1.Override.HeaderAppearance = Appearance4
        Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.BorderColor = System.Drawing.Color.MidnightBlue
        Appearance1.FontData.ItalicAsString = "True"
        UltraGridBand1.Override.RowAppearance = Appearance1
        UltraGridBand1.UseRowLayout = True
        UltraGridColumn16.Header.VisiblePosition = 0
        UltraGridColumn17.Header.VisiblePosition = 1
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridColumn20.Header.VisiblePosition = 3
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn16, UltraGridColumn17, UltraGridColumn19, UltraGridColumn20})
        UltraGridColumn21.Header.VisiblePosition = 0
        UltraGridColumn22.Header.VisiblePosition = 1
        UltraGridColumn23.Header.VisiblePosition = 2
        UltraGridColumn24.Header.VisiblePosition = 3
        UltraGridColumn25.Header.VisiblePosition = 4
        UltraGridColumn26.Header.VisiblePosition = 5
        UltraGridColumn27.Header.VisiblePosition = 6
        UltraGridColumn28.Header.VisiblePosition = 7
        UltraGridColumn29.Header.VisiblePosition = 8
        UltraGridColumn30.Header.VisiblePosition = 9
        UltraGridColumn31.Header.VisiblePosition = 10
        UltraGridColumn32.Header.VisiblePosition = 11
        UltraGridColumn33.Header.VisiblePosition = 12
        UltraGridColumn34.Header.VisiblePosition = 13
        UltraGridColumn35.Header.VisiblePosition = 14
        UltraGridColumn36.Header.VisiblePosition = 16
        UltraGridColumn37.Header.VisiblePosition = 17
        UltraGridColumn38.Header.VisiblePosition = 15
        UltraGridColumn39.Header.VisiblePosition = 18
        UltraGridColumn40.Header.VisiblePosition = 19
        UltraGridColumn41.Header.VisiblePosition = 20
        UltraGridColumn42.Header.VisiblePosition = 21
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42})
        UltraGridColumn43.Header.VisiblePosition = 0
        UltraGridColumn44.Header.VisiblePosition = 1
        UltraGridColumn45.Header.VisiblePosition = 2
        UltraGridColumn46.Header.VisiblePosition = 3
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46})
        UltraGridColumn47.Header.VisiblePosition = 0
        UltraGridColumn48.Header.VisiblePosition = 1
        UltraGridColumn49.Header.VisiblePosition = 2
        UltraGridColumn50.Header.VisiblePosition = 3
        UltraGridColumn51.Header.VisiblePosition = 4
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51})
        UltraGridColumn52.Header.VisiblePosition = 0
        UltraGridColumn53.Header.VisiblePosition = 1
        UltraGridColumn54.Header.VisiblePosition = 2
        UltraGridColumn55.Header.VisiblePosition = 3
        UltraGridColumn56.Header.VisiblePosition = 4
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56})
        UltraGridColumn57.Header.VisiblePosition = 0
        UltraGridColumn58.Header.VisiblePosition = 1
        UltraGridColumn59.Header.VisiblePosition = 2
        UltraGridColumn60.Header.VisiblePosition = 3
        UltraGridColumn61.Header.VisiblePosition = 4
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61})
        UltraGridColumn62.Header.VisiblePosition = 0
        UltraGridColumn63.Header.VisiblePosition = 1
        UltraGridColumn64.Header.VisiblePosition = 2
        UltraGridColumn65.Header.VisiblePosition = 3
        UltraGridColumn66.Header.VisiblePosition = 4
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66})
        UltraGridColumn67.Header.VisiblePosition = 0
        UltraGridColumn68.Header.VisiblePosition = 1
        UltraGridColumn69.Header.VisiblePosition = 2
        UltraGridColumn70.Header.VisiblePosition = 3
        UltraGridColumn71.Header.VisiblePosition = 4
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71})
        UltraGridColumn72.Header.VisiblePosition = 0
        UltraGridColumn73.Header.VisiblePosition = 1
        UltraGridColumn74.Header.VisiblePosition = 2
        UltraGridColumn75.Header.VisiblePosition = 3
        UltraGridColumn76.Header.VisiblePosition = 4
        UltraGridColumn77.Header.VisiblePosition = 5
        UltraGridColumn78.Header.VisiblePosition = 6
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78})
        Me.GridComandas.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridComandas.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridComandas.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.GridComandas.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.GridComandas.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.GridComandas.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.GridComandas.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.GridComandas.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.GridComandas.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.GridComandas.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Me.GridComandas.DisplayLayout.InterBandSpacing = 0
        Me.GridComandas.DisplayLayout.MaxColScrollRegions = 1
        Me.GridComandas.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridComandas.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.GridComandas.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.GridComandas.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridComandas.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridComandas.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridComandas.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridComandas.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.GridComandas.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance11.FontData.SizeInPoints = 12.0!
        Me.GridComandas.DisplayLayout.Override.RowAppearance = Appearance11
        Me.GridComandas.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.SeparateElement
        Me.GridComandas.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Me.GridComandas.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridComandas.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridComandas.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridComandas.DisplayLayout.Override.WrapHeaderText = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridComandas.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridComandas.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.GridComandas.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridComandas.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridComandas.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridComandas.Location = New System.Drawing.Point(4, 4)
        Me.GridComandas.Margin = New System.Windows.Forms.Padding(4)
        Me.GridComandas.Name = "GridComandas"
        Me.GridComandas.Size = New System.Drawing.Size(853, 464)
        Me.GridComandas.TabIndex = 2
        '
        'DsMonitorCocina1
        '
        Me.DsMonitorCocina1.DataSetName = "DsMonitorCocina"
        Me.DsMonitorCocina1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormBusquedaSeleccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 722)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(960, 768)
        Me.Name = "FormBusquedaSeleccion"
        Me.Text = "Búsqueda de Comandas"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.UltraCalcManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.TellaNoEditorOptionCampo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridComandas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMonitorCocina1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsMonitorCocina1 As CapaDatosCocina.DsMonitorCocina
    Friend WithEvents GridComandas As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraCalcManager1 As Infragistics.Win.UltraWinCalcManager.UltraCalcManager
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BtnFin As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnInicio As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnDown As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnUp As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TellaNoEditorOptionCampo As CapaUtil.TellaNoEditorOption
    Friend WithEvents ZCalculadora1 As CapaUtil.zCalculadora
    Friend WithEvents TellaNoBotonVerComanda As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TellaNoBotonSalir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TimerCalculadoraPulsada As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As Panel
End Class
