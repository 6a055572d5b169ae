<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigGir
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim TellaNoEditorFechaFilter2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim TellaNoEditorFechaFilter1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Config_GIR_FormasPago", -1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FP_Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GrupoMedioPago")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Config_GIR_RestauranteID", -1)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RestauranteID")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_GIR_RestauranteID_Terminales_Config_GIR_RestauranteID")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_GIR_RestauranteID_Terminales_Config_GIR_RestauranteID", 0)
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoTerminal")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoVenta")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Config_GIR_TipoVenta", -1)
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoVenta")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Label7 As System.Windows.Forms.Label
        Dim LabelTellaNoEditorTellaNoEditorCodigoLetra As System.Windows.Forms.Label
        Dim LabelTellaNoEditorTexto2 As System.Windows.Forms.Label
        Dim LabelTellaNoEditorTexto1 As System.Windows.Forms.Label
        Dim LabelTellaNoEditorFecha1 As System.Windows.Forms.Label
        Dim LabelTellaNoEditorFecha2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim LabelHora As System.Windows.Forms.Label
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.HoraSegundoPlano = New CapaUtil.TellaNoEditorFecha
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsGirNET
        Me.EnvioSegundoPlano = New CapaUtil.TellaNoEditorCheck
        Me.lblFP_addAuto = New System.Windows.Forms.Label
        Me.Aplicacion = New CapaUtil.TellaNoEditorTextoShared
        Me.PrimerDiaEnvio = New CapaUtil.TellaNoEditorFecha
        Me.FormasPagoGrid = New CapaUtil.TellaNoGrid
        Me.FormasPagoSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RestauranteGrid = New CapaUtil.TellaNoGrid
        Me.RestauranteSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridTiposVenta = New CapaUtil.TellaNoGrid
        Me.TipoVentaSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Password = New CapaUtil.TellaNoEditorTexto
        Me.Usuario = New CapaUtil.TellaNoEditorTextoShared
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico
        Me.MainTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip
        Me.SeparatorItem = New System.Windows.Forms.ToolStripSeparator
        Me.PlantillaButton = New System.Windows.Forms.ToolStripButton
        Label7 = New System.Windows.Forms.Label
        LabelTellaNoEditorTellaNoEditorCodigoLetra = New System.Windows.Forms.Label
        LabelTellaNoEditorTexto2 = New System.Windows.Forms.Label
        LabelTellaNoEditorTexto1 = New System.Windows.Forms.Label
        LabelTellaNoEditorFecha1 = New System.Windows.Forms.Label
        LabelTellaNoEditorFecha2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        LabelHora = New System.Windows.Forms.Label
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.HoraSegundoPlano, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Aplicacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimerDiaEnvio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RestauranteGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RestauranteSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridTiposVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoVentaSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Password, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Usuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.BottomToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(926, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(18, 84)
        Label7.Name = "lblPassword"
        Label7.Size = New System.Drawing.Size(65, 15)
        Label7.TabIndex = 136
        Label7.Text = "Password"
        '
        'LabelTellaNoEditorTellaNoEditorCodigoLetra
        '
        LabelTellaNoEditorTellaNoEditorCodigoLetra.AutoSize = True
        LabelTellaNoEditorTellaNoEditorCodigoLetra.BackColor = System.Drawing.Color.Transparent
        LabelTellaNoEditorTellaNoEditorCodigoLetra.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTellaNoEditorTellaNoEditorCodigoLetra.Location = New System.Drawing.Point(18, 58)
        LabelTellaNoEditorTellaNoEditorCodigoLetra.Name = "lblUsuario"
        LabelTellaNoEditorTellaNoEditorCodigoLetra.Size = New System.Drawing.Size(51, 15)
        LabelTellaNoEditorTellaNoEditorCodigoLetra.TabIndex = 134
        LabelTellaNoEditorTellaNoEditorCodigoLetra.Text = "Usuario"
        '
        'LabelTellaNoEditorTexto2
        '
        LabelTellaNoEditorTexto2.AutoSize = True
        LabelTellaNoEditorTexto2.BackColor = System.Drawing.Color.Transparent
        LabelTellaNoEditorTexto2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTellaNoEditorTexto2.Location = New System.Drawing.Point(610, 7)
        LabelTellaNoEditorTexto2.Name = "lblTiposVenta"
        LabelTellaNoEditorTexto2.Size = New System.Drawing.Size(90, 15)
        LabelTellaNoEditorTexto2.TabIndex = 139
        LabelTellaNoEditorTexto2.Text = "Tipos de Venta"
        '
        'LabelTellaNoEditorTexto1
        '
        LabelTellaNoEditorTexto1.AutoSize = True
        LabelTellaNoEditorTexto1.BackColor = System.Drawing.Color.Transparent
        LabelTellaNoEditorTexto1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTellaNoEditorTexto1.Location = New System.Drawing.Point(10, 211)
        LabelTellaNoEditorTexto1.Name = "lblRestaurantes"
        LabelTellaNoEditorTexto1.Size = New System.Drawing.Size(84, 15)
        LabelTellaNoEditorTexto1.TabIndex = 141
        LabelTellaNoEditorTexto1.Text = "Restaurantes"
        '
        'LabelTellaNoEditorFecha1
        '
        LabelTellaNoEditorFecha1.AutoSize = True
        LabelTellaNoEditorFecha1.BackColor = System.Drawing.Color.Transparent
        LabelTellaNoEditorFecha1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTellaNoEditorFecha1.Location = New System.Drawing.Point(230, 7)
        LabelTellaNoEditorFecha1.Name = "lblFormasPago"
        LabelTellaNoEditorFecha1.Size = New System.Drawing.Size(98, 15)
        LabelTellaNoEditorFecha1.TabIndex = 143
        LabelTellaNoEditorFecha1.Text = "Formas de pago"
        '
        'LabelTellaNoEditorFecha2
        '
        LabelTellaNoEditorFecha2.AutoSize = True
        LabelTellaNoEditorFecha2.BackColor = System.Drawing.Color.Transparent
        LabelTellaNoEditorFecha2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTellaNoEditorFecha2.Location = New System.Drawing.Point(18, 112)
        LabelTellaNoEditorFecha2.Name = "lblPrimerDia"
        LabelTellaNoEditorFecha2.Size = New System.Drawing.Size(116, 15)
        LabelTellaNoEditorFecha2.TabIndex = 145
        LabelTellaNoEditorFecha2.Text = "Primer día de envío"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(18, 31)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(66, 15)
        Label1.TabIndex = 146
        Label1.Text = "Aplicación"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(LabelHora)
        Me.UltraTabPageControl3.Controls.Add(Me.HoraSegundoPlano)
        Me.UltraTabPageControl3.Controls.Add(Me.EnvioSegundoPlano)
        Me.UltraTabPageControl3.Controls.Add(Me.lblFP_addAuto)
        Me.UltraTabPageControl3.Controls.Add(Label1)
        Me.UltraTabPageControl3.Controls.Add(Me.Aplicacion)
        Me.UltraTabPageControl3.Controls.Add(LabelTellaNoEditorFecha2)
        Me.UltraTabPageControl3.Controls.Add(Me.PrimerDiaEnvio)
        Me.UltraTabPageControl3.Controls.Add(LabelTellaNoEditorFecha1)
        Me.UltraTabPageControl3.Controls.Add(Me.FormasPagoGrid)
        Me.UltraTabPageControl3.Controls.Add(LabelTellaNoEditorTexto1)
        Me.UltraTabPageControl3.Controls.Add(Me.RestauranteGrid)
        Me.UltraTabPageControl3.Controls.Add(LabelTellaNoEditorTexto2)
        Me.UltraTabPageControl3.Controls.Add(Me.GridTiposVenta)
        Me.UltraTabPageControl3.Controls.Add(Label7)
        Me.UltraTabPageControl3.Controls.Add(Me.Password)
        Me.UltraTabPageControl3.Controls.Add(LabelTellaNoEditorTellaNoEditorCodigoLetra)
        Me.UltraTabPageControl3.Controls.Add(Me.Usuario)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(895, 586)
        '
        'LabelHora
        '
        LabelHora.AutoSize = True
        LabelHora.BackColor = System.Drawing.Color.Transparent
        LabelHora.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelHora.Location = New System.Drawing.Point(18, 185)
        LabelHora.Name = "Label2"
        LabelHora.Size = New System.Drawing.Size(122, 15)
        LabelHora.TabIndex = 424
        LabelHora.Text = "Hora Segundo Plano"
        '
        'HoraSegundoPlano
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.HoraSegundoPlano.Appearance = Appearance1
        Me.HoraSegundoPlano.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "HoraSegundoPlano", True))
        Me.HoraSegundoPlano.DataFilter = TellaNoEditorFechaFilter2
        Me.HoraSegundoPlano.DateTime = New Date(2007, 3, 17, 0, 0, 0, 0)
        Me.HoraSegundoPlano.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraSegundoPlano.Location = New System.Drawing.Point(150, 181)
        Me.HoraSegundoPlano.Name = "HoraSegundoPlano"
        Me.HoraSegundoPlano.Size = New System.Drawing.Size(72, 22)
        Me.HoraSegundoPlano.TabIndex = 423
        Me.HoraSegundoPlano.Value = New Date(2007, 3, 17, 0, 0, 0, 0)
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_GIR"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsGirNET"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EnvioSegundoPlano
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.EnvioSegundoPlano.Appearance = Appearance2
        Me.EnvioSegundoPlano.BackColor = System.Drawing.Color.Transparent
        Me.EnvioSegundoPlano.BitAsociado = 0
        Me.EnvioSegundoPlano.BloquearEdicion = False
        Me.EnvioSegundoPlano.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EnvioSegundoPlano.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "EnvioSegundoPlano", True))
        Me.EnvioSegundoPlano.Location = New System.Drawing.Point(18, 158)
        Me.EnvioSegundoPlano.Name = "EnvioSegundoPlano"
        Me.EnvioSegundoPlano.Size = New System.Drawing.Size(180, 19)
        Me.EnvioSegundoPlano.TabIndex = 422
        Me.EnvioSegundoPlano.Text = "Envío Segundo Plano"
        '
        'lblFP_addAuto
        '
        Me.lblFP_addAuto.AutoSize = True
        Me.lblFP_addAuto.BackColor = System.Drawing.Color.Maroon
        Me.lblFP_addAuto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFP_addAuto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblFP_addAuto.Location = New System.Drawing.Point(230, 208)
        Me.lblFP_addAuto.Name = "lblFP_addAuto"
        Me.lblFP_addAuto.Size = New System.Drawing.Size(455, 15)
        Me.lblFP_addAuto.TabIndex = 148
        Me.lblFP_addAuto.Text = "Hay Formas de Pago añadidas automáticamente. Recuerde grabar los cambios"
        Me.lblFP_addAuto.Visible = False
        '
        'Aplicacion
        '
        Me.Aplicacion.DataBindings.Add(New System.Windows.Forms.Binding("ValueShared", Me.ConfigBindingSource, "Usuario", True))
        Me.Aplicacion.Location = New System.Drawing.Point(112, 28)
        Me.Aplicacion.Name = "Aplicacion"
        Me.Aplicacion.Size = New System.Drawing.Size(110, 22)
        Me.Aplicacion.TabIndex = 147
        Me.Aplicacion.ValueSharedIndex = 1
        '
        'PrimerDiaEnvio
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.PrimerDiaEnvio.Appearance = Appearance3
        Me.PrimerDiaEnvio.DataBindings.Add(New System.Windows.Forms.Binding("DateTime", Me.ConfigBindingSource, "PrimerDia", True))
        Me.PrimerDiaEnvio.DataFilter = TellaNoEditorFechaFilter1
        Me.PrimerDiaEnvio.Location = New System.Drawing.Point(21, 130)
        Me.PrimerDiaEnvio.Name = "PrimerDiaEnvio"
        Me.PrimerDiaEnvio.Size = New System.Drawing.Size(113, 22)
        Me.PrimerDiaEnvio.TabIndex = 144
        '
        'FormasPagoGrid
        '
        Me.FormasPagoGrid.ArribaAbajo = False
        Me.FormasPagoGrid.AsignarLayoutEdicion = True
        Me.FormasPagoGrid.AsignarLayoutLectura = False
        Me.FormasPagoGrid.BloquearEdicion = False
        Me.FormasPagoGrid.DataSource = Me.FormasPagoSource
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FormasPagoGrid.DisplayLayout.Appearance = Appearance4
        UltraGridColumn3.Header.VisiblePosition = 0
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridColumn17.Header.VisiblePosition = 4
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn3, UltraGridColumn4, UltraGridColumn1, UltraGridColumn2, UltraGridColumn17})
        Me.FormasPagoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.FormasPagoGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.FormasPagoGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.FormasPagoGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.FormasPagoGrid.DisplayLayout.Override.FixedRowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.FormasPagoGrid.DisplayLayout.Override.HeaderAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.FormasPagoGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FormasPagoGrid.DisplayLayout.Override.RowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FormasPagoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Appearance19.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook1.Appearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance21
        Me.FormasPagoGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.FormasPagoGrid.Location = New System.Drawing.Point(231, 27)
        Me.FormasPagoGrid.Name = "GridFormasPago"
        Me.FormasPagoGrid.Size = New System.Drawing.Size(360, 178)
        Me.FormasPagoGrid.TabIndex = 142
        '
        'FormasPagoSource
        '
        Me.FormasPagoSource.DataMember = "Config_GIR_FormasPago"
        Me.FormasPagoSource.DataSource = Me.ConfigDataSet
        '
        'RestauranteGrid
        '
        Me.RestauranteGrid.ArribaAbajo = False
        Me.RestauranteGrid.AsignarLayoutEdicion = True
        Me.RestauranteGrid.AsignarLayoutLectura = False
        Me.RestauranteGrid.BloquearEdicion = False
        Me.RestauranteGrid.DataSource = Me.RestauranteSource
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RestauranteGrid.DisplayLayout.Appearance = Appearance22
        UltraGridColumn21.Header.VisiblePosition = 0
        UltraGridColumn22.Header.VisiblePosition = 1
        UltraGridColumn23.Header.VisiblePosition = 2
        UltraGridColumn24.Header.VisiblePosition = 3
        UltraGridColumn25.Header.VisiblePosition = 4
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25})
        UltraGridColumn26.Header.VisiblePosition = 0
        UltraGridColumn27.Header.VisiblePosition = 1
        UltraGridColumn28.Header.VisiblePosition = 2
        UltraGridColumn29.Header.VisiblePosition = 3
        UltraGridColumn30.Header.VisiblePosition = 4
        UltraGridColumn31.Header.VisiblePosition = 5
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31})
        Me.RestauranteGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.RestauranteGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.RestauranteGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.RestauranteGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.RestauranteGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.RestauranteGrid.DisplayLayout.Override.FixedRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.RestauranteGrid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.RestauranteGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RestauranteGrid.DisplayLayout.Override.RowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RestauranteGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance16
        Appearance17.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook2.Appearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance18
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance31
        Me.RestauranteGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.RestauranteGrid.Location = New System.Drawing.Point(12, 227)
        Me.RestauranteGrid.Name = "GridRestauranteID"
        Me.RestauranteGrid.Size = New System.Drawing.Size(867, 349)
        Me.RestauranteGrid.TabIndex = 140
        '
        'RestauranteSource
        '
        Me.RestauranteSource.DataMember = "Config_GIR_RestauranteID"
        Me.RestauranteSource.DataSource = Me.ConfigDataSet
        '
        'GridTiposVenta
        '
        Me.GridTiposVenta.ArribaAbajo = False
        Me.GridTiposVenta.AsignarLayoutEdicion = True
        Me.GridTiposVenta.AsignarLayoutLectura = False
        Me.GridTiposVenta.BloquearEdicion = False
        Me.GridTiposVenta.DataSource = Me.TipoVentaSource
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridTiposVenta.DisplayLayout.Appearance = Appearance32
        UltraGridColumn32.Header.VisiblePosition = 0
        UltraGridColumn33.Header.VisiblePosition = 1
        UltraGridColumn34.Header.VisiblePosition = 2
        UltraGridColumn35.Header.VisiblePosition = 3
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35})
        Me.GridTiposVenta.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.GridTiposVenta.DisplayLayout.MaxColScrollRegions = 1
        Me.GridTiposVenta.DisplayLayout.MaxRowScrollRegions = 1
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance25.ForeColor = System.Drawing.Color.Black
        Me.GridTiposVenta.DisplayLayout.Override.ActiveRowAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.White
        Appearance26.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.GridTiposVenta.DisplayLayout.Override.FixedRowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.White
        Appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance27.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.GridTiposVenta.DisplayLayout.Override.HeaderAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridTiposVenta.DisplayLayout.Override.RowAlternateAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridTiposVenta.DisplayLayout.Override.RowAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridTiposVenta.DisplayLayout.Override.RowSelectorAppearance = Appearance30
        Appearance37.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook3.Appearance = Appearance37
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook3.ThumbAppearance = Appearance38
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook3.TrackAppearance = Appearance39
        Me.GridTiposVenta.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.GridTiposVenta.Location = New System.Drawing.Point(610, 27)
        Me.GridTiposVenta.Name = "GridTiposVenta"
        Me.GridTiposVenta.Size = New System.Drawing.Size(269, 178)
        Me.GridTiposVenta.TabIndex = 138
        '
        'TipoVentaSource
        '
        Me.TipoVentaSource.DataMember = "Config_GIR_TipoVenta"
        Me.TipoVentaSource.DataSource = Me.ConfigDataSet
        '
        'Password
        '
        Me.Password.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Password", True))
        Me.Password.Location = New System.Drawing.Point(112, 82)
        Me.Password.Name = "Password"
        Me.Password.Size = New System.Drawing.Size(110, 22)
        Me.Password.TabIndex = 137
        '
        'Usuario
        '
        Me.Usuario.DataBindings.Add(New System.Windows.Forms.Binding("ValueShared", Me.ConfigBindingSource, "Usuario", True))
        Me.Usuario.Location = New System.Drawing.Point(112, 55)
        Me.Usuario.Name = "Usuario"
        Me.Usuario.Size = New System.Drawing.Size(110, 22)
        Me.Usuario.TabIndex = 135
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(28, -4)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(46, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 75
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        Me.CodigoTellaNoEditorNumerico.Visible = False
        '
        'MainTabs
        '
        Appearance33.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance33
        Me.MainTabs.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance40.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance40.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance40.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance40.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance40.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabs.Appearance = Appearance40
        Appearance41.BackColor = System.Drawing.Color.White
        Appearance41.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance41.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance41.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance41.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance41.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabs.ClientAreaAppearance = Appearance41
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabs.Location = New System.Drawing.Point(19, 48)
        Me.MainTabs.Name = "UltraTabControl2"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.MainTabs.Size = New System.Drawing.Size(899, 612)
        Me.MainTabs.TabIndex = 35
        Appearance42.BackColor = System.Drawing.Color.White
        UltraTab1.ActiveAppearance = Appearance42
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Parámetros de Configuración"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(895, 586)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SeparatorItem, Me.PlantillaButton})
        Me.BottomToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 675)
        Me.BottomToolStrip.Name = "tsInferior"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(926, 29)
        Me.BottomToolStrip.TabIndex = 388
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'SeparatorItem
        '
        Me.SeparatorItem.Name = "ToolStripSeparatorA"
        Me.SeparatorItem.Size = New System.Drawing.Size(6, 23)
        '
        'PlantillaButton
        '
        Me.PlantillaButton.Image = My.Resources.Resources.Image16
        Me.PlantillaButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PlantillaButton.Name = "PlantillaProductMix"
        Me.PlantillaButton.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.PlantillaButton.Size = New System.Drawing.Size(137, 26)
        Me.PlantillaButton.Text = "Plantilla Product Mix"
        '
        'FormConfigGir
        '
        Me.ClientSize = New System.Drawing.Size(926, 704)
        Me.Name = "FormConfigGIRNET"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.HoraSegundoPlano, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Aplicacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimerDiaEnvio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RestauranteGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RestauranteSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridTiposVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoVentaSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Password, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Usuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsGirNET
    Friend WithEvents Password As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Aplicacion As CapaUtil.TellaNoEditorTextoShared
    Friend WithEvents Usuario As CapaUtil.TellaNoEditorTextoShared
    Friend WithEvents RestauranteGrid As CapaUtil.TellaNoGrid
    Friend WithEvents GridTiposVenta As CapaUtil.TellaNoGrid
    Friend WithEvents FormasPagoGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PrimerDiaEnvio As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FormasPagoSource As System.Windows.Forms.BindingSource
    Friend WithEvents RestauranteSource As System.Windows.Forms.BindingSource
    Friend WithEvents TipoVentaSource As System.Windows.Forms.BindingSource
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents SeparatorItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PlantillaButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblFP_addAuto As System.Windows.Forms.Label
    Friend WithEvents EnvioSegundoPlano As CapaUtil.TellaNoEditorCheck
    Friend WithEvents HoraSegundoPlano As CapaUtil.TellaNoEditorFecha

End Class
