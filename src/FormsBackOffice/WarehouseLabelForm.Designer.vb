<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WarehouseLabelForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Etiqueta_Band As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Etiqueta", -1)
        Dim NombreFichero As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreFichero")
        Dim Descripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim TipoEtiqueta As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoEtiqueta")
        Dim CodModelo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodModelo")
        Dim ModeloDescripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloDescripcion")
        Dim ModeloEspaciadoV As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoV")
        Dim ModeloEspaciadoH As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoH")
        Dim ModeloAltura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAltura")
        Dim ModeloAnchura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAnchura")
        Dim PapelMargenInferior As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenInferior")
        Dim PapelMargenSuperior As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenSuperior")
        Dim PapelMargenDerecho As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenDerecho")
        Dim PapelMargenIzquierdo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenIzquierdo")
        Dim PapelAltura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAltura")
        Dim PapelAnchura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAnchura")
        Dim PapelOrientacionVertical As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelOrientacionVertical")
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
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EtiquetasCamposArticulosTYC_Band As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("EtiquetasCamposArticulosTYC", -1)
        Dim NumEti As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumEti")
        Dim Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim Almacen As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim D1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim D2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim D3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim PosD1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosD1")
        Dim PosD2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosD2")
        Dim PosD3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosD3")
        Dim DescripcionD1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripcionD1")
        Dim DescripcionD2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripcionD2")
        Dim DescripcionD3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripcionD3")
        Dim Descripcion_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Articulo")
        Dim Nombre_DefinicionTyC_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_1")
        Dim Nombre_DefinicionTyC_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_2")
        Dim Nombre_DefinicionTyC_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_3")
        Dim Activar_DefinicionTyC_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_1")
        Dim Activar_DefinicionTyC_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_2")
        Dim Activar_DefinicionTyC_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_3")
        Dim Aplicar_Precio_PorTyc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Precio_PorTyc")
        Dim PVP1_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Articulo")
        Dim PVP2_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Articulo")
        Dim PVP3_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Articulo")
        Dim PVP4_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Articulo")
        Dim PVP5_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Articulo")
        Dim Dto_Rebajas_1_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_1_Articulo")
        Dim Dto_Rebajas_2_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_2_Articulo")
        Dim Dto_Rebajas_3_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_3_Articulo")
        Dim Precio_Rebajas_1_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_1_Articulo")
        Dim Precio_Rebajas_2_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_2_Articulo")
        Dim Precio_Rebajas_3_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_3_Articulo")
        Dim Precio_Rebajado_1_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajado_1_Articulo")
        Dim Precio_Rebajado_2_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajado_2_Articulo")
        Dim Precio_Rebajado_3_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajado_3_Articulo")
        Dim CadenaEti1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEti1")
        Dim CadenaEti2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEti2")
        Dim CadenaEti3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEti3")
        Dim CadenaEti4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEti4")
        Dim CadenaEti5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEti5")
        Dim CadenaEti6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEti6")
        Dim Codigo_Alternativo_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Alternativo_Articulo")
        Dim PVP1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1")
        Dim PVP2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2")
        Dim PVP3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3")
        Dim PVP4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4")
        Dim PVP5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5")
        Dim Precio_Rebajas_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_1")
        Dim Dto_Rebajas_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_1")
        Dim Precio_Rebajas_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_2")
        Dim Dto_Rebajas_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_2")
        Dim Precio_Rebajas_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_3")
        Dim Dto_Rebajas_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_3")
        Dim Precio_Rebajado_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajado_1")
        Dim Precio_Rebajado_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajado_2")
        Dim Precio_Rebajado_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajado_3")
        Dim CodigoAlternativoTYC As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAlternativoTYC")
        Dim strCodigoAlternativoBDP As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("strCodigoAlternativoBDP")
        Dim CodigoAlternativoBDP As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAlternativoBDP")
        Dim Modelo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Modelo")
        Dim Temporada_Descripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Descripcion")
        Dim Temporada_Codigo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Codigo")
        Dim Dto1_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Articulo")
        Dim Dto2_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2_Articulo")
        Dim Dto3_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto3_Articulo")
        Dim Dto4_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto4_Articulo")
        Dim Dto5_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto5_Articulo")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TemplateCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.TemplateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TemplateDataSet = New Etiquetas.DsDisenyoEtiqueta()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.HelpButton = New CapaRecursos.BotonNaranja()
        Me.PrintLabelsButton = New CapaRecursos.BotonNaranja()
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemDataSet = New Etiquetas.DsEti()
        Me.ItemGrid = New CapaUtil.TellaNoGrid()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.WarehouseLabelLink = New CapaUtil.TellaNoLabelAsociado()
        Me.AlmaBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.WarehouseNumericEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.WarehouseLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TemplateCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemplateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemplateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.WarehouseNumericEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.PrintLabelsButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 637)
        Me.PanelPie.Size = New System.Drawing.Size(560, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(560, 706)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.TemplateCombo)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox6.Location = New System.Drawing.Point(11, 548)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(524, 70)
        Me.GroupBox6.TabIndex = 106
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ETIQUETA"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(114, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 15)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "Diseño"
        '
        'TemplateCombo
        '
        Me.TemplateCombo.AutoEdit = False
        Me.TemplateCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TemplateCombo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "NombreFichero", True))
        Me.TemplateCombo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TemplateBindingSource, "Descripcion", True))
        Me.TemplateCombo.DataSource = Me.TemplateBindingSource
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.TemplateCombo.DisplayLayout.Appearance = Appearance11
        NombreFichero.Header.VisiblePosition = 0
        Descripcion.Header.Caption = "Descripción"
        Descripcion.Header.VisiblePosition = 1
        TipoEtiqueta.Header.VisiblePosition = 2
        TipoEtiqueta.Hidden = True
        CodModelo.Header.VisiblePosition = 3
        CodModelo.Hidden = True
        ModeloDescripcion.Header.VisiblePosition = 4
        ModeloDescripcion.Hidden = True
        ModeloEspaciadoV.Header.VisiblePosition = 5
        ModeloEspaciadoV.Hidden = True
        ModeloEspaciadoH.Header.VisiblePosition = 6
        ModeloEspaciadoH.Hidden = True
        ModeloAltura.Header.Caption = "Altura Etiqueta"
        ModeloAltura.Header.VisiblePosition = 7
        ModeloAnchura.Header.Caption = "Anchura Etiqueta"
        ModeloAnchura.Header.VisiblePosition = 8
        PapelMargenInferior.Header.VisiblePosition = 9
        PapelMargenInferior.Hidden = True
        PapelMargenSuperior.Header.VisiblePosition = 10
        PapelMargenSuperior.Hidden = True
        PapelMargenDerecho.Header.VisiblePosition = 11
        PapelMargenDerecho.Hidden = True
        PapelMargenIzquierdo.Header.VisiblePosition = 12
        PapelMargenIzquierdo.Hidden = True
        PapelAltura.Header.Caption = "Papel Altura"
        PapelAltura.Header.VisiblePosition = 13
        PapelAnchura.Header.Caption = "Papel Anchura"
        PapelAnchura.Header.VisiblePosition = 14
        PapelOrientacionVertical.Header.VisiblePosition = 15
        PapelOrientacionVertical.Hidden = True
        Etiqueta_Band.Columns.AddRange(New Object() {NombreFichero, Descripcion, TipoEtiqueta, CodModelo, ModeloDescripcion, ModeloEspaciadoV, ModeloEspaciadoH, ModeloAltura, ModeloAnchura, PapelMargenInferior, PapelMargenSuperior, PapelMargenDerecho, PapelMargenIzquierdo, PapelAltura, PapelAnchura, PapelOrientacionVertical})
        Me.TemplateCombo.DisplayLayout.BandsSerializer.Add(Etiqueta_Band)
        Me.TemplateCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TemplateCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance1.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.BorderColor = System.Drawing.SystemColors.Window
        Me.TemplateCombo.DisplayLayout.GroupByBox.Appearance = Appearance1
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TemplateCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance2
        Me.TemplateCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TemplateCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance3
        Me.TemplateCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.TemplateCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TemplateCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.SystemColors.Highlight
        Appearance5.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TemplateCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Me.TemplateCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.TemplateCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.TemplateCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.TemplateCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.TemplateCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Me.TemplateCombo.DisplayLayout.Override.CardAreaAppearance = Appearance6
        Appearance7.BorderColor = System.Drawing.Color.Silver
        Appearance7.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.TemplateCombo.DisplayLayout.Override.CellAppearance = Appearance7
        Me.TemplateCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.TemplateCombo.DisplayLayout.Override.CellPadding = 0
        Me.TemplateCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance8.BackColor = System.Drawing.SystemColors.Control
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        Me.TemplateCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance8
        Appearance9.TextHAlign = Infragistics.Win.HAlign.Left
        Me.TemplateCombo.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.TemplateCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.TemplateCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Me.TemplateCombo.DisplayLayout.Override.RowAppearance = Appearance10
        Me.TemplateCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.TemplateCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.TemplateCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.TemplateCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TemplateCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance18
        Me.TemplateCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.TemplateCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.TemplateCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.TemplateCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.TemplateCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.TemplateCombo.DisplayMember = "Descripcion"
        Me.TemplateCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.TemplateCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TemplateCombo.Location = New System.Drawing.Point(167, 27)
        Me.TemplateCombo.Name = "UltraCombo1"
        Me.TemplateCombo.Size = New System.Drawing.Size(245, 22)
        Me.TemplateCombo.TabIndex = 103
        Me.TemplateCombo.ValueMember = "NombreFichero"
        '
        'TemplateBindingSource
        '
        Me.TemplateBindingSource.DataMember = "Etiqueta"
        Me.TemplateBindingSource.DataSource = Me.TemplateDataSet
        '
        'TemplateDataSet
        '
        Me.TemplateDataSet.DataSetName = "DsDisenyoEtiqueta"
        Me.TemplateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(23, 15)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.Size = New System.Drawing.Size(135, 37)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(177, 15)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.Size = New System.Drawing.Size(135, 37)
        Me.HelpButton.TabIndex = 5
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintLabelsButton
        '
        Me.PrintLabelsButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintLabelsButton.ConHover = True
        Me.PrintLabelsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintLabelsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintLabelsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.PrintLabelsButton.Image = Nothing
        Me.PrintLabelsButton.Location = New System.Drawing.Point(331, 15)
        Me.PrintLabelsButton.Name = "btnEmitirEtiquetas"
        Me.PrintLabelsButton.Size = New System.Drawing.Size(204, 37)
        Me.PrintLabelsButton.TabIndex = 6
        Me.PrintLabelsButton.Text = "EMITIR ETIQUETAS"
        Me.PrintLabelsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemBindingSource
        '
        Me.ItemBindingSource.DataMember = "EtiquetasCamposArticulosTYC"
        Me.ItemBindingSource.DataSource = Me.ItemDataSet
        '
        'ItemDataSet
        '
        Me.ItemDataSet.DataSetName = "DsEti"
        Me.ItemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemGrid
        '
        Me.ItemGrid.ArribaAbajo = False
        Me.ItemGrid.AsignarLayoutEdicion = True
        Me.ItemGrid.AsignarLayoutLectura = False
        Me.ItemGrid.BloquearEdicion = False
        Me.ItemGrid.DataSource = Me.ItemBindingSource
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ItemGrid.DisplayLayout.Appearance = Appearance17
        NumEti.Header.VisiblePosition = 4
        NumEti.Hidden = True
        Articulo.Header.VisiblePosition = 1
        Articulo.Width = 131
        Almacen.Header.VisiblePosition = 0
        Almacen.Hidden = True
        Almacen.Width = 14
        D1.Header.VisiblePosition = 3
        D1.Hidden = True
        D2.Header.VisiblePosition = 5
        D2.Hidden = True
        D3.Header.VisiblePosition = 7
        D3.Hidden = True
        PosD1.Header.VisiblePosition = 9
        PosD1.Hidden = True
        PosD2.Header.VisiblePosition = 11
        PosD2.Hidden = True
        PosD3.Header.VisiblePosition = 13
        PosD3.Hidden = True
        DescripcionD1.Header.VisiblePosition = 14
        DescripcionD1.Hidden = True
        DescripcionD2.Header.VisiblePosition = 16
        DescripcionD2.Hidden = True
        DescripcionD3.Header.VisiblePosition = 17
        DescripcionD3.Hidden = True
        Descripcion_Articulo.Header.VisiblePosition = 2
        Descripcion_Articulo.Width = 371
        Nombre_DefinicionTyC_1.Header.VisiblePosition = 19
        Nombre_DefinicionTyC_1.Hidden = True
        Nombre_DefinicionTyC_2.Header.VisiblePosition = 20
        Nombre_DefinicionTyC_2.Hidden = True
        Nombre_DefinicionTyC_3.Header.VisiblePosition = 21
        Nombre_DefinicionTyC_3.Hidden = True
        Activar_DefinicionTyC_1.Header.VisiblePosition = 22
        Activar_DefinicionTyC_1.Hidden = True
        Activar_DefinicionTyC_2.Header.VisiblePosition = 23
        Activar_DefinicionTyC_2.Hidden = True
        Activar_DefinicionTyC_3.Header.VisiblePosition = 24
        Activar_DefinicionTyC_3.Hidden = True
        Aplicar_Precio_PorTyc.Header.VisiblePosition = 26
        Aplicar_Precio_PorTyc.Hidden = True
        PVP1_Articulo.Header.VisiblePosition = 27
        PVP1_Articulo.Hidden = True
        PVP2_Articulo.Header.VisiblePosition = 29
        PVP2_Articulo.Hidden = True
        PVP3_Articulo.Header.VisiblePosition = 31
        PVP3_Articulo.Hidden = True
        PVP4_Articulo.Header.VisiblePosition = 33
        PVP4_Articulo.Hidden = True
        PVP5_Articulo.Header.VisiblePosition = 35
        PVP5_Articulo.Hidden = True
        Dto_Rebajas_1_Articulo.Header.VisiblePosition = 37
        Dto_Rebajas_1_Articulo.Hidden = True
        Dto_Rebajas_2_Articulo.Header.VisiblePosition = 39
        Dto_Rebajas_2_Articulo.Hidden = True
        Dto_Rebajas_3_Articulo.Header.VisiblePosition = 41
        Dto_Rebajas_3_Articulo.Hidden = True
        Precio_Rebajas_1_Articulo.Header.VisiblePosition = 43
        Precio_Rebajas_1_Articulo.Hidden = True
        Precio_Rebajas_2_Articulo.Header.VisiblePosition = 44
        Precio_Rebajas_2_Articulo.Hidden = True
        Precio_Rebajas_3_Articulo.Header.VisiblePosition = 45
        Precio_Rebajas_3_Articulo.Hidden = True
        Precio_Rebajado_1_Articulo.Header.VisiblePosition = 46
        Precio_Rebajado_1_Articulo.Hidden = True
        Precio_Rebajado_2_Articulo.Header.VisiblePosition = 47
        Precio_Rebajado_2_Articulo.Hidden = True
        Precio_Rebajado_3_Articulo.Header.VisiblePosition = 48
        Precio_Rebajado_3_Articulo.Hidden = True
        CadenaEti1.Header.VisiblePosition = 6
        CadenaEti1.Hidden = True
        CadenaEti1.Width = 48
        CadenaEti2.Header.VisiblePosition = 8
        CadenaEti2.Hidden = True
        CadenaEti2.Width = 53
        CadenaEti3.Header.VisiblePosition = 10
        CadenaEti3.Hidden = True
        CadenaEti3.Width = 61
        CadenaEti4.Header.VisiblePosition = 12
        CadenaEti4.Hidden = True
        CadenaEti4.Width = 68
        CadenaEti5.Header.VisiblePosition = 15
        CadenaEti5.Hidden = True
        CadenaEti5.Width = 79
        CadenaEti6.Header.VisiblePosition = 18
        CadenaEti6.Hidden = True
        CadenaEti6.Width = 93
        Codigo_Alternativo_Articulo.Header.VisiblePosition = 49
        Codigo_Alternativo_Articulo.Hidden = True
        PVP1.Header.VisiblePosition = 50
        PVP1.Hidden = True
        PVP2.Header.VisiblePosition = 51
        PVP2.Hidden = True
        PVP3.Header.VisiblePosition = 52
        PVP3.Hidden = True
        PVP4.Header.VisiblePosition = 53
        PVP4.Hidden = True
        PVP5.Header.VisiblePosition = 54
        PVP5.Hidden = True
        Precio_Rebajas_1.Header.VisiblePosition = 25
        Precio_Rebajas_1.Hidden = True
        Dto_Rebajas_1.Header.VisiblePosition = 32
        Dto_Rebajas_1.Hidden = True
        Precio_Rebajas_2.Header.VisiblePosition = 28
        Precio_Rebajas_2.Hidden = True
        Dto_Rebajas_2.Header.VisiblePosition = 34
        Dto_Rebajas_2.Hidden = True
        Precio_Rebajas_3.Header.VisiblePosition = 30
        Precio_Rebajas_3.Hidden = True
        Dto_Rebajas_3.Header.VisiblePosition = 36
        Dto_Rebajas_3.Hidden = True
        Precio_Rebajado_1.Header.VisiblePosition = 38
        Precio_Rebajado_1.Hidden = True
        Precio_Rebajado_2.Header.VisiblePosition = 40
        Precio_Rebajado_2.Hidden = True
        Precio_Rebajado_3.Header.VisiblePosition = 42
        Precio_Rebajado_3.Hidden = True
        CodigoAlternativoTYC.Header.VisiblePosition = 55
        CodigoAlternativoTYC.Hidden = True
        strCodigoAlternativoBDP.Header.VisiblePosition = 56
        strCodigoAlternativoBDP.Hidden = True
        CodigoAlternativoBDP.Header.VisiblePosition = 57
        CodigoAlternativoBDP.Hidden = True
        Modelo.Header.VisiblePosition = 58
        Modelo.Hidden = True
        Temporada_Descripcion.Header.VisiblePosition = 59
        Temporada_Descripcion.Hidden = True
        Temporada_Codigo.Header.VisiblePosition = 60
        Temporada_Codigo.Hidden = True
        Dto1_Articulo.Header.VisiblePosition = 61
        Dto2_Articulo.Header.VisiblePosition = 62
        Dto3_Articulo.Header.VisiblePosition = 63
        Dto4_Articulo.Header.VisiblePosition = 64
        Dto5_Articulo.Header.VisiblePosition = 65
        EtiquetasCamposArticulosTYC_Band.Columns.AddRange(New Object() {NumEti, Articulo, Almacen, D1, D2, D3, PosD1, PosD2, PosD3, DescripcionD1, DescripcionD2, DescripcionD3, Descripcion_Articulo, Nombre_DefinicionTyC_1, Nombre_DefinicionTyC_2, Nombre_DefinicionTyC_3, Activar_DefinicionTyC_1, Activar_DefinicionTyC_2, Activar_DefinicionTyC_3, Aplicar_Precio_PorTyc, PVP1_Articulo, PVP2_Articulo, PVP3_Articulo, PVP4_Articulo, PVP5_Articulo, Dto_Rebajas_1_Articulo, Dto_Rebajas_2_Articulo, Dto_Rebajas_3_Articulo, Precio_Rebajas_1_Articulo, Precio_Rebajas_2_Articulo, Precio_Rebajas_3_Articulo, Precio_Rebajado_1_Articulo, Precio_Rebajado_2_Articulo, Precio_Rebajado_3_Articulo, CadenaEti1, CadenaEti2, CadenaEti3, CadenaEti4, CadenaEti5, CadenaEti6, Codigo_Alternativo_Articulo, PVP1, PVP2, PVP3, PVP4, PVP5, Precio_Rebajas_1, Dto_Rebajas_1, Precio_Rebajas_2, Dto_Rebajas_2, Precio_Rebajas_3, Dto_Rebajas_3, Precio_Rebajado_1, Precio_Rebajado_2, Precio_Rebajado_3, CodigoAlternativoTYC, strCodigoAlternativoBDP, CodigoAlternativoBDP, Modelo, Temporada_Descripcion, Temporada_Codigo, Dto1_Articulo, Dto2_Articulo, Dto3_Articulo, Dto4_Articulo, Dto5_Articulo})
        Me.ItemGrid.DisplayLayout.BandsSerializer.Add(EtiquetasCamposArticulosTYC_Band)
        Me.ItemGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ItemGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.ItemGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ItemGrid.DisplayLayout.Override.FixedRowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ItemGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ItemGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ItemGrid.DisplayLayout.Override.RowAppearance = Appearance16
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ItemGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook1.Appearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance22
        Me.ItemGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.ItemGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemGrid.Location = New System.Drawing.Point(11, 68)
        Me.ItemGrid.Name = "UG"
        Me.ItemGrid.Size = New System.Drawing.Size(527, 467)
        Me.ItemGrid.TabIndex = 109
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.WarehouseLabelLink)
        Me.GroupBox1.Controls.Add(Me.AlmaBuscar)
        Me.GroupBox1.Controls.Add(Me.WarehouseNumericEditor)
        Me.GroupBox1.Controls.Add(Me.WarehouseLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(527, 53)
        Me.GroupBox1.TabIndex = 110
        Me.GroupBox1.TabStop = False
        '
        'WarehouseLabelLink
        '
        Me.WarehouseLabelLink.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseLabelLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseLabelLink.Cfg01_ControlEnlace = Nothing
        Me.WarehouseLabelLink.cfg02_TablaLectura = Nothing
        Me.WarehouseLabelLink.cfg03_ColumnaLectura = Nothing
        Me.WarehouseLabelLink.cfg04_ColumnaMostrar = Nothing
        Me.WarehouseLabelLink.Location = New System.Drawing.Point(234, 19)
        Me.WarehouseLabelLink.Name = "CAAlma"
        Me.WarehouseLabelLink.Size = New System.Drawing.Size(279, 22)
        Me.WarehouseLabelLink.TabIndex = 424
        Me.WarehouseLabelLink.UseMnemonic = False
        '
        'AlmaBuscar
        '
        Me.AlmaBuscar.CausesValidation = False
        Me.AlmaBuscar.Cfg01_ControlEnlace = Nothing
        Me.AlmaBuscar.Cfg02_TablaSQL = Nothing
        Me.AlmaBuscar.Cfg03_ColumnasSQL = "*"
        Me.AlmaBuscar.Cfg04_WhereSQL = ""
        Me.AlmaBuscar.Cfg05_OrderBySQL = ""
        Me.AlmaBuscar.Cfg06_Enlazado_A_Clave = False
        Me.AlmaBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmaBuscar.Location = New System.Drawing.Point(193, 19)
        Me.AlmaBuscar.Name = "AlmaBuscar"
        Me.AlmaBuscar.Size = New System.Drawing.Size(35, 22)
        Me.AlmaBuscar.TabIndex = 423
        Me.AlmaBuscar.TabStop = False
        Me.AlmaBuscar.Text = "..."
        Me.AlmaBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlmaBuscar.UseVisualStyleBackColor = True
        '
        'WarehouseNumericEditor
        '
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BackColorDisabled = System.Drawing.Color.White
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 9.0!
        Me.WarehouseNumericEditor.Appearance = Appearance24
        Me.WarehouseNumericEditor.Location = New System.Drawing.Point(94, 19)
        Me.WarehouseNumericEditor.Name = "Alma"
        Me.WarehouseNumericEditor.Size = New System.Drawing.Size(93, 22)
        Me.WarehouseNumericEditor.TabIndex = 421
        Me.WarehouseNumericEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'WarehouseLabel
        '
        Me.WarehouseLabel.AutoSize = True
        Me.WarehouseLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseLabel.Location = New System.Drawing.Point(6, 23)
        Me.WarehouseLabel.Name = "Label10"
        Me.WarehouseLabel.Size = New System.Drawing.Size(57, 15)
        Me.WarehouseLabel.TabIndex = 422
        Me.WarehouseLabel.Text = "Almacén"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.ItemGrid)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(548, 625)
        Me.Panel1.TabIndex = 111
        '
        'WarehouseLabelForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 706)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormEtiAlmacenManualTYC"
        Me.Text = "ETIQUETAS MANUAL DE TALLA Y COLOR POR ALMACÉN"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.TemplateCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemplateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemplateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.WarehouseNumericEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TemplateCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents TemplateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TemplateDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents HelpButton As CapaRecursos.BotonNaranja
    Friend WithEvents PrintLabelsButton As CapaRecursos.BotonNaranja
    Friend WithEvents ItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemDataSet As Etiquetas.DsEti
    Friend WithEvents ItemGrid As CapaUtil.TellaNoGrid
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents WarehouseLabelLink As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AlmaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WarehouseNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WarehouseLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
