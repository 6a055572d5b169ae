<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PackEditorForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Suplementos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Desglose")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Desglose")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento_Principal")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Modificada")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Display")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_IVA")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Invitacion")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Personal")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Regalo")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Teorico_Venta")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_Invita")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Proporcion")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Aux")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_Impresion")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento_De_Menu")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalo")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Vip")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Proporcion")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Packs", -1)
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Grupo")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SumarPrecio")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.PacksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommandsData = New CapaDatos.DsComandas
        Me.SupplementsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaxUnitsGroupLabel = New System.Windows.Forms.Label
        Me.GroupButtonsPanel = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.SelectedUnitsLabel = New System.Windows.Forms.Label
        Me.PackGroupButton4 = New CapaRecursos.BotonNaranja
        Me.Label2 = New System.Windows.Forms.Label
        Me.PackGroupButton5 = New CapaRecursos.BotonNaranja
        Me.PackGroupButton6 = New CapaRecursos.BotonNaranja
        Me.PackGroupButton1 = New CapaRecursos.BotonNaranja
        Me.PackGroupButton2 = New CapaRecursos.BotonNaranja
        Me.PackGroupButton3 = New CapaRecursos.BotonNaranja
        Me.AcceptCancelPanel = New System.Windows.Forms.Panel
        Me.ClearAllButton = New CapaRecursos.BotonNaranja
        Me.CancelButton = New CapaRecursos.BotonNaranja
        Me.AcceptButton = New CapaRecursos.BotonNaranja
        Me.Label3 = New System.Windows.Forms.Label
        Me.TitleLabel = New Infragistics.Win.Misc.UltraLabel
        Me.GridPanel = New System.Windows.Forms.Panel
        Me.SupplementsGridPanel = New System.Windows.Forms.Panel
        Me.SupplementsGrid = New CapaUtil.TellaNoGrid
        Me.SupplementsTitleLabel = New System.Windows.Forms.Label
        Me.CommandsGrid = New CapaUtil.TellaNoGrid
        Me.LineTopButton = New CapaRecursos.BotonNaranja
        Me.LineBottomButton = New CapaRecursos.BotonNaranja
        Me.LineDownButton = New CapaRecursos.BotonNaranja
        Me.LineUpButton = New CapaRecursos.BotonNaranja
        Me.ClearLineButton = New CapaRecursos.BotonNaranja
        Me.DecrementButton = New CapaRecursos.BotonNaranja
        Me.IncrementButton = New CapaRecursos.BotonNaranja
        Me.CalculatorPanel = New System.Windows.Forms.Panel
        Me.PriceCaptionLabel = New System.Windows.Forms.Label
        Me.PackTotalLabel = New CapaUtil.TellaNoLabelFormat
        Me.UnitsCaptionLabel = New System.Windows.Forms.Label
        Me.PackUnitsLabel = New System.Windows.Forms.Label
        Me.Calculator = New CapaUtil.zCalculadora
        Me.PackPriceLabel = New CapaUtil.TellaNoLabelFormat
        Me.ActivateSupplementsPanel = New System.Windows.Forms.Panel
        Me.SupplementsButton = New CapaRecursos.BotonNaranja
        Me.SupplementsButtonsPanel = New System.Windows.Forms.Panel
        Me.CancelSupplementsButton = New CapaRecursos.BotonNaranja
        Me.AcceptSupplementsButton = New CapaRecursos.BotonNaranja
        Me.VendingLabel = New Infragistics.Win.Misc.UltraLabel
        Me.ItemsContainer = New CapaUtil.zContenedorPLUs
        Me.DepartmentsContainer = New CapaUtil.zContenedorPLUs
        CType(Me.PacksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplementsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupButtonsPanel.SuspendLayout()
        Me.AcceptCancelPanel.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        Me.SupplementsGridPanel.SuspendLayout()
        CType(Me.SupplementsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CalculatorPanel.SuspendLayout()
        Me.ActivateSupplementsPanel.SuspendLayout()
        Me.SupplementsButtonsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BindingSource1
        '
        Me.PacksBindingSource.DataMember = "Comandas_Packs"
        Me.PacksBindingSource.DataSource = Me.CommandsData
        '
        'DsComandas1
        '
        Me.CommandsData.DataSetName = "DsComandas"
        Me.CommandsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource2
        '
        Me.SupplementsBindingSource.DataMember = "Comandas_Suplementos"
        Me.SupplementsBindingSource.DataSource = Me.CommandsData
        '
        'LblUdsMaxGrupo
        '
        Me.MaxUnitsGroupLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaxUnitsGroupLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaxUnitsGroupLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxUnitsGroupLabel.ForeColor = System.Drawing.Color.Black
        Me.MaxUnitsGroupLabel.Location = New System.Drawing.Point(170, 218)
        Me.MaxUnitsGroupLabel.Name = "LblUdsMaxGrupo"
        Me.MaxUnitsGroupLabel.Size = New System.Drawing.Size(47, 25)
        Me.MaxUnitsGroupLabel.TabIndex = 434
        Me.MaxUnitsGroupLabel.Text = "88"
        Me.MaxUnitsGroupLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelBotonGrupos
        '
        Me.GroupButtonsPanel.BackColor = System.Drawing.Color.White
        Me.GroupButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GroupButtonsPanel.Controls.Add(Me.Label4)
        Me.GroupButtonsPanel.Controls.Add(Me.SelectedUnitsLabel)
        Me.GroupButtonsPanel.Controls.Add(Me.PackGroupButton4)
        Me.GroupButtonsPanel.Controls.Add(Me.Label2)
        Me.GroupButtonsPanel.Controls.Add(Me.PackGroupButton5)
        Me.GroupButtonsPanel.Controls.Add(Me.MaxUnitsGroupLabel)
        Me.GroupButtonsPanel.Controls.Add(Me.PackGroupButton6)
        Me.GroupButtonsPanel.Controls.Add(Me.PackGroupButton1)
        Me.GroupButtonsPanel.Controls.Add(Me.PackGroupButton2)
        Me.GroupButtonsPanel.Controls.Add(Me.PackGroupButton3)
        Me.GroupButtonsPanel.Location = New System.Drawing.Point(790, 416)
        Me.GroupButtonsPanel.Name = "PanelBotonGrupos"
        Me.GroupButtonsPanel.Size = New System.Drawing.Size(229, 282)
        Me.GroupButtonsPanel.TabIndex = 455
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(7, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Label4.Size = New System.Drawing.Size(164, 25)
        Me.Label4.TabIndex = 467
        Me.Label4.Text = "Unidades seleccionadas"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblUdsSelecGrupo
        '
        Me.SelectedUnitsLabel.BackColor = System.Drawing.Color.Black
        Me.SelectedUnitsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectedUnitsLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedUnitsLabel.ForeColor = System.Drawing.Color.White
        Me.SelectedUnitsLabel.Location = New System.Drawing.Point(170, 248)
        Me.SelectedUnitsLabel.Name = "LblUdsSelecGrupo"
        Me.SelectedUnitsLabel.Size = New System.Drawing.Size(47, 25)
        Me.SelectedUnitsLabel.TabIndex = 466
        Me.SelectedUnitsLabel.Text = "88"
        Me.SelectedUnitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrupoPack4
        '
        Me.PackGroupButton4.BackColor = System.Drawing.Color.Transparent
        Me.PackGroupButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PackGroupButton4.ConHover = True
        Me.PackGroupButton4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PackGroupButton4.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.PackGroupButton4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackGroupButton4.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PackGroupButton4.Image = Nothing
        Me.PackGroupButton4.Location = New System.Drawing.Point(7, 109)
        Me.PackGroupButton4.Name = "GrupoPack4"
        Me.PackGroupButton4.Size = New System.Drawing.Size(210, 29)
        Me.PackGroupButton4.TabIndex = 71
        Me.PackGroupButton4.Text = "4"
        Me.PackGroupButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(7, 218)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Label2.Size = New System.Drawing.Size(164, 25)
        Me.Label2.TabIndex = 463
        Me.Label2.Text = "Unidades máximas"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrupoPack5
        '
        Me.PackGroupButton5.BackColor = System.Drawing.Color.Transparent
        Me.PackGroupButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PackGroupButton5.ConHover = True
        Me.PackGroupButton5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PackGroupButton5.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.PackGroupButton5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackGroupButton5.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PackGroupButton5.Image = Nothing
        Me.PackGroupButton5.Location = New System.Drawing.Point(7, 143)
        Me.PackGroupButton5.Name = "GrupoPack5"
        Me.PackGroupButton5.Size = New System.Drawing.Size(210, 29)
        Me.PackGroupButton5.TabIndex = 72
        Me.PackGroupButton5.Text = "5"
        Me.PackGroupButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrupoPack6
        '
        Me.PackGroupButton6.BackColor = System.Drawing.Color.Transparent
        Me.PackGroupButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PackGroupButton6.ConHover = True
        Me.PackGroupButton6.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PackGroupButton6.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.PackGroupButton6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackGroupButton6.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PackGroupButton6.Image = Nothing
        Me.PackGroupButton6.Location = New System.Drawing.Point(7, 177)
        Me.PackGroupButton6.Name = "GrupoPack6"
        Me.PackGroupButton6.Size = New System.Drawing.Size(210, 29)
        Me.PackGroupButton6.TabIndex = 73
        Me.PackGroupButton6.Text = "6"
        Me.PackGroupButton6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrupoPack1
        '
        Me.PackGroupButton1.BackColor = System.Drawing.Color.Transparent
        Me.PackGroupButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PackGroupButton1.ConHover = True
        Me.PackGroupButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PackGroupButton1.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.PackGroupButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackGroupButton1.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PackGroupButton1.Image = Nothing
        Me.PackGroupButton1.Location = New System.Drawing.Point(7, 7)
        Me.PackGroupButton1.Name = "GrupoPack1"
        Me.PackGroupButton1.Size = New System.Drawing.Size(210, 29)
        Me.PackGroupButton1.TabIndex = 74
        Me.PackGroupButton1.Text = "1"
        Me.PackGroupButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrupoPack2
        '
        Me.PackGroupButton2.BackColor = System.Drawing.Color.Transparent
        Me.PackGroupButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PackGroupButton2.ConHover = True
        Me.PackGroupButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PackGroupButton2.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.PackGroupButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackGroupButton2.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PackGroupButton2.Image = Nothing
        Me.PackGroupButton2.Location = New System.Drawing.Point(7, 41)
        Me.PackGroupButton2.Name = "GrupoPack2"
        Me.PackGroupButton2.Size = New System.Drawing.Size(210, 29)
        Me.PackGroupButton2.TabIndex = 75
        Me.PackGroupButton2.Text = "2"
        Me.PackGroupButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrupoPack3
        '
        Me.PackGroupButton3.BackColor = System.Drawing.Color.Transparent
        Me.PackGroupButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PackGroupButton3.ConHover = True
        Me.PackGroupButton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PackGroupButton3.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.PackGroupButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackGroupButton3.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PackGroupButton3.Image = Nothing
        Me.PackGroupButton3.Location = New System.Drawing.Point(7, 75)
        Me.PackGroupButton3.Name = "GrupoPack3"
        Me.PackGroupButton3.Size = New System.Drawing.Size(210, 29)
        Me.PackGroupButton3.TabIndex = 76
        Me.PackGroupButton3.Text = "3"
        Me.PackGroupButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelBotonAceptarCancelar
        '
        Me.AcceptCancelPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.AcceptCancelPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AcceptCancelPanel.Controls.Add(Me.ClearAllButton)
        Me.AcceptCancelPanel.Controls.Add(Me.CancelButton)
        Me.AcceptCancelPanel.Controls.Add(Me.AcceptButton)
        Me.AcceptCancelPanel.Location = New System.Drawing.Point(263, 702)
        Me.AcceptCancelPanel.Name = "PanelBotonAceptarCancelar"
        Me.AcceptCancelPanel.Size = New System.Drawing.Size(756, 62)
        Me.AcceptCancelPanel.TabIndex = 459
        '
        'BotonBorrarTodo
        '
        Me.ClearAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearAllButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClearAllButton.ConHover = True
        Me.ClearAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ClearAllButton.Image = Nothing
        Me.ClearAllButton.Location = New System.Drawing.Point(70, 15)
        Me.ClearAllButton.Name = "BotonBorrarTodo"
        Me.ClearAllButton.Size = New System.Drawing.Size(142, 32)
        Me.ClearAllButton.TabIndex = 426
        Me.ClearAllButton.Text = "Borrar Todo"
        Me.ClearAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonCancelar
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(307, 15)
        Me.CancelButton.Name = "BotonCancelar"
        Me.CancelButton.Size = New System.Drawing.Size(142, 32)
        Me.CancelButton.TabIndex = 24
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonAceptar
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(544, 15)
        Me.AcceptButton.Name = "BotonAceptar"
        Me.AcceptButton.Size = New System.Drawing.Size(142, 32)
        Me.AcceptButton.TabIndex = 25
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(50, 346)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Label3.Size = New System.Drawing.Size(152, 25)
        Me.Label3.TabIndex = 464
        Me.Label3.Text = "TOTAL"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitulo
        '
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance1.BorderColor = System.Drawing.Color.Navy
        Appearance1.BorderColor3DBase = System.Drawing.Color.Red
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.TitleLabel.Appearance = Appearance1
        Me.TitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TitleLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.TitleLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.TitleLabel.Location = New System.Drawing.Point(3, 3)
        Me.TitleLabel.Name = "LblTitulo"
        Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleLabel.Size = New System.Drawing.Size(660, 27)
        Me.TitleLabel.TabIndex = 468
        Me.TitleLabel.Text = "PACK"
        '
        'PanelGrid
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.SupplementsGridPanel)
        Me.GridPanel.Controls.Add(Me.CommandsGrid)
        Me.GridPanel.Controls.Add(Me.LineTopButton)
        Me.GridPanel.Controls.Add(Me.LineBottomButton)
        Me.GridPanel.Controls.Add(Me.LineDownButton)
        Me.GridPanel.Controls.Add(Me.LineUpButton)
        Me.GridPanel.Controls.Add(Me.ClearLineButton)
        Me.GridPanel.Controls.Add(Me.DecrementButton)
        Me.GridPanel.Controls.Add(Me.IncrementButton)
        Me.GridPanel.Location = New System.Drawing.Point(3, 32)
        Me.GridPanel.Name = "PanelGrid"
        Me.GridPanel.Size = New System.Drawing.Size(660, 380)
        Me.GridPanel.TabIndex = 469
        '
        'PanelGridSuplementos
        '
        Me.SupplementsGridPanel.BackColor = System.Drawing.Color.Lavender
        Me.SupplementsGridPanel.Controls.Add(Me.SupplementsGrid)
        Me.SupplementsGridPanel.Controls.Add(Me.SupplementsTitleLabel)
        Me.SupplementsGridPanel.Location = New System.Drawing.Point(31, 14)
        Me.SupplementsGridPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.SupplementsGridPanel.Name = "PanelGridSuplementos"
        Me.SupplementsGridPanel.Size = New System.Drawing.Size(543, 299)
        Me.SupplementsGridPanel.TabIndex = 448
        Me.SupplementsGridPanel.Visible = False
        '
        'GridSuplementos
        '
        Me.SupplementsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SupplementsGrid.ArribaAbajo = False
        Me.SupplementsGrid.AsignarLayoutEdicion = False
        Me.SupplementsGrid.AsignarLayoutLectura = False
        Me.SupplementsGrid.BloquearEdicion = False
        Me.SupplementsGrid.DataSource = Me.SupplementsBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn29.Header.VisiblePosition = 28
        UltraGridColumn30.Header.VisiblePosition = 29
        UltraGridColumn31.Header.VisiblePosition = 30
        UltraGridColumn32.Header.VisiblePosition = 31
        UltraGridColumn33.Header.VisiblePosition = 32
        UltraGridColumn34.Header.VisiblePosition = 33
        UltraGridColumn35.Header.VisiblePosition = 34
        UltraGridColumn36.Header.VisiblePosition = 35
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridColumn38.Header.VisiblePosition = 37
        UltraGridColumn39.Header.VisiblePosition = 38
        UltraGridColumn40.Header.VisiblePosition = 39
        UltraGridColumn41.Header.VisiblePosition = 40
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41})
        Me.SupplementsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.SupplementsGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.SupplementsGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.SupplementsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.SupplementsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.SupplementsGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.SupplementsGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.SupplementsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.SupplementsGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.SupplementsGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.SupplementsGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Appearance2.BackColor2 = System.Drawing.Color.SlateGray
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.FontData.Name = "Arial"
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SupplementsGrid.DisplayLayout.Override.HeaderAppearance = Appearance2
        Appearance3.FontData.Name = "Arial"
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SupplementsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.FontData.Name = "Arial"
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SupplementsGrid.DisplayLayout.Override.RowAppearance = Appearance4
        Me.SupplementsGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.SupplementsGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance5.BackColor = System.Drawing.Color.Navy
        Appearance5.ForeColor = System.Drawing.Color.White
        Me.SupplementsGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.SupplementsGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.SupplementsGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.SupplementsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.SupplementsGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Deferred
        Me.SupplementsGrid.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplementsGrid.Location = New System.Drawing.Point(5, 40)
        Me.SupplementsGrid.Name = "GridSuplementos"
        Me.SupplementsGrid.Size = New System.Drawing.Size(533, 242)
        Me.SupplementsGrid.TabIndex = 79
        '
        'LblPluSuplementado
        '
        Me.SupplementsTitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SupplementsTitleLabel.BackColor = System.Drawing.Color.White
        Me.SupplementsTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplementsTitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplementsTitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SupplementsTitleLabel.Location = New System.Drawing.Point(5, 3)
        Me.SupplementsTitleLabel.Name = "LblPluSuplementado"
        Me.SupplementsTitleLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SupplementsTitleLabel.Size = New System.Drawing.Size(533, 27)
        Me.SupplementsTitleLabel.TabIndex = 78
        Me.SupplementsTitleLabel.Text = "ARTICULO SUPLEMENTOS"
        Me.SupplementsTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlexComandas
        '
        Me.CommandsGrid.ArribaAbajo = False
        Me.CommandsGrid.AsignarLayoutEdicion = False
        Me.CommandsGrid.AsignarLayoutLectura = False
        Me.CommandsGrid.BloquearEdicion = False
        Me.CommandsGrid.DataSource = Me.PacksBindingSource
        UltraGridColumn42.Header.VisiblePosition = 0
        UltraGridColumn43.Header.VisiblePosition = 1
        UltraGridColumn44.Header.VisiblePosition = 2
        UltraGridColumn45.Header.VisiblePosition = 3
        UltraGridColumn46.Header.VisiblePosition = 4
        UltraGridColumn47.Header.VisiblePosition = 5
        UltraGridColumn48.Header.VisiblePosition = 6
        UltraGridColumn49.Header.VisiblePosition = 7
        UltraGridColumn50.Header.VisiblePosition = 8
        UltraGridColumn51.Header.VisiblePosition = 9
        UltraGridColumn52.Header.VisiblePosition = 10
        UltraGridColumn53.Header.VisiblePosition = 16
        UltraGridColumn54.Header.VisiblePosition = 11
        UltraGridColumn55.Header.VisiblePosition = 12
        UltraGridColumn56.Header.VisiblePosition = 13
        UltraGridColumn57.Header.VisiblePosition = 14
        UltraGridColumn58.Header.VisiblePosition = 15
        UltraGridColumn59.Header.VisiblePosition = 17
        UltraGridColumn60.Header.VisiblePosition = 18
        UltraGridColumn61.Header.VisiblePosition = 19
        UltraGridColumn62.Header.VisiblePosition = 20
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62})
        Me.CommandsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.CommandsGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.CommandsGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.CommandsGrid.DisplayLayout.Override.HeaderAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CommandsGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Me.CommandsGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.CommandsGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Deferred
        Me.CommandsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandsGrid.Location = New System.Drawing.Point(8, 4)
        Me.CommandsGrid.Name = "FlexComandas"
        Me.CommandsGrid.Size = New System.Drawing.Size(576, 367)
        Me.CommandsGrid.TabIndex = 37
        '
        'cmdLineaSuperior
        '
        Me.LineTopButton.BackColor = System.Drawing.Color.Transparent
        Me.LineTopButton.ConHover = True
        Me.LineTopButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LineTopButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.LineTopButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineTopButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.LineTopButton.Image = Nothing
        Me.LineTopButton.Location = New System.Drawing.Point(595, 4)
        Me.LineTopButton.Name = "cmdLineaSuperior"
        Me.LineTopButton.Size = New System.Drawing.Size(49, 43)
        Me.LineTopButton.TabIndex = 418
        Me.LineTopButton.Text = Nothing
        Me.LineTopButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdLineaInferior
        '
        Me.LineBottomButton.BackColor = System.Drawing.Color.Transparent
        Me.LineBottomButton.ConHover = True
        Me.LineBottomButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LineBottomButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.LineBottomButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineBottomButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.LineBottomButton.Image = Nothing
        Me.LineBottomButton.Location = New System.Drawing.Point(595, 328)
        Me.LineBottomButton.Name = "cmdLineaInferior"
        Me.LineBottomButton.Size = New System.Drawing.Size(49, 43)
        Me.LineBottomButton.TabIndex = 419
        Me.LineBottomButton.Text = Nothing
        Me.LineBottomButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdLineaAbajo
        '
        Me.LineDownButton.BackColor = System.Drawing.Color.Transparent
        Me.LineDownButton.ConHover = True
        Me.LineDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LineDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.LineDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.LineDownButton.Image = Nothing
        Me.LineDownButton.Location = New System.Drawing.Point(595, 279)
        Me.LineDownButton.Name = "cmdLineaAbajo"
        Me.LineDownButton.Size = New System.Drawing.Size(49, 43)
        Me.LineDownButton.TabIndex = 420
        Me.LineDownButton.Text = Nothing
        Me.LineDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdLineaArriba
        '
        Me.LineUpButton.BackColor = System.Drawing.Color.Transparent
        Me.LineUpButton.ConHover = True
        Me.LineUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LineUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.LineUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.LineUpButton.Image = Nothing
        Me.LineUpButton.Location = New System.Drawing.Point(595, 53)
        Me.LineUpButton.Name = "cmdLineaArriba"
        Me.LineUpButton.Size = New System.Drawing.Size(49, 43)
        Me.LineUpButton.TabIndex = 421
        Me.LineUpButton.Text = Nothing
        Me.LineUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonBorrarLinea
        '
        Me.ClearLineButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearLineButton.ConHover = True
        Me.ClearLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.ClearLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ClearLineButton.Image = Nothing
        Me.ClearLineButton.Location = New System.Drawing.Point(595, 166)
        Me.ClearLineButton.Name = "BotonBorrarLinea"
        Me.ClearLineButton.Size = New System.Drawing.Size(49, 43)
        Me.ClearLineButton.TabIndex = 422
        Me.ClearLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonDecrementar
        '
        Me.DecrementButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DecrementButton.ConHover = True
        Me.DecrementButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DecrementButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.DecrementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecrementButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.DecrementButton.Image = Nothing
        Me.DecrementButton.Location = New System.Drawing.Point(595, 215)
        Me.DecrementButton.Name = "BotonDecrementar"
        Me.DecrementButton.Size = New System.Drawing.Size(49, 43)
        Me.DecrementButton.TabIndex = 443
        Me.DecrementButton.Text = "-"
        Me.DecrementButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonIncrementar
        '
        Me.IncrementButton.BackColor = System.Drawing.Color.Transparent
        Me.IncrementButton.ConHover = True
        Me.IncrementButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IncrementButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.IncrementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncrementButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.IncrementButton.Image = Nothing
        Me.IncrementButton.Location = New System.Drawing.Point(595, 117)
        Me.IncrementButton.Name = "BotonIncrementar"
        Me.IncrementButton.Size = New System.Drawing.Size(49, 43)
        Me.IncrementButton.TabIndex = 442
        Me.IncrementButton.Text = "+"
        Me.IncrementButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelCalculadora
        '
        Me.CalculatorPanel.BackColor = System.Drawing.Color.White
        Me.CalculatorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorPanel.Controls.Add(Me.PriceCaptionLabel)
        Me.CalculatorPanel.Controls.Add(Me.PackTotalLabel)
        Me.CalculatorPanel.Controls.Add(Me.UnitsCaptionLabel)
        Me.CalculatorPanel.Controls.Add(Me.PackUnitsLabel)
        Me.CalculatorPanel.Controls.Add(Me.Calculator)
        Me.CalculatorPanel.Controls.Add(Me.Label3)
        Me.CalculatorPanel.Controls.Add(Me.PackPriceLabel)
        Me.CalculatorPanel.Location = New System.Drawing.Point(665, 32)
        Me.CalculatorPanel.Name = "PanelCalculadora"
        Me.CalculatorPanel.Size = New System.Drawing.Size(356, 381)
        Me.CalculatorPanel.TabIndex = 470
        '
        'Label7
        '
        Me.PriceCaptionLabel.BackColor = System.Drawing.Color.White
        Me.PriceCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PriceCaptionLabel.Location = New System.Drawing.Point(50, 317)
        Me.PriceCaptionLabel.Name = "Label7"
        Me.PriceCaptionLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.PriceCaptionLabel.Size = New System.Drawing.Size(152, 25)
        Me.PriceCaptionLabel.TabIndex = 469
        Me.PriceCaptionLabel.Text = "PRECIO"
        Me.PriceCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTotalPack
        '
        Me.PackTotalLabel.BackColor = System.Drawing.Color.Black
        Me.PackTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PackTotalLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackTotalLabel.ForeColor = System.Drawing.Color.White
        Me.PackTotalLabel.Location = New System.Drawing.Point(208, 346)
        Me.PackTotalLabel.Name = "LblTotalPack"
        Me.PackTotalLabel.Size = New System.Drawing.Size(97, 25)
        Me.PackTotalLabel.TabIndex = 468
        Me.PackTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PackTotalLabel.Value = Nothing
        Me.PackTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PackTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PackTotalLabel.VerMoneda = True
        '
        'Label5
        '
        Me.UnitsCaptionLabel.BackColor = System.Drawing.Color.White
        Me.UnitsCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitsCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UnitsCaptionLabel.Location = New System.Drawing.Point(50, 288)
        Me.UnitsCaptionLabel.Name = "Label5"
        Me.UnitsCaptionLabel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.UnitsCaptionLabel.Size = New System.Drawing.Size(152, 25)
        Me.UnitsCaptionLabel.TabIndex = 467
        Me.UnitsCaptionLabel.Text = "UNIDADES"
        Me.UnitsCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblUnidadesPack
        '
        Me.PackUnitsLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PackUnitsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PackUnitsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackUnitsLabel.ForeColor = System.Drawing.Color.Black
        Me.PackUnitsLabel.Location = New System.Drawing.Point(208, 288)
        Me.PackUnitsLabel.Name = "LblUnidadesPack"
        Me.PackUnitsLabel.Size = New System.Drawing.Size(97, 25)
        Me.PackUnitsLabel.TabIndex = 466
        Me.PackUnitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Calculadora
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(50, 12)
        Me.Calculator.MargenDer = 5
        Me.Calculator.MargenInf = 5
        Me.Calculator.MargenIzq = 5
        Me.Calculator.MargenSup = 5
        Me.Calculator.Margin = New System.Windows.Forms.Padding(2)
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(255, 267)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'LblPrecioPack
        '
        Me.PackPriceLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PackPriceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PackPriceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackPriceLabel.ForeColor = System.Drawing.Color.Black
        Me.PackPriceLabel.Location = New System.Drawing.Point(208, 317)
        Me.PackPriceLabel.Name = "LblPrecioPack"
        Me.PackPriceLabel.Size = New System.Drawing.Size(97, 25)
        Me.PackPriceLabel.TabIndex = 438
        Me.PackPriceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PackPriceLabel.Value = Nothing
        Me.PackPriceLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PackPriceLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PackPriceLabel.VerMoneda = True
        '
        'PanelBotonActivarSuplementos
        '
        Me.ActivateSupplementsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ActivateSupplementsPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ActivateSupplementsPanel.Controls.Add(Me.SupplementsButton)
        Me.ActivateSupplementsPanel.Location = New System.Drawing.Point(3, 702)
        Me.ActivateSupplementsPanel.Name = "PanelBotonActivarSuplementos"
        Me.ActivateSupplementsPanel.Size = New System.Drawing.Size(257, 62)
        Me.ActivateSupplementsPanel.TabIndex = 473
        '
        'BotonSuplementos
        '
        Me.SupplementsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SupplementsButton.BackColor = System.Drawing.Color.Transparent
        Me.SupplementsButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SupplementsButton.ConHover = True
        Me.SupplementsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SupplementsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplementsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SupplementsButton.Image = Nothing
        Me.SupplementsButton.Location = New System.Drawing.Point(57, 15)
        Me.SupplementsButton.Name = "BotonSuplementos"
        Me.SupplementsButton.Size = New System.Drawing.Size(142, 32)
        Me.SupplementsButton.TabIndex = 426
        Me.SupplementsButton.Text = "Suplementos"
        Me.SupplementsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelBotonAceptarCancelarSuplementos
        '
        Me.SupplementsButtonsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.SupplementsButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SupplementsButtonsPanel.Controls.Add(Me.CancelSupplementsButton)
        Me.SupplementsButtonsPanel.Controls.Add(Me.AcceptSupplementsButton)
        Me.SupplementsButtonsPanel.Location = New System.Drawing.Point(24, 734)
        Me.SupplementsButtonsPanel.Name = "PanelBotonAceptarCancelarSuplementos"
        Me.SupplementsButtonsPanel.Size = New System.Drawing.Size(1016, 62)
        Me.SupplementsButtonsPanel.TabIndex = 460
        '
        'BotonCancelarSuplementos
        '
        Me.CancelSupplementsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelSupplementsButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelSupplementsButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelSupplementsButton.ConHover = True
        Me.CancelSupplementsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelSupplementsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelSupplementsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelSupplementsButton.Image = Nothing
        Me.CancelSupplementsButton.Location = New System.Drawing.Point(200, 15)
        Me.CancelSupplementsButton.Name = "BotonCancelarSuplementos"
        Me.CancelSupplementsButton.Size = New System.Drawing.Size(142, 32)
        Me.CancelSupplementsButton.TabIndex = 24
        Me.CancelSupplementsButton.Text = "Cancelar"
        Me.CancelSupplementsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonAceptarSuplementos
        '
        Me.AcceptSupplementsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptSupplementsButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptSupplementsButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AcceptSupplementsButton.ConHover = True
        Me.AcceptSupplementsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptSupplementsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptSupplementsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptSupplementsButton.Image = Nothing
        Me.AcceptSupplementsButton.Location = New System.Drawing.Point(674, 15)
        Me.AcceptSupplementsButton.Name = "BotonAceptarSuplementos"
        Me.AcceptSupplementsButton.Size = New System.Drawing.Size(142, 32)
        Me.AcceptSupplementsButton.TabIndex = 25
        Me.AcceptSupplementsButton.Text = "Aceptar"
        Me.AcceptSupplementsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblVending
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 12.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance8.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.VendingLabel.Appearance = Appearance8
        Me.VendingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.VendingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.VendingLabel.Location = New System.Drawing.Point(665, 3)
        Me.VendingLabel.Name = "LblVending"
        Me.VendingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VendingLabel.Size = New System.Drawing.Size(356, 27)
        Me.VendingLabel.TabIndex = 476
        Me.VendingLabel.Text = "ARTÍCULO VENDIDO EN VENDING"
        Me.VendingLabel.Visible = False
        '
        'ContenedorArticulos
        '
        Me.ItemsContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ItemsContainer.BorderColor = System.Drawing.Color.Black
        Me.ItemsContainer.BorderRadius = 0
        Me.ItemsContainer.BorderSize = 2
        Me.ItemsContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ItemsContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.ItemsContainer.ColorDegradadoPLUs = False
        Me.ItemsContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.ItemsContainer.ImagenPluHeight = 60
        Me.ItemsContainer.ImagenPluWidth = 60
        Me.ItemsContainer.Location = New System.Drawing.Point(263, 416)
        Me.ItemsContainer.MargenHor = 5
        Me.ItemsContainer.MargenVer = 5
        Me.ItemsContainer.Margin = New System.Windows.Forms.Padding(2)
        Me.ItemsContainer.Multipagina = False
        Me.ItemsContainer.Name = "ContenedorArticulos"
        Me.ItemsContainer.Pagina = 0
        Me.ItemsContainer.PlusConSubtitulo = False
        Me.ItemsContainer.SeparacionMinimaHor = 3
        Me.ItemsContainer.SeparacionMinimaVer = 3
        Me.ItemsContainer.Size = New System.Drawing.Size(524, 283)
        Me.ItemsContainer.TabIndex = 0
        Me.ItemsContainer.TabStop = False
        Me.ItemsContainer.TamanyoBordePLUs = 1
        Me.ItemsContainer.Text = "ZContenedorPLUs1"
        Me.ItemsContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.ItemsContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'ContenedorDepartamentos
        '
        Me.DepartmentsContainer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DepartmentsContainer.BackColor = System.Drawing.Color.Teal
        Me.DepartmentsContainer.BackColorInterior = System.Drawing.Color.Teal
        Me.DepartmentsContainer.BorderColor = System.Drawing.Color.Black
        Me.DepartmentsContainer.BorderRadius = 0
        Me.DepartmentsContainer.BorderSize = 1
        Me.DepartmentsContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DepartmentsContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.DepartmentsContainer.ColorDegradadoPLUs = False
        Me.DepartmentsContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.DepartmentsContainer.ImagenPluHeight = 56
        Me.DepartmentsContainer.ImagenPluWidth = 56
        Me.DepartmentsContainer.Location = New System.Drawing.Point(3, 417)
        Me.DepartmentsContainer.MargenHor = 3
        Me.DepartmentsContainer.MargenVer = 3
        Me.DepartmentsContainer.Margin = New System.Windows.Forms.Padding(2)
        Me.DepartmentsContainer.Multipagina = False
        Me.DepartmentsContainer.Name = "ContenedorDepartamentos"
        Me.DepartmentsContainer.Pagina = 0
        Me.DepartmentsContainer.PlusConSubtitulo = False
        Me.DepartmentsContainer.SeparacionMinimaHor = 3
        Me.DepartmentsContainer.SeparacionMinimaVer = 3
        Me.DepartmentsContainer.Size = New System.Drawing.Size(257, 282)
        Me.DepartmentsContainer.TabIndex = 0
        Me.DepartmentsContainer.TabStop = False
        Me.DepartmentsContainer.TamanyoBordePLUs = 1
        Me.DepartmentsContainer.Text = "ZContenedorPLUs1"
        Me.DepartmentsContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.DepartmentsContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'FormEditorPacks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1022, 766)
        Me.ControlBox = False
        Me.Controls.Add(Me.VendingLabel)
        Me.Controls.Add(Me.SupplementsButtonsPanel)
        Me.Controls.Add(Me.ActivateSupplementsPanel)
        Me.Controls.Add(Me.CalculatorPanel)
        Me.Controls.Add(Me.GridPanel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.AcceptCancelPanel)
        Me.Controls.Add(Me.GroupButtonsPanel)
        Me.Controls.Add(Me.ItemsContainer)
        Me.Controls.Add(Me.DepartmentsContainer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormEditorPacks"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PacksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplementsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupButtonsPanel.ResumeLayout(False)
        Me.AcceptCancelPanel.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        Me.SupplementsGridPanel.ResumeLayout(False)
        CType(Me.SupplementsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatorPanel.ResumeLayout(False)
        Me.ActivateSupplementsPanel.ResumeLayout(False)
        Me.SupplementsButtonsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents ItemsContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents DepartmentsContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents CommandsData As CapaDatos.DsComandas
    Friend WithEvents PacksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SupplementsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcceptButton As CapaRecursos.BotonNaranja
    Friend WithEvents CancelButton As CapaRecursos.BotonNaranja
    Friend WithEvents CommandsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PackGroupButton6 As CapaRecursos.BotonNaranja
    Friend WithEvents PackGroupButton5 As CapaRecursos.BotonNaranja
    Friend WithEvents PackGroupButton4 As CapaRecursos.BotonNaranja
    Friend WithEvents PackGroupButton3 As CapaRecursos.BotonNaranja
    Friend WithEvents PackGroupButton2 As CapaRecursos.BotonNaranja
    Friend WithEvents PackGroupButton1 As CapaRecursos.BotonNaranja
    Friend WithEvents ClearLineButton As CapaRecursos.BotonNaranja
    Friend WithEvents LineUpButton As CapaRecursos.BotonNaranja
    Friend WithEvents LineDownButton As CapaRecursos.BotonNaranja
    Friend WithEvents LineBottomButton As CapaRecursos.BotonNaranja
    Friend WithEvents LineTopButton As CapaRecursos.BotonNaranja
    Friend WithEvents ClearAllButton As CapaRecursos.BotonNaranja
    Friend WithEvents MaxUnitsGroupLabel As System.Windows.Forms.Label
    Friend WithEvents PackPriceLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IncrementButton As CapaRecursos.BotonNaranja
    Friend WithEvents DecrementButton As CapaRecursos.BotonNaranja
    Friend WithEvents GroupButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents AcceptCancelPanel As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents CalculatorPanel As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SelectedUnitsLabel As System.Windows.Forms.Label
    Friend WithEvents PriceCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PackTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents UnitsCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PackUnitsLabel As System.Windows.Forms.Label
    Friend WithEvents ActivateSupplementsPanel As System.Windows.Forms.Panel
    Friend WithEvents SupplementsButton As CapaRecursos.BotonNaranja
    Friend WithEvents SupplementsGridPanel As System.Windows.Forms.Panel
    Friend WithEvents SupplementsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SupplementsTitleLabel As System.Windows.Forms.Label
    Friend WithEvents SupplementsButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents CancelSupplementsButton As CapaRecursos.BotonNaranja
    Friend WithEvents AcceptSupplementsButton As CapaRecursos.BotonNaranja
    Friend WithEvents VendingLabel As Infragistics.Win.Misc.UltraLabel
End Class
