<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VerAnulacionesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Anulaciones_Auxiliares", -1)
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Anulacion")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Comanda")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Desglose")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Anulacion")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Linea")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_Anulacion")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_Linea")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ticket_Aparcado")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Taburete")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviada_Imp_Aux")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Creada_Handy")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anulada_Handy")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VieneDeLaDivision")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VieneDeLaSeparacion")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_ReferenciaComanda")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Documento")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Submesa")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SerieTpv")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroDoc")
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Anulaciones", -1)
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Anulacion")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Comanda")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Importe")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Anulacion")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Linea")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_Anulacion")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_Linea")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ticket_Aparcado")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Taburete")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviada_Imp_Aux")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Creada_Handy")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anulada_Handy")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VieneDeLaDivision")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VieneDeLaSeparacion")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_ReferenciaComanda")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Documento")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Submesa")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva_Incluido")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcentaje_Iva")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SerieTpv")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroDoc")
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.PanelLineas = New System.Windows.Forms.Panel()
        Me.BotonAntLineasAux = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonSigLineasAux = New CapaUtil.TellaNoBotonSinFoco()
        Me.EtiquetaAnulacionesAuxiliares = New System.Windows.Forms.Label()
        Me.GridLineasAux = New CapaUtil.TellaNoGrid()
        Me.BindingSourceAnulacionesAuxiliares = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAnulacionesAuxiliares = New CapaDatos.DsAnulacionesAuxiliares()
        Me.EtiquetaNumeroDocumento = New System.Windows.Forms.Label()
        Me.EtiquetaLeyendaLm = New System.Windows.Forms.Label()
        Me.EtiquetaLeyendaLb = New System.Windows.Forms.Label()
        Me.GridLineas = New CapaUtil.TellaNoGrid()
        Me.BindingSourceAnulaciones = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAnulaciones = New CapaDatos.DsAnulaciones()
        Me.BotonAntLineas = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonSigLineas = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonSalir = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PanelLineas.SuspendLayout()
        CType(Me.GridLineasAux, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceAnulacionesAuxiliares, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAnulacionesAuxiliares, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceAnulaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAnulaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.BotonSalir)
        Me.PanelPie.Location = New System.Drawing.Point(0, 635)
        Me.PanelPie.Size = New System.Drawing.Size(991, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelLineas)
        Me.PanelPpal.Size = New System.Drawing.Size(991, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelLineas, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'PanelLineas
        '
        Me.PanelLineas.BackColor = System.Drawing.Color.White
        Me.PanelLineas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLineas.Controls.Add(Me.BotonAntLineasAux)
        Me.PanelLineas.Controls.Add(Me.BotonSigLineasAux)
        Me.PanelLineas.Controls.Add(Me.EtiquetaAnulacionesAuxiliares)
        Me.PanelLineas.Controls.Add(Me.GridLineasAux)
        Me.PanelLineas.Controls.Add(Me.EtiquetaNumeroDocumento)
        Me.PanelLineas.Controls.Add(Me.EtiquetaLeyendaLm)
        Me.PanelLineas.Controls.Add(Me.EtiquetaLeyendaLb)
        Me.PanelLineas.Controls.Add(Me.GridLineas)
        Me.PanelLineas.Controls.Add(Me.BotonAntLineas)
        Me.PanelLineas.Controls.Add(Me.BotonSigLineas)
        Me.PanelLineas.Location = New System.Drawing.Point(5, 5)
        Me.PanelLineas.Name = "Panel3"
        Me.PanelLineas.Size = New System.Drawing.Size(986, 644)
        Me.PanelLineas.TabIndex = 33
        '
        'BotonAntLineasAux
        '
        Me.BotonAntLineasAux.Appearance = Appearance78
        Me.BotonAntLineasAux.BackColor = System.Drawing.Color.Transparent
        Me.BotonAntLineasAux.ConHover = True
        Me.BotonAntLineasAux.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonAntLineasAux.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.BotonAntLineasAux.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonAntLineasAux.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.BotonAntLineasAux.Image = Nothing
        Me.BotonAntLineasAux.Location = New System.Drawing.Point(919, 412)
        Me.BotonAntLineasAux.Name = "AntLineasAux"
        Me.BotonAntLineasAux.PressedAppearance = Appearance78
        Me.BotonAntLineasAux.Size = New System.Drawing.Size(45, 45)
        Me.BotonAntLineasAux.TabIndex = 65
        Me.BotonAntLineasAux.Text = Nothing
        Me.BotonAntLineasAux.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonAntLineasAux.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'BotonSigLineasAux
        '
        Me.BotonSigLineasAux.Appearance = Appearance79
        Me.BotonSigLineasAux.BackColor = System.Drawing.Color.Transparent
        Me.BotonSigLineasAux.ConHover = True
        Me.BotonSigLineasAux.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSigLineasAux.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.BotonSigLineasAux.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSigLineasAux.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.BotonSigLineasAux.Image = Nothing
        Me.BotonSigLineasAux.Location = New System.Drawing.Point(919, 577)
        Me.BotonSigLineasAux.Name = "SigLineasAux"
        Me.BotonSigLineasAux.PressedAppearance = Appearance79
        Me.BotonSigLineasAux.Size = New System.Drawing.Size(45, 45)
        Me.BotonSigLineasAux.TabIndex = 64
        Me.BotonSigLineasAux.Text = Nothing
        Me.BotonSigLineasAux.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonSigLineasAux.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'EtiquetaAnulacionesAuxiliares
        '
        Me.EtiquetaAnulacionesAuxiliares.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaAnulacionesAuxiliares.ForeColor = System.Drawing.Color.Maroon
        Me.EtiquetaAnulacionesAuxiliares.Location = New System.Drawing.Point(9, 391)
        Me.EtiquetaAnulacionesAuxiliares.Name = "Label1"
        Me.EtiquetaAnulacionesAuxiliares.Size = New System.Drawing.Size(505, 18)
        Me.EtiquetaAnulacionesAuxiliares.TabIndex = 63
        Me.EtiquetaAnulacionesAuxiliares.Text = "Anulaciones Auxiliares"
        Me.EtiquetaAnulacionesAuxiliares.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridLineasAux
        '
        Me.GridLineasAux.ArribaAbajo = False
        Me.GridLineasAux.AsignarLayoutEdicion = False
        Me.GridLineasAux.AsignarLayoutLectura = True
        Me.GridLineasAux.BloquearEdicion = False
        Me.GridLineasAux.DataSource = Me.BindingSourceAnulacionesAuxiliares
        UltraGridColumn89.Header.VisiblePosition = 0
        UltraGridColumn90.Header.VisiblePosition = 1
        UltraGridColumn91.Header.VisiblePosition = 2
        UltraGridColumn92.Header.VisiblePosition = 3
        UltraGridColumn93.Header.VisiblePosition = 4
        UltraGridColumn94.Header.VisiblePosition = 5
        UltraGridColumn95.Header.VisiblePosition = 6
        UltraGridColumn96.Header.VisiblePosition = 7
        UltraGridColumn97.Header.VisiblePosition = 8
        UltraGridColumn98.Header.VisiblePosition = 9
        UltraGridColumn99.Header.VisiblePosition = 10
        UltraGridColumn100.Header.VisiblePosition = 11
        UltraGridColumn101.Header.VisiblePosition = 12
        UltraGridColumn102.Header.VisiblePosition = 13
        UltraGridColumn103.Header.VisiblePosition = 14
        UltraGridColumn104.Header.VisiblePosition = 15
        UltraGridColumn105.Header.VisiblePosition = 16
        UltraGridColumn106.Header.VisiblePosition = 17
        UltraGridColumn107.Header.VisiblePosition = 18
        UltraGridColumn108.Header.VisiblePosition = 19
        UltraGridColumn109.Header.VisiblePosition = 20
        UltraGridColumn110.Header.VisiblePosition = 21
        UltraGridColumn111.Header.VisiblePosition = 22
        UltraGridColumn112.Header.VisiblePosition = 23
        UltraGridColumn113.Header.VisiblePosition = 24
        UltraGridColumn114.Header.VisiblePosition = 25
        UltraGridColumn115.Header.VisiblePosition = 27
        UltraGridColumn116.Header.VisiblePosition = 28
        UltraGridColumn117.Header.VisiblePosition = 26
        UltraGridColumn118.Header.VisiblePosition = 29
        UltraGridColumn119.Header.VisiblePosition = 30
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119})
        Me.GridLineasAux.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.GridLineasAux.DisplayLayout.Override.AllowColSizing = CType(1, Infragistics.Win.UltraWinGrid.AllowColSizing)
        Appearance80.BackColor = System.Drawing.Color.Lavender
        Appearance80.BackColor2 = System.Drawing.Color.SlateGray
        Appearance80.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance80.FontData.BoldAsString = "True"
        Appearance80.FontData.Name = "Arial"
        Appearance80.FontData.SizeInPoints = 9.0!
        Appearance80.ForeColor = System.Drawing.Color.Black
        Appearance80.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.GridLineasAux.DisplayLayout.Override.HeaderAppearance = Appearance80
        Me.GridLineasAux.DisplayLayout.Override.HeaderClickAction = CType(2, Infragistics.Win.UltraWinGrid.HeaderClickAction)
        Appearance81.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridLineasAux.DisplayLayout.Override.RowAlternateAppearance = Appearance81
        Appearance82.BackColor = System.Drawing.Color.Lavender
        Appearance82.ForeColor = System.Drawing.Color.Black
        Me.GridLineasAux.DisplayLayout.Override.RowAppearance = Appearance82
        Appearance83.BackColor = System.Drawing.Color.Lavender
        Me.GridLineasAux.DisplayLayout.Override.RowSelectorAppearance = Appearance83
        Me.GridLineasAux.DisplayLayout.Override.SummaryDisplayArea = CType(16, Infragistics.Win.UltraWinGrid.SummaryDisplayAreas)
        Appearance84.BackColor = System.Drawing.Color.SlateGray
        Appearance84.FontData.BoldAsString = "True"
        Appearance84.FontData.Name = "Arial"
        Appearance84.FontData.SizeInPoints = 9.0!
        Appearance84.ForeColor = System.Drawing.Color.White
        Me.GridLineasAux.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance84
        Me.GridLineasAux.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLineasAux.Location = New System.Drawing.Point(3, 412)
        Me.GridLineasAux.Name = "GridLineasAux"
        Me.GridLineasAux.Size = New System.Drawing.Size(907, 210)
        Me.GridLineasAux.TabIndex = 62
        '
        'BindingSourceAnulacionesAuxiliares
        '
        Me.BindingSourceAnulacionesAuxiliares.DataMember = "Anulaciones_Auxiliares"
        Me.BindingSourceAnulacionesAuxiliares.DataSource = Me.DsAnulacionesAuxiliares
        '
        'DsAnulacionesAuxiliares
        '
        Me.DsAnulacionesAuxiliares.DataSetName = "DsAnulacionesAuxiliares"
        Me.DsAnulacionesAuxiliares.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EtiquetaNumeroDocumento
        '
        Me.EtiquetaNumeroDocumento.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaNumeroDocumento.ForeColor = System.Drawing.Color.Maroon
        Me.EtiquetaNumeroDocumento.Location = New System.Drawing.Point(9, 12)
        Me.EtiquetaNumeroDocumento.Name = "Texto5"
        Me.EtiquetaNumeroDocumento.Size = New System.Drawing.Size(505, 18)
        Me.EtiquetaNumeroDocumento.TabIndex = 61
        Me.EtiquetaNumeroDocumento.Text = "Número de Documento"
        Me.EtiquetaNumeroDocumento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiquetaLeyendaLm
        '
        Me.EtiquetaLeyendaLm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaLeyendaLm.Location = New System.Drawing.Point(6, 351)
        Me.EtiquetaLeyendaLm.Name = "Texto4"
        Me.EtiquetaLeyendaLm.Size = New System.Drawing.Size(255, 18)
        Me.EtiquetaLeyendaLm.TabIndex = 60
        Me.EtiquetaLeyendaLm.Text = "LM = Línea de Mesa Anulada"
        Me.EtiquetaLeyendaLm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiquetaLeyendaLb
        '
        Me.EtiquetaLeyendaLb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaLeyendaLb.Location = New System.Drawing.Point(6, 333)
        Me.EtiquetaLeyendaLb.Name = "Texto2"
        Me.EtiquetaLeyendaLb.Size = New System.Drawing.Size(255, 18)
        Me.EtiquetaLeyendaLb.TabIndex = 58
        Me.EtiquetaLeyendaLb.Text = "LB = Línea de Barra Anulada"
        Me.EtiquetaLeyendaLb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridLineas
        '
        Me.GridLineas.ArribaAbajo = False
        Me.GridLineas.AsignarLayoutEdicion = False
        Me.GridLineas.AsignarLayoutLectura = True
        Me.GridLineas.BloquearEdicion = False
        Me.GridLineas.DataSource = Me.BindingSourceAnulaciones
        UltraGridColumn175.Header.VisiblePosition = 0
        UltraGridColumn176.Header.VisiblePosition = 1
        UltraGridColumn177.Header.VisiblePosition = 2
        UltraGridColumn178.Header.VisiblePosition = 3
        UltraGridColumn179.Header.VisiblePosition = 4
        UltraGridColumn180.Header.VisiblePosition = 5
        UltraGridColumn181.Header.VisiblePosition = 6
        UltraGridColumn182.Header.VisiblePosition = 7
        UltraGridColumn183.Header.VisiblePosition = 8
        UltraGridColumn184.Header.VisiblePosition = 9
        UltraGridColumn185.Header.VisiblePosition = 10
        UltraGridColumn186.Header.VisiblePosition = 11
        UltraGridColumn187.Header.VisiblePosition = 12
        UltraGridColumn188.Header.VisiblePosition = 13
        UltraGridColumn189.Header.VisiblePosition = 14
        UltraGridColumn190.Header.VisiblePosition = 15
        UltraGridColumn191.Header.VisiblePosition = 16
        UltraGridColumn192.Header.VisiblePosition = 17
        UltraGridColumn193.Header.VisiblePosition = 18
        UltraGridColumn194.Header.VisiblePosition = 19
        UltraGridColumn195.Header.VisiblePosition = 20
        UltraGridColumn196.Header.VisiblePosition = 21
        UltraGridColumn197.Header.VisiblePosition = 22
        UltraGridColumn198.Header.VisiblePosition = 23
        UltraGridColumn199.Header.VisiblePosition = 24
        UltraGridColumn200.Header.VisiblePosition = 25
        UltraGridColumn201.Header.VisiblePosition = 26
        UltraGridColumn202.Header.VisiblePosition = 27
        UltraGridColumn203.Header.VisiblePosition = 28
        UltraGridColumn204.Header.VisiblePosition = 29
        UltraGridColumn205.Header.VisiblePosition = 30
        UltraGridColumn206.Header.VisiblePosition = 31
        UltraGridColumn207.Header.VisiblePosition = 32
        UltraGridColumn208.Header.VisiblePosition = 33
        UltraGridColumn209.Header.VisiblePosition = 34
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209})
        Me.GridLineas.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.GridLineas.DisplayLayout.Override.AllowColSizing = CType(1, Infragistics.Win.UltraWinGrid.AllowColSizing)
        Appearance85.BackColor = System.Drawing.Color.Lavender
        Appearance85.BackColor2 = System.Drawing.Color.SlateGray
        Appearance85.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance85.FontData.BoldAsString = "True"
        Appearance85.FontData.Name = "Arial"
        Appearance85.FontData.SizeInPoints = 9.0!
        Appearance85.ForeColor = System.Drawing.Color.Black
        Appearance85.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.GridLineas.DisplayLayout.Override.HeaderAppearance = Appearance85
        Me.GridLineas.DisplayLayout.Override.HeaderClickAction = CType(2, Infragistics.Win.UltraWinGrid.HeaderClickAction)
        Appearance86.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridLineas.DisplayLayout.Override.RowAlternateAppearance = Appearance86
        Appearance87.BackColor = System.Drawing.Color.Lavender
        Appearance87.ForeColor = System.Drawing.Color.Black
        Me.GridLineas.DisplayLayout.Override.RowAppearance = Appearance87
        Appearance88.BackColor = System.Drawing.Color.Lavender
        Me.GridLineas.DisplayLayout.Override.RowSelectorAppearance = Appearance88
        Me.GridLineas.DisplayLayout.Override.SummaryDisplayArea = CType(16, Infragistics.Win.UltraWinGrid.SummaryDisplayAreas)
        Appearance89.BackColor = System.Drawing.Color.SlateGray
        Appearance89.FontData.BoldAsString = "True"
        Appearance89.FontData.Name = "Arial"
        Appearance89.FontData.SizeInPoints = 9.0!
        Appearance89.ForeColor = System.Drawing.Color.White
        Me.GridLineas.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance89
        Me.GridLineas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLineas.Location = New System.Drawing.Point(6, 40)
        Me.GridLineas.Name = "GridLineas"
        Me.GridLineas.Size = New System.Drawing.Size(907, 285)
        Me.GridLineas.TabIndex = 1
        '
        'BindingSourceAnulaciones
        '
        Me.BindingSourceAnulaciones.DataMember = "Anulaciones"
        Me.BindingSourceAnulaciones.DataSource = Me.DsAnulaciones
        '
        'DsAnulaciones
        '
        Me.DsAnulaciones.DataSetName = "DsAnulaciones"
        Me.DsAnulaciones.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BotonAntLineas
        '
        Me.BotonAntLineas.Appearance = Appearance90
        Me.BotonAntLineas.BackColor = System.Drawing.Color.Transparent
        Me.BotonAntLineas.ConHover = True
        Me.BotonAntLineas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonAntLineas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.BotonAntLineas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonAntLineas.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.BotonAntLineas.Image = Nothing
        Me.BotonAntLineas.Location = New System.Drawing.Point(919, 40)
        Me.BotonAntLineas.Name = "AntLineas"
        Me.BotonAntLineas.PressedAppearance = Appearance90
        Me.BotonAntLineas.Size = New System.Drawing.Size(45, 45)
        Me.BotonAntLineas.TabIndex = 53
        Me.BotonAntLineas.Text = Nothing
        Me.BotonAntLineas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonAntLineas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'BotonSigLineas
        '
        Me.BotonSigLineas.Appearance = Appearance91
        Me.BotonSigLineas.BackColor = System.Drawing.Color.Transparent
        Me.BotonSigLineas.ConHover = True
        Me.BotonSigLineas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSigLineas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.BotonSigLineas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSigLineas.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.BotonSigLineas.Image = Nothing
        Me.BotonSigLineas.Location = New System.Drawing.Point(919, 280)
        Me.BotonSigLineas.Name = "SigLineas"
        Me.BotonSigLineas.PressedAppearance = Appearance91
        Me.BotonSigLineas.Size = New System.Drawing.Size(45, 45)
        Me.BotonSigLineas.TabIndex = 52
        Me.BotonSigLineas.Text = Nothing
        Me.BotonSigLineas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonSigLineas.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BotonSalir
        '
        Me.BotonSalir.Appearance = Appearance92
        Me.BotonSalir.BackColor = System.Drawing.Color.Transparent
        Me.BotonSalir.ConHover = True
        Me.BotonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.BotonSalir.Image = Nothing
        Me.BotonSalir.Location = New System.Drawing.Point(767, 18)
        Me.BotonSalir.Name = "Funcion1"
        Me.BotonSalir.PressedAppearance = Appearance92
        Me.BotonSalir.Size = New System.Drawing.Size(151, 38)
        Me.BotonSalir.TabIndex = 203
        Me.BotonSalir.Text = "Salir"
        Me.BotonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonSalir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'VerAnulacionesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(991, 704)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvVerAnulaciones"
        Me.ShowInTaskbar = False
        Me.Text = "ANULACIONES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelLineas.ResumeLayout(False)
        CType(Me.GridLineasAux, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceAnulacionesAuxiliares, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAnulacionesAuxiliares, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceAnulaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAnulaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelLineas As System.Windows.Forms.Panel
    Friend WithEvents GridLineas As CapaUtil.TellaNoGrid
    Friend WithEvents BotonAntLineas As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonSigLineas As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonSalir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DsAnulaciones As CapaDatos.DsAnulaciones
    Friend WithEvents BindingSourceAnulaciones As System.Windows.Forms.BindingSource
    Friend WithEvents EtiquetaLeyendaLm As System.Windows.Forms.Label
    Friend WithEvents EtiquetaLeyendaLb As System.Windows.Forms.Label
    Friend WithEvents EtiquetaNumeroDocumento As System.Windows.Forms.Label
    Friend WithEvents BotonAntLineasAux As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonSigLineasAux As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EtiquetaAnulacionesAuxiliares As System.Windows.Forms.Label
    Friend WithEvents GridLineasAux As CapaUtil.TellaNoGrid
    Friend WithEvents DsAnulacionesAuxiliares As CapaDatos.DsAnulacionesAuxiliares
    Friend WithEvents BindingSourceAnulacionesAuxiliares As System.Windows.Forms.BindingSource
End Class
