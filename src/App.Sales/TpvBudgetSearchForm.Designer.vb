<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TpvBudgetSearchForm
    Inherits CapaUtil.FormBaseVisual

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PresupuestosTpv_Cabecera", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono_Cliente")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Pct")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Cabecera1")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Cabecera2")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Cabecera3")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PasadoA_Comanda")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_PresupuestosTpv_Lineas_PresupuestosTpv_Cabecera")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_PresupuestosTpv_Lineas_PresupuestosTpv_Cabecera", 0)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Pct")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TpvBudgetSearchForm))
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Pct")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelSeleccion = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BotonCargar = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonFechaFin = New CapaUtil.TellaNoBotonClick()
        Me.LabelFechaFin = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BotonFechaIni = New CapaUtil.TellaNoBotonClick()
        Me.LabelFechaIni = New CapaUtil.TellaNoLabelFormat()
        Me.EtiquetaFechaInicial = New System.Windows.Forms.Label()
        Me.PanelLista = New System.Windows.Forms.Panel()
        Me.BotonFinL = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonInicioL = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonBajarL = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonSubirL = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonFinC = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonInicioC = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonBajarC = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonSubirC = New CapaUtil.TellaNoBotonSinFoco()
        Me.LineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CabecerasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatosPresupuestos = New CapaDatos.DsPresupuestosTpv()
        Me.Grid_cabeceras = New CapaUtil.TellaNoGrid()
        Me.PanelAcciones = New System.Windows.Forms.Panel()
        Me.BotonNuevo = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonSalir = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonSeleccionar = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonImprimir = New CapaUtil.TellaNoBotonSinFoco()
        Me.TecladoTactil = New CapaUtil.zTecladoTactil()
        Me.TextoFiltroNombre = New System.Windows.Forms.TextBox()
        Me.EtiquetaNombre = New System.Windows.Forms.Label()
        Me.PanelFiltro = New System.Windows.Forms.Panel()
        Me.BotonComentarios = New CapaUtil.TellaNoBotonClick()
        Me.Grid_lineas = New CapaUtil.TellaNoGrid()
        Me.PanelPpal.SuspendLayout()
        Me.PanelSeleccion.SuspendLayout()
        Me.PanelLista.SuspendLayout()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabecerasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatosPresupuestos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_cabeceras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAcciones.SuspendLayout()
        Me.PanelFiltro.SuspendLayout()
        CType(Me.Grid_lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelFiltro)
        Me.PanelPpal.Controls.Add(Me.PanelAcciones)
        Me.PanelPpal.Controls.Add(Me.PanelLista)
        Me.PanelPpal.Controls.Add(Me.PanelSeleccion)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 680)
        '
        'PanelSeleccion
        '
        Me.PanelSeleccion.BackColor = System.Drawing.Color.White
        Me.PanelSeleccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSeleccion.Controls.Add(Me.Label4)
        Me.PanelSeleccion.Controls.Add(Me.BotonCargar)
        Me.PanelSeleccion.Controls.Add(Me.BotonFechaFin)
        Me.PanelSeleccion.Controls.Add(Me.LabelFechaFin)
        Me.PanelSeleccion.Controls.Add(Me.Label2)
        Me.PanelSeleccion.Controls.Add(Me.BotonFechaIni)
        Me.PanelSeleccion.Controls.Add(Me.LabelFechaIni)
        Me.PanelSeleccion.Controls.Add(Me.EtiquetaFechaInicial)
        Me.PanelSeleccion.Location = New System.Drawing.Point(8, 4)
        Me.PanelSeleccion.Name = "Panel1"
        Me.PanelSeleccion.Size = New System.Drawing.Size(976, 52)
        Me.PanelSeleccion.TabIndex = 25
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 14)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "Parámetros de selección"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BotonCargar
        '
        Me.BotonCargar.Appearance = Appearance1
        Me.BotonCargar.BackColor = System.Drawing.Color.Transparent
        Me.BotonCargar.ConHover = True
        Me.BotonCargar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonCargar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonCargar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonCargar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonCargar.Image = Nothing
        Me.BotonCargar.Location = New System.Drawing.Point(766, 12)
        Me.BotonCargar.Name = "BtnCargar"
        Me.BotonCargar.PressedAppearance = Appearance1
        Me.BotonCargar.Size = New System.Drawing.Size(150, 30)
        Me.BotonCargar.TabIndex = 174
        Me.BotonCargar.Text = "CARGAR"
        Me.BotonCargar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonCargar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BotonFechaFin
        '
        Me.BotonFechaFin.BackColor = System.Drawing.Color.Transparent
        Me.BotonFechaFin.CausesValidation = False
        Me.BotonFechaFin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonFechaFin.Location = New System.Drawing.Point(596, 16)
        Me.BotonFechaFin.Name = "BtnFechaFin"
        Me.BotonFechaFin.Size = New System.Drawing.Size(45, 23)
        Me.BotonFechaFin.TabIndex = 134
        Me.BotonFechaFin.TabStop = False
        Me.BotonFechaFin.Text = ". . ."
        Me.BotonFechaFin.UseVisualStyleBackColor = False
        '
        'LabelFechaFin
        '
        Me.LabelFechaFin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFechaFin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFechaFin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFechaFin.Location = New System.Drawing.Point(511, 16)
        Me.LabelFechaFin.Name = "LblFechaFin"
        Me.LabelFechaFin.Size = New System.Drawing.Size(79, 23)
        Me.LabelFechaFin.TabIndex = 133
        Me.LabelFechaFin.Text = "27/10/2009"
        Me.LabelFechaFin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFechaFin.Value = New Date(2009, 10, 27, 0, 0, 0, 0)
        Me.LabelFechaFin.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.LabelFechaFin.VerFechaLimite = New Date(0L)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(427, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 23)
        Me.Label2.TabIndex = 132
        Me.Label2.Text = "Fecha Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BotonFechaIni
        '
        Me.BotonFechaIni.BackColor = System.Drawing.Color.Transparent
        Me.BotonFechaIni.CausesValidation = False
        Me.BotonFechaIni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonFechaIni.Location = New System.Drawing.Point(346, 16)
        Me.BotonFechaIni.Name = "BtnFechaIni"
        Me.BotonFechaIni.Size = New System.Drawing.Size(45, 23)
        Me.BotonFechaIni.TabIndex = 131
        Me.BotonFechaIni.TabStop = False
        Me.BotonFechaIni.Text = ". . ."
        Me.BotonFechaIni.UseVisualStyleBackColor = False
        '
        'LabelFechaIni
        '
        Me.LabelFechaIni.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFechaIni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFechaIni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFechaIni.Location = New System.Drawing.Point(261, 16)
        Me.LabelFechaIni.Name = "LblFechaIni"
        Me.LabelFechaIni.Size = New System.Drawing.Size(79, 23)
        Me.LabelFechaIni.TabIndex = 130
        Me.LabelFechaIni.Text = "27/10/2009"
        Me.LabelFechaIni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFechaIni.Value = New Date(2009, 10, 27, 0, 0, 0, 0)
        Me.LabelFechaIni.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.LabelFechaIni.VerFechaLimite = New Date(0L)
        '
        'EtiquetaFechaInicial
        '
        Me.EtiquetaFechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaFechaInicial.Location = New System.Drawing.Point(171, 16)
        Me.EtiquetaFechaInicial.Name = "Label14"
        Me.EtiquetaFechaInicial.Size = New System.Drawing.Size(84, 23)
        Me.EtiquetaFechaInicial.TabIndex = 129
        Me.EtiquetaFechaInicial.Text = "Fecha Inicial"
        Me.EtiquetaFechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelLista
        '
        Me.PanelLista.BackColor = System.Drawing.Color.White
        Me.PanelLista.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLista.Controls.Add(Me.Grid_lineas)
        Me.PanelLista.Controls.Add(Me.BotonComentarios)
        Me.PanelLista.Controls.Add(Me.BotonFinL)
        Me.PanelLista.Controls.Add(Me.BotonInicioL)
        Me.PanelLista.Controls.Add(Me.BotonBajarL)
        Me.PanelLista.Controls.Add(Me.BotonSubirL)
        Me.PanelLista.Controls.Add(Me.BotonFinC)
        Me.PanelLista.Controls.Add(Me.BotonInicioC)
        Me.PanelLista.Controls.Add(Me.BotonBajarC)
        Me.PanelLista.Controls.Add(Me.BotonSubirC)
        Me.PanelLista.Controls.Add(Me.Grid_cabeceras)
        Me.PanelLista.Location = New System.Drawing.Point(8, 59)
        Me.PanelLista.Name = "Panel2"
        Me.PanelLista.Size = New System.Drawing.Size(976, 350)
        Me.PanelLista.TabIndex = 26
        '
        'BotonFinL
        '
        Me.BotonFinL.Appearance = Appearance2
        Me.BotonFinL.BackColor = System.Drawing.Color.Transparent
        Me.BotonFinL.ConHover = True
        Me.BotonFinL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonFinL.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonFinL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonFinL.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.BotonFinL.Image = Nothing
        Me.BotonFinL.Location = New System.Drawing.Point(928, 299)
        Me.BotonFinL.Name = "BtnFinL"
        Me.BotonFinL.PressedAppearance = Appearance2
        Me.BotonFinL.Size = New System.Drawing.Size(40, 40)
        Me.BotonFinL.TabIndex = 101
        Me.BotonFinL.Text = Nothing
        Me.BotonFinL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonFinL.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'BotonInicioL
        '
        Me.BotonInicioL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonInicioL.Appearance = Appearance3
        Me.BotonInicioL.BackColor = System.Drawing.Color.Transparent
        Me.BotonInicioL.ConHover = True
        Me.BotonInicioL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonInicioL.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonInicioL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonInicioL.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.BotonInicioL.Image = Nothing
        Me.BotonInicioL.Location = New System.Drawing.Point(928, 8)
        Me.BotonInicioL.Name = "BtnInicioL"
        Me.BotonInicioL.PressedAppearance = Appearance3
        Me.BotonInicioL.Size = New System.Drawing.Size(40, 40)
        Me.BotonInicioL.TabIndex = 98
        Me.BotonInicioL.Text = Nothing
        Me.BotonInicioL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonInicioL.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'BotonBajarL
        '
        Me.BotonBajarL.Appearance = Appearance4
        Me.BotonBajarL.BackColor = System.Drawing.Color.Transparent
        Me.BotonBajarL.ConHover = True
        Me.BotonBajarL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonBajarL.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonBajarL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonBajarL.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.BotonBajarL.Image = Nothing
        Me.BotonBajarL.Location = New System.Drawing.Point(928, 253)
        Me.BotonBajarL.Name = "BtnDownL"
        Me.BotonBajarL.PressedAppearance = Appearance4
        Me.BotonBajarL.Size = New System.Drawing.Size(40, 40)
        Me.BotonBajarL.TabIndex = 100
        Me.BotonBajarL.Text = Nothing
        Me.BotonBajarL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonBajarL.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BotonSubirL
        '
        Me.BotonSubirL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonSubirL.Appearance = Appearance5
        Me.BotonSubirL.BackColor = System.Drawing.Color.Transparent
        Me.BotonSubirL.ConHover = True
        Me.BotonSubirL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSubirL.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonSubirL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSubirL.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.BotonSubirL.Image = Nothing
        Me.BotonSubirL.Location = New System.Drawing.Point(928, 54)
        Me.BotonSubirL.Name = "BtnUpL"
        Me.BotonSubirL.PressedAppearance = Appearance5
        Me.BotonSubirL.Size = New System.Drawing.Size(40, 40)
        Me.BotonSubirL.TabIndex = 99
        Me.BotonSubirL.Text = Nothing
        Me.BotonSubirL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonSubirL.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'BotonFinC
        '
        Me.BotonFinC.Appearance = Appearance6
        Me.BotonFinC.BackColor = System.Drawing.Color.Transparent
        Me.BotonFinC.ConHover = True
        Me.BotonFinC.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonFinC.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonFinC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonFinC.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.BotonFinC.Image = Nothing
        Me.BotonFinC.Location = New System.Drawing.Point(499, 300)
        Me.BotonFinC.Name = "BtnFinC"
        Me.BotonFinC.PressedAppearance = Appearance6
        Me.BotonFinC.Size = New System.Drawing.Size(42, 40)
        Me.BotonFinC.TabIndex = 97
        Me.BotonFinC.Text = Nothing
        Me.BotonFinC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonFinC.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'BotonInicioC
        '
        Me.BotonInicioC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonInicioC.Appearance = Appearance7
        Me.BotonInicioC.BackColor = System.Drawing.Color.Transparent
        Me.BotonInicioC.ConHover = True
        Me.BotonInicioC.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonInicioC.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonInicioC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonInicioC.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.BotonInicioC.Image = Nothing
        Me.BotonInicioC.Location = New System.Drawing.Point(499, 9)
        Me.BotonInicioC.Name = "BtnInicioC"
        Me.BotonInicioC.PressedAppearance = Appearance7
        Me.BotonInicioC.Size = New System.Drawing.Size(42, 40)
        Me.BotonInicioC.TabIndex = 94
        Me.BotonInicioC.Text = Nothing
        Me.BotonInicioC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonInicioC.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'BotonBajarC
        '
        Me.BotonBajarC.Appearance = Appearance8
        Me.BotonBajarC.BackColor = System.Drawing.Color.Transparent
        Me.BotonBajarC.ConHover = True
        Me.BotonBajarC.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonBajarC.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonBajarC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonBajarC.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.BotonBajarC.Image = Nothing
        Me.BotonBajarC.Location = New System.Drawing.Point(499, 254)
        Me.BotonBajarC.Name = "BtnDownC"
        Me.BotonBajarC.PressedAppearance = Appearance8
        Me.BotonBajarC.Size = New System.Drawing.Size(42, 40)
        Me.BotonBajarC.TabIndex = 96
        Me.BotonBajarC.Text = Nothing
        Me.BotonBajarC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonBajarC.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BotonSubirC
        '
        Me.BotonSubirC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonSubirC.Appearance = Appearance9
        Me.BotonSubirC.BackColor = System.Drawing.Color.Transparent
        Me.BotonSubirC.ConHover = True
        Me.BotonSubirC.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSubirC.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonSubirC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSubirC.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.BotonSubirC.Image = Nothing
        Me.BotonSubirC.Location = New System.Drawing.Point(499, 55)
        Me.BotonSubirC.Name = "BtnUpC"
        Me.BotonSubirC.PressedAppearance = Appearance9
        Me.BotonSubirC.Size = New System.Drawing.Size(42, 40)
        Me.BotonSubirC.TabIndex = 95
        Me.BotonSubirC.Text = Nothing
        Me.BotonSubirC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonSubirC.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'LineasBindingSource
        '
        Me.LineasBindingSource.DataMember = "FK_PresupuestosTpv_Lineas_PresupuestosTpv_Cabecera"
        Me.LineasBindingSource.DataSource = Me.CabecerasBindingSource
        '
        'CabecerasBindingSource
        '
        Me.CabecerasBindingSource.DataMember = "PresupuestosTpv_Cabecera"
        Me.CabecerasBindingSource.DataSource = Me.DatosPresupuestos
        '
        'DatosPresupuestos
        '
        Me.DatosPresupuestos.DataSetName = "DsPresupuestosTpv"
        Me.DatosPresupuestos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Grid_cabeceras
        '
        Me.Grid_cabeceras.ArribaAbajo = False
        Me.Grid_cabeceras.AsignarLayoutEdicion = False
        Me.Grid_cabeceras.AsignarLayoutLectura = False
        Me.Grid_cabeceras.BloquearEdicion = False
        Me.Grid_cabeceras.DataSource = Me.CabecerasBindingSource
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.BorderColor = System.Drawing.Color.Black
        Me.Grid_cabeceras.DisplayLayout.Appearance = Appearance10
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.Caption = "Cliente"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 229
        UltraGridColumn5.Header.VisiblePosition = 12
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn9.Header.VisiblePosition = 7
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn11.Header.VisiblePosition = 9
        UltraGridColumn12.Header.VisiblePosition = 10
        UltraGridColumn13.Header.VisiblePosition = 11
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        UltraGridBand1.Indentation = 0
        UltraGridColumn14.Header.VisiblePosition = 0
        UltraGridColumn15.Header.VisiblePosition = 1
        UltraGridColumn16.Header.VisiblePosition = 2
        UltraGridColumn17.Header.VisiblePosition = 3
        UltraGridColumn18.Header.VisiblePosition = 4
        UltraGridColumn19.Header.VisiblePosition = 5
        UltraGridColumn20.Header.VisiblePosition = 6
        UltraGridColumn21.Header.VisiblePosition = 7
        UltraGridColumn22.Header.VisiblePosition = 8
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        Me.Grid_cabeceras.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid_cabeceras.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid_cabeceras.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid_cabeceras.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid_cabeceras.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid_cabeceras.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid_cabeceras.DisplayLayout.GroupByBox.Appearance = Appearance11
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid_cabeceras.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance12
        Me.Grid_cabeceras.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid_cabeceras.DisplayLayout.GroupByBox.Hidden = True
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance13.BackColor2 = System.Drawing.SystemColors.Control
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid_cabeceras.DisplayLayout.GroupByBox.PromptAppearance = Appearance13
        Me.Grid_cabeceras.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid_cabeceras.DisplayLayout.MaxRowScrollRegions = 1
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid_cabeceras.DisplayLayout.Override.ActiveCellAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Grid_cabeceras.DisplayLayout.Override.ActiveRowAppearance = Appearance15
        Me.Grid_cabeceras.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid_cabeceras.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid_cabeceras.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid_cabeceras.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid_cabeceras.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid_cabeceras.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid_cabeceras.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.Grid_cabeceras.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Me.Grid_cabeceras.DisplayLayout.Override.CardAreaAppearance = Appearance16
        Appearance17.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.Grid_cabeceras.DisplayLayout.Override.CellAppearance = Appearance17
        Me.Grid_cabeceras.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.Grid_cabeceras.DisplayLayout.Override.CellPadding = 0
        Appearance18.BackColor = System.Drawing.SystemColors.Control
        Appearance18.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance18.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance18.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid_cabeceras.DisplayLayout.Override.GroupByRowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.Lavender
        Appearance19.BackColor2 = System.Drawing.Color.SlateGray
        Appearance19.ForeColor = System.Drawing.Color.Black
        Appearance19.TextHAlign = Infragistics.Win.HAlign.Left
        Me.Grid_cabeceras.DisplayLayout.Override.HeaderAppearance = Appearance19
        Me.Grid_cabeceras.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance20.BackColor = System.Drawing.Color.Azure
        Me.Grid_cabeceras.DisplayLayout.Override.RowAlternateAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.Lavender
        Appearance21.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid_cabeceras.DisplayLayout.Override.RowAppearance = Appearance21
        Me.Grid_cabeceras.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid_cabeceras.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid_cabeceras.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid_cabeceras.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid_cabeceras.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Grid_cabeceras.DisplayLayout.Override.TemplateAddRowAppearance = Appearance22
        Me.Grid_cabeceras.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Grid_cabeceras.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Grid_cabeceras.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Grid_cabeceras.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid_cabeceras.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid_cabeceras.Location = New System.Drawing.Point(6, 8)
        Me.Grid_cabeceras.Name = "GridCabeceras"
        Me.Grid_cabeceras.Size = New System.Drawing.Size(487, 333)
        Me.Grid_cabeceras.TabIndex = 0
        '
        'PanelAcciones
        '
        Me.PanelAcciones.BackColor = System.Drawing.Color.White
        Me.PanelAcciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAcciones.Controls.Add(Me.BotonNuevo)
        Me.PanelAcciones.Controls.Add(Me.BotonSalir)
        Me.PanelAcciones.Controls.Add(Me.BotonSeleccionar)
        Me.PanelAcciones.Controls.Add(Me.BotonImprimir)
        Me.PanelAcciones.Location = New System.Drawing.Point(810, 412)
        Me.PanelAcciones.Name = "Panel3"
        Me.PanelAcciones.Size = New System.Drawing.Size(174, 263)
        Me.PanelAcciones.TabIndex = 69
        '
        'BotonNuevo
        '
        Me.BotonNuevo.Appearance = Appearance23
        Me.BotonNuevo.BackColor = System.Drawing.Color.Transparent
        Me.BotonNuevo.ConHover = True
        Me.BotonNuevo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonNuevo.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonNuevo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonNuevo.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonNuevo.Image = Nothing
        Me.BotonNuevo.Location = New System.Drawing.Point(12, 20)
        Me.BotonNuevo.Name = "BtnNuevo"
        Me.BotonNuevo.PressedAppearance = Appearance23
        Me.BotonNuevo.Size = New System.Drawing.Size(148, 45)
        Me.BotonNuevo.TabIndex = 72
        Me.BotonNuevo.Text = "Nuevo"
        Me.BotonNuevo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonNuevo.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BotonSalir
        '
        Me.BotonSalir.Appearance = Appearance24
        Me.BotonSalir.BackColor = System.Drawing.Color.Transparent
        Me.BotonSalir.ConHover = True
        Me.BotonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSalir.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonSalir.Image = Nothing
        Me.BotonSalir.Location = New System.Drawing.Point(12, 142)
        Me.BotonSalir.Name = "BtnSalir"
        Me.BotonSalir.PressedAppearance = Appearance24
        Me.BotonSalir.Size = New System.Drawing.Size(148, 45)
        Me.BotonSalir.TabIndex = 71
        Me.BotonSalir.Text = "Salir"
        Me.BotonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonSalir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BotonSeleccionar
        '
        Me.BotonSeleccionar.Appearance = Appearance25
        Me.BotonSeleccionar.BackColor = System.Drawing.Color.Transparent
        Me.BotonSeleccionar.ConHover = True
        Me.BotonSeleccionar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSeleccionar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonSeleccionar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSeleccionar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonSeleccionar.Image = Nothing
        Me.BotonSeleccionar.Location = New System.Drawing.Point(12, 203)
        Me.BotonSeleccionar.Name = "BtnSeleccionar"
        Me.BotonSeleccionar.PressedAppearance = Appearance25
        Me.BotonSeleccionar.Size = New System.Drawing.Size(148, 45)
        Me.BotonSeleccionar.TabIndex = 70
        Me.BotonSeleccionar.Text = "Seleccionar"
        Me.BotonSeleccionar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonSeleccionar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BotonImprimir
        '
        Me.BotonImprimir.Appearance = Appearance26
        Me.BotonImprimir.BackColor = System.Drawing.Color.Transparent
        Me.BotonImprimir.ConHover = True
        Me.BotonImprimir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonImprimir.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BotonImprimir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonImprimir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonImprimir.Image = Nothing
        Me.BotonImprimir.Location = New System.Drawing.Point(12, 81)
        Me.BotonImprimir.Name = "BtnImprimir"
        Me.BotonImprimir.PressedAppearance = Appearance26
        Me.BotonImprimir.Size = New System.Drawing.Size(148, 45)
        Me.BotonImprimir.TabIndex = 69
        Me.BotonImprimir.Text = "Imprimir Presupuesto"
        Me.BotonImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonImprimir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TecladoTactil
        '
        Me.TecladoTactil.BackColor = System.Drawing.SystemColors.Control
        Me.TecladoTactil.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TecladoTactil.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TecladoTactil.Location = New System.Drawing.Point(10, 33)
        Me.TecladoTactil.Margin = New System.Windows.Forms.Padding(4)
        Me.TecladoTactil.Name = "ZTecladoTactil1"
        Me.TecladoTactil.Size = New System.Drawing.Size(773, 225)
        Me.TecladoTactil.TabIndex = 74
        Me.TecladoTactil.zColorFondoTitulo = System.Drawing.Color.White
        Me.TecladoTactil.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TecladoTactil.zControlTexto = Me.TextoFiltroNombre
        Me.TecladoTactil.zCursores = True
        Me.TecladoTactil.zEntradaTexto = False
        Me.TecladoTactil.zEnviarPulsacionToParentOwner = False
        Me.TecladoTactil.zPosicionFija = False
        Me.TecladoTactil.zTitulo = "Descripción Teclado"
        Me.TecladoTactil.zVisualizarTitulo = False
        '
        'TextoFiltroNombre
        '
        Me.TextoFiltroNombre.BackColor = System.Drawing.Color.Black
        Me.TextoFiltroNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextoFiltroNombre.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoFiltroNombre.ForeColor = System.Drawing.Color.White
        Me.TextoFiltroNombre.Location = New System.Drawing.Point(223, 4)
        Me.TextoFiltroNombre.Margin = New System.Windows.Forms.Padding(4)
        Me.TextoFiltroNombre.Name = "TextoFiltrarNombre"
        Me.TextoFiltroNombre.Size = New System.Drawing.Size(560, 25)
        Me.TextoFiltroNombre.TabIndex = 73
        '
        'EtiquetaNombre
        '
        Me.EtiquetaNombre.BackColor = System.Drawing.Color.Azure
        Me.EtiquetaNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiquetaNombre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaNombre.Location = New System.Drawing.Point(10, 4)
        Me.EtiquetaNombre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiquetaNombre.Name = "Label5"
        Me.EtiquetaNombre.Size = New System.Drawing.Size(205, 24)
        Me.EtiquetaNombre.TabIndex = 72
        Me.EtiquetaNombre.Text = "NOMBRE"
        Me.EtiquetaNombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelFiltro
        '
        Me.PanelFiltro.BackColor = System.Drawing.Color.White
        Me.PanelFiltro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelFiltro.Controls.Add(Me.EtiquetaNombre)
        Me.PanelFiltro.Controls.Add(Me.TecladoTactil)
        Me.PanelFiltro.Controls.Add(Me.TextoFiltroNombre)
        Me.PanelFiltro.Location = New System.Drawing.Point(8, 412)
        Me.PanelFiltro.Name = "Panel8"
        Me.PanelFiltro.Size = New System.Drawing.Size(796, 263)
        Me.PanelFiltro.TabIndex = 75
        '
        'BotonComentarios
        '
        Me.BotonComentarios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonComentarios.BackColor = System.Drawing.Color.Transparent
        Me.BotonComentarios.CausesValidation = False
        Me.BotonComentarios.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.BotonComentarios.Image = CType(resources.GetObject("BtnComentarios.Image"), System.Drawing.Image)
        Me.BotonComentarios.Location = New System.Drawing.Point(499, 156)
        Me.BotonComentarios.Name = "BtnComentarios"
        Me.BotonComentarios.Size = New System.Drawing.Size(41, 36)
        Me.BotonComentarios.TabIndex = 398
        Me.BotonComentarios.TabStop = False
        Me.BotonComentarios.UseVisualStyleBackColor = False
        '
        'Grid_lineas
        '
        Me.Grid_lineas.ArribaAbajo = False
        Me.Grid_lineas.AsignarLayoutEdicion = False
        Me.Grid_lineas.AsignarLayoutLectura = False
        Me.Grid_lineas.BloquearEdicion = False
        Me.Grid_lineas.DataSource = Me.LineasBindingSource
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.BorderColor = System.Drawing.Color.Black
        Me.Grid_lineas.DisplayLayout.Appearance = Appearance27
        UltraGridColumn23.Header.VisiblePosition = 0
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 1
        UltraGridColumn25.Header.VisiblePosition = 2
        UltraGridColumn26.Header.VisiblePosition = 3
        UltraGridColumn27.Header.VisiblePosition = 4
        UltraGridColumn28.Header.VisiblePosition = 5
        UltraGridColumn29.Header.VisiblePosition = 6
        UltraGridColumn30.Header.VisiblePosition = 7
        UltraGridColumn31.Header.VisiblePosition = 8
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31})
        UltraGridBand3.Indentation = 0
        Me.Grid_lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.Grid_lineas.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid_lineas.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid_lineas.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid_lineas.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid_lineas.DisplayLayout.GroupByBox.Appearance = Appearance28
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid_lineas.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance29
        Me.Grid_lineas.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid_lineas.DisplayLayout.GroupByBox.Hidden = True
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance30.BackColor2 = System.Drawing.SystemColors.Control
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid_lineas.DisplayLayout.GroupByBox.PromptAppearance = Appearance30
        Me.Grid_lineas.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid_lineas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid_lineas.DisplayLayout.Override.ActiveCellAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Grid_lineas.DisplayLayout.Override.ActiveRowAppearance = Appearance32
        Me.Grid_lineas.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid_lineas.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid_lineas.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid_lineas.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid_lineas.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid_lineas.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid_lineas.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.Grid_lineas.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Me.Grid_lineas.DisplayLayout.Override.CardAreaAppearance = Appearance33
        Appearance34.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.Grid_lineas.DisplayLayout.Override.CellAppearance = Appearance34
        Me.Grid_lineas.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.Grid_lineas.DisplayLayout.Override.CellPadding = 0
        Appearance35.BackColor = System.Drawing.SystemColors.Control
        Appearance35.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance35.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance35.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid_lineas.DisplayLayout.Override.GroupByRowAppearance = Appearance35
        Appearance36.BackColor = System.Drawing.Color.Lavender
        Appearance36.BackColor2 = System.Drawing.Color.SlateGray
        Appearance36.ForeColor = System.Drawing.Color.Black
        Appearance36.TextHAlign = Infragistics.Win.HAlign.Left
        Me.Grid_lineas.DisplayLayout.Override.HeaderAppearance = Appearance36
        Me.Grid_lineas.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance37.BackColor = System.Drawing.Color.Azure
        Me.Grid_lineas.DisplayLayout.Override.RowAlternateAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.Color.Lavender
        Appearance38.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid_lineas.DisplayLayout.Override.RowAppearance = Appearance38
        Me.Grid_lineas.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid_lineas.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid_lineas.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid_lineas.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid_lineas.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance39.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Grid_lineas.DisplayLayout.Override.TemplateAddRowAppearance = Appearance39
        Me.Grid_lineas.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Grid_lineas.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Grid_lineas.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Grid_lineas.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid_lineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid_lineas.Location = New System.Drawing.Point(547, 8)
        Me.Grid_lineas.Name = "GridLineas"
        Me.Grid_lineas.Size = New System.Drawing.Size(375, 333)
        Me.Grid_lineas.TabIndex = 399
        '
        'TpvBudgetSearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 680)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvPresupuestosConsultar"
        Me.ShowInTaskbar = False
        Me.Text = "CONSULTA Y SELECCIÓN DE ENCARGOS"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelSeleccion.ResumeLayout(False)
        Me.PanelSeleccion.PerformLayout()
        Me.PanelLista.ResumeLayout(False)
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabecerasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatosPresupuestos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_cabeceras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAcciones.ResumeLayout(False)
        Me.PanelFiltro.ResumeLayout(False)
        Me.PanelFiltro.PerformLayout()
        CType(Me.Grid_lineas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelSeleccion As System.Windows.Forms.Panel
    Friend WithEvents PanelLista As System.Windows.Forms.Panel
    Friend WithEvents PanelAcciones As System.Windows.Forms.Panel
    Friend WithEvents BotonSeleccionar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonImprimir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonFechaFin As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFechaFin As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BotonFechaIni As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFechaIni As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EtiquetaFechaInicial As System.Windows.Forms.Label
    Friend WithEvents BotonCargar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonFinL As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonInicioL As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonBajarL As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonSubirL As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonFinC As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonInicioC As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonBajarC As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonSubirC As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TecladoTactil As CapaUtil.zTecladoTactil
    Friend WithEvents TextoFiltroNombre As System.Windows.Forms.TextBox
    Friend WithEvents EtiquetaNombre As System.Windows.Forms.Label
    Friend WithEvents PanelFiltro As System.Windows.Forms.Panel
    Friend WithEvents BotonNuevo As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonSalir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LineasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CabecerasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatosPresupuestos As CapaDatos.DsPresupuestosTpv
    Friend WithEvents BotonComentarios As CapaUtil.TellaNoBotonClick
    Friend WithEvents Grid_cabeceras As CapaUtil.TellaNoGrid
    Friend WithEvents Grid_lineas As CapaUtil.TellaNoGrid
End Class
