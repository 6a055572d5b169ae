<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PedidosProgramadosForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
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
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Pedido")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.SalesRepMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.Nombre_Representante = New CapaUtil.TellaNoLabelAsociado()
        Me.OrderHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProgrammedOrdersDataSet = New CapaDatos_Gestion.DsPedidosProgramados()
        Me.RepresentanteLabel = New System.Windows.Forms.Label()
        Me.Todos_Los_Dias = New CapaUtil.TellaNoEditorCheck()
        Me.Domingo = New CapaUtil.TellaNoEditorCheck()
        Me.Sabado = New CapaUtil.TellaNoEditorCheck()
        Me.Viernes = New CapaUtil.TellaNoEditorCheck()
        Me.Jueves = New CapaUtil.TellaNoEditorCheck()
        Me.Miercoles = New CapaUtil.TellaNoEditorCheck()
        Me.Martes = New CapaUtil.TellaNoEditorCheck()
        Me.Lunes = New CapaUtil.TellaNoEditorCheck()
        Me.Pedido_Desactivado = New CapaUtil.TellaNoEditorCheck()
        Me.Provincia_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Poblacion_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.CP_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion2_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion1_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Nombre_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Codigo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Num_Pedido = New CapaUtil.TellaNoEditorNumerico()
        Me.Serie = New CapaUtil.TellaNoLabelFormat()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.ClientMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.ClientSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.PaymentMethodLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.PaymentMethodMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.PaymentMethodCaptionLabel = New System.Windows.Forms.Label()
        Me.Codigo_ClienteLabel = New System.Windows.Forms.Label()
        Me.Num_AlbaranLabel = New System.Windows.Forms.Label()
        Me.SeriesCaptionLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.EMail_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Provincia_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Poblacion_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.CP_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion2_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion1_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Nombre_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Delegacion = New CapaUtil.TellaNoEditorNumerico()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.BuscarDelegacion = New CapaUtil.TellaNoBotonClick()
        Me.DelegacionLabel = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DelegationAddressLabel = New System.Windows.Forms.Label()
        Me.TotalsPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TotalsPageOrderTotal = New CapaUtil.TellaNoLabelFormat()
        Me.TotalsPageSurchargeTotal = New CapaUtil.TellaNoLabelFormat()
        Me.TotalsPageTaxTotal = New CapaUtil.TellaNoLabelFormat()
        Me.TotalsPageBaseTotal = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Rec5 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Rec4 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Rec3 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Rec2 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Rec1 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Rec5 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Rec4 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Rec3 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Rec2 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Rec1 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Iva5 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Iva4 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Iva3 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Iva2 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Iva1 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Iva5 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Iva4 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Iva3 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Iva2 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Iva1 = New CapaUtil.TellaNoLabelFormat()
        Me.Base5 = New CapaUtil.TellaNoLabelFormat()
        Me.Base4 = New CapaUtil.TellaNoLabelFormat()
        Me.Base3 = New CapaUtil.TellaNoLabelFormat()
        Me.Base2 = New CapaUtil.TellaNoLabelFormat()
        Me.Base1 = New CapaUtil.TellaNoLabelFormat()
        Me.TotalOrderCaptionLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TotalTaxCaptionLabel = New System.Windows.Forms.Label()
        Me.TotalBaseCaptionLabel = New System.Windows.Forms.Label()
        Me.SurchargeAmountCaptionLabel = New System.Windows.Forms.Label()
        Me.TaxAmountCaptionLabel = New System.Windows.Forms.Label()
        Me.SurchargePercentCaptionLabel = New System.Windows.Forms.Label()
        Me.TaxPercentCaptionLabel = New System.Windows.Forms.Label()
        Me.BaseCaptionLabel = New System.Windows.Forms.Label()
        Me.ProgrammedOrderPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Total_Pedido = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Rec = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Ivas = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Bases = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.OrderLinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailTabControl = New CapaUtil.TellaNoPestanya()
        Me.DetailSharedPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GeneralTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ActionToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.PrintOrderButton = New System.Windows.Forms.ToolStripButton()
        Me.TransferToDeliveryNoteButton = New System.Windows.Forms.ToolStripButton()
        Me.TransferToManufacturingButton = New System.Windows.Forms.ToolStripButton()
        Me.UpdatePricesButton = New System.Windows.Forms.ToolStripButton()
        Me.BuscarRepresentante = New CapaUtil.TellaNoBotonBuscador()
        Me.Representante = New CapaUtil.TellaNoEditorNumerico()
        Me.Forma_Pago = New CapaUtil.TellaNoEditorNumerico()
        Me.PaymentMethodSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        ' OrderHeaderBindingSource is not initialised in two steps: Mono builds a source's list only outside
        ' BeginInit/EndInit, and OrderLinesBindingSource needs its relation at once.
        CType(Me.ProgrammedOrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Pedido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.Delegacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TotalsPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ProgrammedOrderPage.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderLinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailTabControl.SuspendLayout()
        CType(Me.GeneralTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GeneralTabControl.SuspendLayout()
        Me.ActionToolStrip.SuspendLayout()
        CType(Me.Representante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ActionToolStrip)
        Me.PanelPpal.Controls.Add(Me.GeneralTabControl)
        Me.PanelPpal.Controls.Add(Me.Label5)
        Me.PanelPpal.Size = New System.Drawing.Size(904, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label5, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GeneralTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionToolStrip, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.PaymentMethodSearchButton)
        Me.UltraTabPageControl3.Controls.Add(Me.Forma_Pago)
        Me.UltraTabPageControl3.Controls.Add(Me.Representante)
        Me.UltraTabPageControl3.Controls.Add(Me.BuscarRepresentante)
        Me.UltraTabPageControl3.Controls.Add(Me.SalesRepMaintenanceButton)
        Me.UltraTabPageControl3.Controls.Add(Me.Nombre_Representante)
        Me.UltraTabPageControl3.Controls.Add(Me.RepresentanteLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Todos_Los_Dias)
        Me.UltraTabPageControl3.Controls.Add(Me.Domingo)
        Me.UltraTabPageControl3.Controls.Add(Me.Sabado)
        Me.UltraTabPageControl3.Controls.Add(Me.Viernes)
        Me.UltraTabPageControl3.Controls.Add(Me.Jueves)
        Me.UltraTabPageControl3.Controls.Add(Me.Miercoles)
        Me.UltraTabPageControl3.Controls.Add(Me.Martes)
        Me.UltraTabPageControl3.Controls.Add(Me.Lunes)
        Me.UltraTabPageControl3.Controls.Add(Me.Pedido_Desactivado)
        Me.UltraTabPageControl3.Controls.Add(Me.Provincia_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Poblacion_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.CP_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Direccion2_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Direccion1_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Nombre_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Codigo_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Num_Pedido)
        Me.UltraTabPageControl3.Controls.Add(Me.Serie)
        Me.UltraTabPageControl3.Controls.Add(Me.BuscarSerie)
        Me.UltraTabPageControl3.Controls.Add(Me.ClientMaintenanceButton)
        Me.UltraTabPageControl3.Controls.Add(Me.ClientSearchButton)
        Me.UltraTabPageControl3.Controls.Add(Me.PaymentMethodLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.PaymentMethodMaintenanceButton)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoBuscar)
        Me.UltraTabPageControl3.Controls.Add(Me.PaymentMethodCaptionLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Codigo_ClienteLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Num_AlbaranLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.SeriesCaptionLabel)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(882, 225)
        '
        'SalesRepMaintenanceButton
        '
        Me.SalesRepMaintenanceButton.CausesValidation = False
        Me.SalesRepMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.SalesRepMaintenanceButton.Cfg02_FormMto = Nothing
        Me.SalesRepMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesRepMaintenanceButton.Location = New System.Drawing.Point(191, 52)
        Me.SalesRepMaintenanceButton.Name = "MtoRep"
        Me.SalesRepMaintenanceButton.Size = New System.Drawing.Size(35, 20)
        Me.SalesRepMaintenanceButton.TabIndex = 472
        Me.SalesRepMaintenanceButton.TabStop = False
        Me.SalesRepMaintenanceButton.Text = ">>"
        Me.SalesRepMaintenanceButton.UseVisualStyleBackColor = True
        '
        'Nombre_Representante
        '
        Me.Nombre_Representante.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Nombre_Representante.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nombre_Representante.Cfg01_ControlEnlace = Nothing
        Me.Nombre_Representante.cfg02_TablaLectura = Nothing
        Me.Nombre_Representante.cfg03_ColumnaLectura = Nothing
        Me.Nombre_Representante.cfg04_ColumnaMostrar = Nothing
        Me.Nombre_Representante.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "Nombre_Representante", True))
        Me.Nombre_Representante.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Representante.Location = New System.Drawing.Point(79, 79)
        Me.Nombre_Representante.Name = "Nombre_Representante"
        Me.Nombre_Representante.Size = New System.Drawing.Size(348, 20)
        Me.Nombre_Representante.TabIndex = 471
        Me.Nombre_Representante.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nombre_Representante.UseMnemonic = False
        '
        'OrderHeaderBindingSource
        '
        Me.OrderHeaderBindingSource.DataMember = "PedidosProgramadosVenta_Cabecera"
        Me.OrderHeaderBindingSource.DataSource = Me.ProgrammedOrdersDataSet
        '
        'ProgrammedOrdersDataSet
        '
        Me.ProgrammedOrdersDataSet.DataSetName = "DsPedidosProgramados"
        Me.ProgrammedOrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepresentanteLabel
        '
        Me.RepresentanteLabel.AutoSize = True
        Me.RepresentanteLabel.Location = New System.Drawing.Point(9, 54)
        Me.RepresentanteLabel.Name = "RepresentanteLabel"
        Me.RepresentanteLabel.Size = New System.Drawing.Size(69, 15)
        Me.RepresentanteLabel.TabIndex = 469
        Me.RepresentanteLabel.Text = "Represent."
        '
        'Todos_Los_Dias
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Todos_Los_Dias.Appearance = Appearance1
        Me.Todos_Los_Dias.BackColor = System.Drawing.Color.Transparent
        Me.Todos_Los_Dias.BitAsociado = 0
        Me.Todos_Los_Dias.BloquearEdicion = False
        Me.Todos_Los_Dias.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.OrderHeaderBindingSource, "Todos_Los_Dias", True))
        Me.Todos_Los_Dias.Location = New System.Drawing.Point(129, 187)
        Me.Todos_Los_Dias.Name = "Todos_Los_Dias"
        Me.Todos_Los_Dias.Size = New System.Drawing.Size(126, 20)
        Me.Todos_Los_Dias.TabIndex = 469
        Me.Todos_Los_Dias.Text = "Todos los Días"
        '
        'Domingo
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Domingo.Appearance = Appearance2
        Me.Domingo.BackColor = System.Drawing.Color.Transparent
        Me.Domingo.BitAsociado = 0
        Me.Domingo.BloquearEdicion = False
        Me.Domingo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.OrderHeaderBindingSource, "Domingo", True))
        Me.Domingo.Location = New System.Drawing.Point(129, 161)
        Me.Domingo.Name = "Domingo"
        Me.Domingo.Size = New System.Drawing.Size(126, 20)
        Me.Domingo.TabIndex = 468
        Me.Domingo.Text = "Domingo"
        '
        'Sabado
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Sabado.Appearance = Appearance3
        Me.Sabado.BackColor = System.Drawing.Color.Transparent
        Me.Sabado.BitAsociado = 0
        Me.Sabado.BloquearEdicion = False
        Me.Sabado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.OrderHeaderBindingSource, "Sabado", True))
        Me.Sabado.Location = New System.Drawing.Point(129, 136)
        Me.Sabado.Name = "Sabado"
        Me.Sabado.Size = New System.Drawing.Size(126, 20)
        Me.Sabado.TabIndex = 467
        Me.Sabado.Text = "Sábado"
        '
        'Viernes
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Viernes.Appearance = Appearance4
        Me.Viernes.BackColor = System.Drawing.Color.Transparent
        Me.Viernes.BitAsociado = 0
        Me.Viernes.BloquearEdicion = False
        Me.Viernes.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.OrderHeaderBindingSource, "Viernes", True))
        Me.Viernes.Location = New System.Drawing.Point(129, 110)
        Me.Viernes.Name = "Viernes"
        Me.Viernes.Size = New System.Drawing.Size(126, 20)
        Me.Viernes.TabIndex = 466
        Me.Viernes.Text = "Viernes"
        '
        'Jueves
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Jueves.Appearance = Appearance5
        Me.Jueves.BackColor = System.Drawing.Color.Transparent
        Me.Jueves.BitAsociado = 0
        Me.Jueves.BloquearEdicion = False
        Me.Jueves.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.OrderHeaderBindingSource, "Jueves", True))
        Me.Jueves.Location = New System.Drawing.Point(12, 187)
        Me.Jueves.Name = "Jueves"
        Me.Jueves.Size = New System.Drawing.Size(105, 20)
        Me.Jueves.TabIndex = 465
        Me.Jueves.Text = "Jueves"
        '
        'Miercoles
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Miercoles.Appearance = Appearance6
        Me.Miercoles.BackColor = System.Drawing.Color.Transparent
        Me.Miercoles.BitAsociado = 0
        Me.Miercoles.BloquearEdicion = False
        Me.Miercoles.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.OrderHeaderBindingSource, "Miercoles", True))
        Me.Miercoles.Location = New System.Drawing.Point(12, 161)
        Me.Miercoles.Name = "Miercoles"
        Me.Miercoles.Size = New System.Drawing.Size(105, 20)
        Me.Miercoles.TabIndex = 464
        Me.Miercoles.Text = "Miércoles"
        '
        'Martes
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Martes.Appearance = Appearance7
        Me.Martes.BackColor = System.Drawing.Color.Transparent
        Me.Martes.BitAsociado = 0
        Me.Martes.BloquearEdicion = False
        Me.Martes.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.OrderHeaderBindingSource, "Martes", True))
        Me.Martes.Location = New System.Drawing.Point(12, 135)
        Me.Martes.Name = "Martes"
        Me.Martes.Size = New System.Drawing.Size(105, 20)
        Me.Martes.TabIndex = 463
        Me.Martes.Text = "Martes"
        '
        'Lunes
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Lunes.Appearance = Appearance8
        Me.Lunes.BackColor = System.Drawing.Color.Transparent
        Me.Lunes.BitAsociado = 0
        Me.Lunes.BloquearEdicion = False
        Me.Lunes.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.OrderHeaderBindingSource, "Lunes", True))
        Me.Lunes.Location = New System.Drawing.Point(12, 110)
        Me.Lunes.Name = "Lunes"
        Me.Lunes.Size = New System.Drawing.Size(105, 20)
        Me.Lunes.TabIndex = 462
        Me.Lunes.Text = "Lunes"
        '
        'Pedido_Desactivado
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Pedido_Desactivado.Appearance = Appearance9
        Me.Pedido_Desactivado.BackColor = System.Drawing.Color.Transparent
        Me.Pedido_Desactivado.BitAsociado = 0
        Me.Pedido_Desactivado.BloquearEdicion = False
        Me.Pedido_Desactivado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.OrderHeaderBindingSource, "Pedido_Desactivado", True))
        Me.Pedido_Desactivado.Location = New System.Drawing.Point(291, 187)
        Me.Pedido_Desactivado.Name = "Pedido_Desactivado"
        Me.Pedido_Desactivado.Size = New System.Drawing.Size(159, 20)
        Me.Pedido_Desactivado.TabIndex = 460
        Me.Pedido_Desactivado.Text = "Pedido Desactivado"
        '
        'Provincia_Cliente
        '
        Me.Provincia_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Provincia_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Provincia_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Provincia_Cliente.cfg02_TablaLectura = Nothing
        Me.Provincia_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Provincia_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Provincia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "Provincia_Cliente", True))
        Me.Provincia_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Provincia_Cliente.Location = New System.Drawing.Point(480, 158)
        Me.Provincia_Cliente.Name = "Provincia_Cliente"
        Me.Provincia_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Provincia_Cliente.TabIndex = 458
        Me.Provincia_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Provincia_Cliente.UseMnemonic = False
        '
        'Poblacion_Cliente
        '
        Me.Poblacion_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Poblacion_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Poblacion_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Poblacion_Cliente.cfg02_TablaLectura = Nothing
        Me.Poblacion_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Poblacion_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Poblacion_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "Poblacion_Cliente", True))
        Me.Poblacion_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_Cliente.Location = New System.Drawing.Point(594, 132)
        Me.Poblacion_Cliente.Name = "Poblacion_Cliente"
        Me.Poblacion_Cliente.Size = New System.Drawing.Size(271, 20)
        Me.Poblacion_Cliente.TabIndex = 457
        Me.Poblacion_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Poblacion_Cliente.UseMnemonic = False
        '
        'CP_Cliente
        '
        Me.CP_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CP_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CP_Cliente.Cfg01_ControlEnlace = Nothing
        Me.CP_Cliente.cfg02_TablaLectura = Nothing
        Me.CP_Cliente.cfg03_ColumnaLectura = Nothing
        Me.CP_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.CP_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "CP_Cliente", True))
        Me.CP_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CP_Cliente.Location = New System.Drawing.Point(480, 132)
        Me.CP_Cliente.Name = "CP_Cliente"
        Me.CP_Cliente.Size = New System.Drawing.Size(108, 20)
        Me.CP_Cliente.TabIndex = 456
        Me.CP_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CP_Cliente.UseMnemonic = False
        '
        'Direccion2_Cliente
        '
        Me.Direccion2_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Direccion2_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Direccion2_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Direccion2_Cliente.cfg02_TablaLectura = Nothing
        Me.Direccion2_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Direccion2_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Direccion2_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "Direccion2_Cliente", True))
        Me.Direccion2_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion2_Cliente.Location = New System.Drawing.Point(480, 105)
        Me.Direccion2_Cliente.Name = "Direccion2_Cliente"
        Me.Direccion2_Cliente.Size = New System.Drawing.Size(385, 21)
        Me.Direccion2_Cliente.TabIndex = 455
        Me.Direccion2_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Direccion2_Cliente.UseMnemonic = False
        '
        'Direccion1_Cliente
        '
        Me.Direccion1_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Direccion1_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Direccion1_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Direccion1_Cliente.cfg02_TablaLectura = Nothing
        Me.Direccion1_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Direccion1_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Direccion1_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "Direccion1_Cliente", True))
        Me.Direccion1_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion1_Cliente.Location = New System.Drawing.Point(480, 78)
        Me.Direccion1_Cliente.Name = "Direccion1_Cliente"
        Me.Direccion1_Cliente.Size = New System.Drawing.Size(385, 21)
        Me.Direccion1_Cliente.TabIndex = 454
        Me.Direccion1_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Direccion1_Cliente.UseMnemonic = False
        '
        'Nombre_Cliente
        '
        Me.Nombre_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Nombre_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nombre_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Nombre_Cliente.cfg02_TablaLectura = Nothing
        Me.Nombre_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Nombre_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Nombre_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "Nombre_Cliente", True))
        Me.Nombre_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Cliente.Location = New System.Drawing.Point(480, 51)
        Me.Nombre_Cliente.Name = "Nombre_Cliente"
        Me.Nombre_Cliente.Size = New System.Drawing.Size(385, 21)
        Me.Nombre_Cliente.TabIndex = 453
        Me.Nombre_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nombre_Cliente.UseMnemonic = False
        '
        'Codigo_Cliente
        '
        Me.Codigo_Cliente.AutoSize = False
        Me.Codigo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Codigo_Cliente", True))
        Me.Codigo_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo_Cliente.Location = New System.Drawing.Point(480, 16)
        Me.Codigo_Cliente.Name = "Codigo_Cliente"
        Me.Codigo_Cliente.Size = New System.Drawing.Size(67, 21)
        Me.Codigo_Cliente.TabIndex = 452
        Me.Codigo_Cliente.Value = Nothing
        '
        'Num_Pedido
        '
        Me.Num_Pedido.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Num_Pedido", True))
        Me.Num_Pedido.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Num_Pedido.Location = New System.Drawing.Point(261, 16)
        Me.Num_Pedido.Name = "Num_Pedido"
        Me.Num_Pedido.Size = New System.Drawing.Size(65, 21)
        Me.Num_Pedido.TabIndex = 451
        Me.Num_Pedido.Value = Nothing
        '
        'Serie
        '
        Me.Serie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Serie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serie.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Serie", True))
        Me.Serie.Location = New System.Drawing.Point(79, 16)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(65, 21)
        Me.Serie.TabIndex = 450
        Me.Serie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Serie.Value = Nothing
        Me.Serie.VerFechaLimite = New Date(0)
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(150, 16)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(35, 21)
        Me.BuscarSerie.TabIndex = 429
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.UseVisualStyleBackColor = True
        '
        'ClientMaintenanceButton
        '
        Me.ClientMaintenanceButton.CausesValidation = False
        Me.ClientMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.ClientMaintenanceButton.Cfg02_FormMto = Nothing
        Me.ClientMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientMaintenanceButton.Location = New System.Drawing.Point(594, 16)
        Me.ClientMaintenanceButton.Name = "MtoCliente"
        Me.ClientMaintenanceButton.Size = New System.Drawing.Size(35, 21)
        Me.ClientMaintenanceButton.TabIndex = 427
        Me.ClientMaintenanceButton.TabStop = False
        Me.ClientMaintenanceButton.Text = ">>"
        Me.ClientMaintenanceButton.UseVisualStyleBackColor = True
        '
        'ClientSearchButton
        '
        Me.ClientSearchButton.CausesValidation = False
        Me.ClientSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ClientSearchButton.Cfg02_TablaSQL = Nothing
        Me.ClientSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ClientSearchButton.Cfg04_WhereSQL = ""
        Me.ClientSearchButton.Cfg05_OrderBySQL = ""
        Me.ClientSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ClientSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSearchButton.Location = New System.Drawing.Point(553, 16)
        Me.ClientSearchButton.Name = "BuscarCliente"
        Me.ClientSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.ClientSearchButton.TabIndex = 418
        Me.ClientSearchButton.TabStop = False
        Me.ClientSearchButton.Text = "..."
        Me.ClientSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClientSearchButton.UseVisualStyleBackColor = True
        '
        'PaymentMethodLabel
        '
        Me.PaymentMethodLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodLabel.Cfg01_ControlEnlace = Nothing
        Me.PaymentMethodLabel.cfg02_TablaLectura = Nothing
        Me.PaymentMethodLabel.cfg03_ColumnaLectura = Nothing
        Me.PaymentMethodLabel.cfg04_ColumnaMostrar = Nothing
        Me.PaymentMethodLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PaymentMethodLabel.Location = New System.Drawing.Point(698, 187)
        Me.PaymentMethodLabel.Name = "LblFP"
        Me.PaymentMethodLabel.Size = New System.Drawing.Size(167, 20)
        Me.PaymentMethodLabel.TabIndex = 417
        Me.PaymentMethodLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentMethodLabel.UseMnemonic = False
        '
        'PaymentMethodMaintenanceButton
        '
        Me.PaymentMethodMaintenanceButton.CausesValidation = False
        Me.PaymentMethodMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.PaymentMethodMaintenanceButton.Cfg02_FormMto = Nothing
        Me.PaymentMethodMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodMaintenanceButton.Location = New System.Drawing.Point(658, 188)
        Me.PaymentMethodMaintenanceButton.Name = "MtoFP"
        Me.PaymentMethodMaintenanceButton.Size = New System.Drawing.Size(35, 20)
        Me.PaymentMethodMaintenanceButton.TabIndex = 415
        Me.PaymentMethodMaintenanceButton.TabStop = False
        Me.PaymentMethodMaintenanceButton.Text = ">>"
        Me.PaymentMethodMaintenanceButton.UseVisualStyleBackColor = True
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(332, 16)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 21)
        Me.CodigoBuscar.TabIndex = 411
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'PaymentMethodCaptionLabel
        '
        Me.PaymentMethodCaptionLabel.AutoSize = True
        Me.PaymentMethodCaptionLabel.Location = New System.Drawing.Point(477, 189)
        Me.PaymentMethodCaptionLabel.Name = "Forma_PagoLabel"
        Me.PaymentMethodCaptionLabel.Size = New System.Drawing.Size(92, 15)
        Me.PaymentMethodCaptionLabel.TabIndex = 14
        Me.PaymentMethodCaptionLabel.Text = "Forma de Pago"
        '
        'Codigo_ClienteLabel
        '
        Me.Codigo_ClienteLabel.AutoSize = True
        Me.Codigo_ClienteLabel.Location = New System.Drawing.Point(386, 19)
        Me.Codigo_ClienteLabel.Name = "Codigo_ClienteLabel"
        Me.Codigo_ClienteLabel.Size = New System.Drawing.Size(88, 15)
        Me.Codigo_ClienteLabel.TabIndex = 12
        Me.Codigo_ClienteLabel.Text = "Código Cliente"
        '
        'Num_AlbaranLabel
        '
        Me.Num_AlbaranLabel.AutoSize = True
        Me.Num_AlbaranLabel.Location = New System.Drawing.Point(190, 19)
        Me.Num_AlbaranLabel.Name = "Num_AlbaranLabel"
        Me.Num_AlbaranLabel.Size = New System.Drawing.Size(49, 15)
        Me.Num_AlbaranLabel.TabIndex = 2
        Me.Num_AlbaranLabel.Text = "Pedido "
        '
        'SeriesCaptionLabel
        '
        Me.SeriesCaptionLabel.AutoSize = True
        Me.SeriesCaptionLabel.Location = New System.Drawing.Point(9, 19)
        Me.SeriesCaptionLabel.Name = "SerieLabel"
        Me.SeriesCaptionLabel.Size = New System.Drawing.Size(37, 15)
        Me.SeriesCaptionLabel.TabIndex = 0
        Me.SeriesCaptionLabel.Text = "Serie"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.EMail_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Provincia_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Poblacion_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.CP_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Direccion2_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Direccion1_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Nombre_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Label16)
        Me.UltraTabPageControl4.Controls.Add(Me.BuscarDelegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.DelegacionLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Label13)
        Me.UltraTabPageControl4.Controls.Add(Me.Label12)
        Me.UltraTabPageControl4.Controls.Add(Me.Label11)
        Me.UltraTabPageControl4.Controls.Add(Me.DelegationAddressLabel)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(882, 225)
        '
        'EMail_Delegacion
        '
        Me.EMail_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EMail_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EMail_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.EMail_Delegacion.cfg02_TablaLectura = Nothing
        Me.EMail_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.EMail_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.EMail_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "EMail_Delegacion", True))
        Me.EMail_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EMail_Delegacion.Location = New System.Drawing.Point(291, 186)
        Me.EMail_Delegacion.Name = "EMail_Delegacion"
        Me.EMail_Delegacion.Size = New System.Drawing.Size(381, 20)
        Me.EMail_Delegacion.TabIndex = 472
        Me.EMail_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EMail_Delegacion.UseMnemonic = False
        '
        'Provincia_Delegacion
        '
        Me.Provincia_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Provincia_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Provincia_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Provincia_Delegacion.cfg02_TablaLectura = Nothing
        Me.Provincia_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Provincia_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Provincia_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "Provincia_Delegacion", True))
        Me.Provincia_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Provincia_Delegacion.Location = New System.Drawing.Point(291, 158)
        Me.Provincia_Delegacion.Name = "Provincia_Delegacion"
        Me.Provincia_Delegacion.Size = New System.Drawing.Size(381, 20)
        Me.Provincia_Delegacion.TabIndex = 471
        Me.Provincia_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Provincia_Delegacion.UseMnemonic = False
        '
        'Poblacion_Delegacion
        '
        Me.Poblacion_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Poblacion_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Poblacion_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Poblacion_Delegacion.cfg02_TablaLectura = Nothing
        Me.Poblacion_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Poblacion_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Poblacion_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "Poblacion_Delegacion", True))
        Me.Poblacion_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_Delegacion.Location = New System.Drawing.Point(405, 127)
        Me.Poblacion_Delegacion.Name = "Poblacion_Delegacion"
        Me.Poblacion_Delegacion.Size = New System.Drawing.Size(267, 20)
        Me.Poblacion_Delegacion.TabIndex = 470
        Me.Poblacion_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Poblacion_Delegacion.UseMnemonic = False
        '
        'CP_Delegacion
        '
        Me.CP_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CP_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CP_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.CP_Delegacion.cfg02_TablaLectura = Nothing
        Me.CP_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.CP_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.CP_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "CP_Delegacion", True))
        Me.CP_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CP_Delegacion.Location = New System.Drawing.Point(291, 127)
        Me.CP_Delegacion.Name = "CP_Delegacion"
        Me.CP_Delegacion.Size = New System.Drawing.Size(108, 20)
        Me.CP_Delegacion.TabIndex = 469
        Me.CP_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CP_Delegacion.UseMnemonic = False
        '
        'Direccion2_Delegacion
        '
        Me.Direccion2_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Direccion2_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Direccion2_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Direccion2_Delegacion.cfg02_TablaLectura = Nothing
        Me.Direccion2_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Direccion2_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Direccion2_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "Direccion2_Delegacion", True))
        Me.Direccion2_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion2_Delegacion.Location = New System.Drawing.Point(291, 100)
        Me.Direccion2_Delegacion.Name = "Direccion2_Delegacion"
        Me.Direccion2_Delegacion.Size = New System.Drawing.Size(381, 20)
        Me.Direccion2_Delegacion.TabIndex = 468
        Me.Direccion2_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Direccion2_Delegacion.UseMnemonic = False
        '
        'Direccion1_Delegacion
        '
        Me.Direccion1_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Direccion1_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Direccion1_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Direccion1_Delegacion.cfg02_TablaLectura = Nothing
        Me.Direccion1_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Direccion1_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Direccion1_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "Direccion1_Delegacion", True))
        Me.Direccion1_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion1_Delegacion.Location = New System.Drawing.Point(291, 73)
        Me.Direccion1_Delegacion.Name = "Direccion1_Delegacion"
        Me.Direccion1_Delegacion.Size = New System.Drawing.Size(381, 20)
        Me.Direccion1_Delegacion.TabIndex = 467
        Me.Direccion1_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Direccion1_Delegacion.UseMnemonic = False
        '
        'Nombre_Delegacion
        '
        Me.Nombre_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Nombre_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nombre_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Nombre_Delegacion.cfg02_TablaLectura = Nothing
        Me.Nombre_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Nombre_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Nombre_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderHeaderBindingSource, "Nombre_Delegacion", True))
        Me.Nombre_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Delegacion.Location = New System.Drawing.Point(291, 47)
        Me.Nombre_Delegacion.Name = "Nombre_Delegacion"
        Me.Nombre_Delegacion.Size = New System.Drawing.Size(381, 20)
        Me.Nombre_Delegacion.TabIndex = 466
        Me.Nombre_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nombre_Delegacion.UseMnemonic = False
        '
        'Delegacion
        '
        Me.Delegacion.AutoSize = False
        Me.Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Delegacion", True))
        Me.Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Delegacion.Location = New System.Drawing.Point(291, 16)
        Me.Delegacion.Name = "Delegacion"
        Me.Delegacion.Size = New System.Drawing.Size(47, 21)
        Me.Delegacion.TabIndex = 465
        Me.Delegacion.Value = Nothing
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(201, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 15)
        Me.Label16.TabIndex = 446
        Me.Label16.Text = "Nombre"
        '
        'BuscarDelegacion
        '
        Me.BuscarDelegacion.CausesValidation = False
        Me.BuscarDelegacion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarDelegacion.Location = New System.Drawing.Point(344, 16)
        Me.BuscarDelegacion.Name = "BuscarDelegacion"
        Me.BuscarDelegacion.Size = New System.Drawing.Size(35, 20)
        Me.BuscarDelegacion.TabIndex = 444
        Me.BuscarDelegacion.TabStop = False
        Me.BuscarDelegacion.Text = "..."
        Me.BuscarDelegacion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarDelegacion.UseVisualStyleBackColor = True
        '
        'DelegacionLabel
        '
        Me.DelegacionLabel.AutoSize = True
        Me.DelegacionLabel.Location = New System.Drawing.Point(201, 19)
        Me.DelegacionLabel.Name = "DelegacionLabel"
        Me.DelegacionLabel.Size = New System.Drawing.Size(70, 15)
        Me.DelegacionLabel.TabIndex = 438
        Me.DelegacionLabel.Text = "Delegación"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(201, 187)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 15)
        Me.Label13.TabIndex = 436
        Me.Label13.Text = "E-mail"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(201, 159)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 15)
        Me.Label12.TabIndex = 435
        Me.Label12.Text = "Provincia"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(201, 130)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 15)
        Me.Label11.TabIndex = 434
        Me.Label11.Text = "C. Postal"
        '
        'DelegationAddressLabel
        '
        Me.DelegationAddressLabel.AutoSize = True
        Me.DelegationAddressLabel.Location = New System.Drawing.Point(201, 75)
        Me.DelegationAddressLabel.Name = "Label10"
        Me.DelegationAddressLabel.Size = New System.Drawing.Size(61, 15)
        Me.DelegationAddressLabel.TabIndex = 427
        Me.DelegationAddressLabel.Text = "Dirección"
        '
        'TotalsPage
        '
        Me.TotalsPage.Controls.Add(Me.GroupBox1)
        Me.TotalsPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.TotalsPage.Name = "UltraTabPageControl5"
        Me.TotalsPage.Size = New System.Drawing.Size(882, 225)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TotalsPageOrderTotal)
        Me.GroupBox1.Controls.Add(Me.TotalsPageSurchargeTotal)
        Me.GroupBox1.Controls.Add(Me.TotalsPageTaxTotal)
        Me.GroupBox1.Controls.Add(Me.TotalsPageBaseTotal)
        Me.GroupBox1.Controls.Add(Me.Impor_Rec5)
        Me.GroupBox1.Controls.Add(Me.Impor_Rec4)
        Me.GroupBox1.Controls.Add(Me.Impor_Rec3)
        Me.GroupBox1.Controls.Add(Me.Impor_Rec2)
        Me.GroupBox1.Controls.Add(Me.Impor_Rec1)
        Me.GroupBox1.Controls.Add(Me.Porcen_Rec5)
        Me.GroupBox1.Controls.Add(Me.Porcen_Rec4)
        Me.GroupBox1.Controls.Add(Me.Porcen_Rec3)
        Me.GroupBox1.Controls.Add(Me.Porcen_Rec2)
        Me.GroupBox1.Controls.Add(Me.Porcen_Rec1)
        Me.GroupBox1.Controls.Add(Me.Impor_Iva5)
        Me.GroupBox1.Controls.Add(Me.Impor_Iva4)
        Me.GroupBox1.Controls.Add(Me.Impor_Iva3)
        Me.GroupBox1.Controls.Add(Me.Impor_Iva2)
        Me.GroupBox1.Controls.Add(Me.Impor_Iva1)
        Me.GroupBox1.Controls.Add(Me.Porcen_Iva5)
        Me.GroupBox1.Controls.Add(Me.Porcen_Iva4)
        Me.GroupBox1.Controls.Add(Me.Porcen_Iva3)
        Me.GroupBox1.Controls.Add(Me.Porcen_Iva2)
        Me.GroupBox1.Controls.Add(Me.Porcen_Iva1)
        Me.GroupBox1.Controls.Add(Me.Base5)
        Me.GroupBox1.Controls.Add(Me.Base4)
        Me.GroupBox1.Controls.Add(Me.Base3)
        Me.GroupBox1.Controls.Add(Me.Base2)
        Me.GroupBox1.Controls.Add(Me.Base1)
        Me.GroupBox1.Controls.Add(Me.TotalOrderCaptionLabel)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TotalTaxCaptionLabel)
        Me.GroupBox1.Controls.Add(Me.TotalBaseCaptionLabel)
        Me.GroupBox1.Controls.Add(Me.SurchargeAmountCaptionLabel)
        Me.GroupBox1.Controls.Add(Me.TaxAmountCaptionLabel)
        Me.GroupBox1.Controls.Add(Me.SurchargePercentCaptionLabel)
        Me.GroupBox1.Controls.Add(Me.TaxPercentCaptionLabel)
        Me.GroupBox1.Controls.Add(Me.BaseCaptionLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(832, 198)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'TotalsPageOrderTotal
        '
        Me.TotalsPageOrderTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalsPageOrderTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalsPageOrderTotal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Total_Pedido", True))
        Me.TotalsPageOrderTotal.Location = New System.Drawing.Point(711, 157)
        Me.TotalsPageOrderTotal.Name = "Total_PedidoTellaNoLabelFormat"
        Me.TotalsPageOrderTotal.Size = New System.Drawing.Size(107, 22)
        Me.TotalsPageOrderTotal.TabIndex = 561
        Me.TotalsPageOrderTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalsPageOrderTotal.Value = Nothing
        Me.TotalsPageOrderTotal.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalsPageOrderTotal.VerFechaLimite = New Date(0)
        Me.TotalsPageOrderTotal.VerMoneda = True
        '
        'TotalsPageSurchargeTotal
        '
        Me.TotalsPageSurchargeTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalsPageSurchargeTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalsPageSurchargeTotal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Total_Rec", True))
        Me.TotalsPageSurchargeTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TotalsPageSurchargeTotal.Location = New System.Drawing.Point(711, 128)
        Me.TotalsPageSurchargeTotal.Name = "Total_RecTellaNoLabelFormat1"
        Me.TotalsPageSurchargeTotal.Size = New System.Drawing.Size(107, 22)
        Me.TotalsPageSurchargeTotal.TabIndex = 560
        Me.TotalsPageSurchargeTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalsPageSurchargeTotal.Value = Nothing
        Me.TotalsPageSurchargeTotal.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalsPageSurchargeTotal.VerFechaLimite = New Date(0)
        Me.TotalsPageSurchargeTotal.VerMoneda = True
        '
        'TotalsPageTaxTotal
        '
        Me.TotalsPageTaxTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalsPageTaxTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalsPageTaxTotal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Total_Ivas", True))
        Me.TotalsPageTaxTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TotalsPageTaxTotal.Location = New System.Drawing.Point(711, 99)
        Me.TotalsPageTaxTotal.Name = "Total_IvasTellaNoLabelFormat1"
        Me.TotalsPageTaxTotal.Size = New System.Drawing.Size(107, 22)
        Me.TotalsPageTaxTotal.TabIndex = 559
        Me.TotalsPageTaxTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalsPageTaxTotal.Value = Nothing
        Me.TotalsPageTaxTotal.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalsPageTaxTotal.VerFechaLimite = New Date(0)
        Me.TotalsPageTaxTotal.VerMoneda = True
        '
        'TotalsPageBaseTotal
        '
        Me.TotalsPageBaseTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalsPageBaseTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalsPageBaseTotal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Total_Bases", True))
        Me.TotalsPageBaseTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TotalsPageBaseTotal.Location = New System.Drawing.Point(711, 68)
        Me.TotalsPageBaseTotal.Name = "Total_BasesTellaNoLabelFormat1"
        Me.TotalsPageBaseTotal.Size = New System.Drawing.Size(107, 22)
        Me.TotalsPageBaseTotal.TabIndex = 558
        Me.TotalsPageBaseTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalsPageBaseTotal.Value = Nothing
        Me.TotalsPageBaseTotal.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalsPageBaseTotal.VerFechaLimite = New Date(0)
        Me.TotalsPageBaseTotal.VerMoneda = True
        '
        'Impor_Rec5
        '
        Me.Impor_Rec5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Impor_Rec5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Impor_Rec5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Impor_Rec5", True))
        Me.Impor_Rec5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Impor_Rec5.Location = New System.Drawing.Point(316, 160)
        Me.Impor_Rec5.Name = "Impor_Rec5"
        Me.Impor_Rec5.Size = New System.Drawing.Size(78, 22)
        Me.Impor_Rec5.TabIndex = 557
        Me.Impor_Rec5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impor_Rec5.Value = Nothing
        Me.Impor_Rec5.VerCeros = False
        Me.Impor_Rec5.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Impor_Rec5.VerFechaLimite = New Date(0)
        Me.Impor_Rec5.VerMoneda = True
        '
        'Impor_Rec4
        '
        Me.Impor_Rec4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Impor_Rec4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Impor_Rec4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Impor_Rec4", True))
        Me.Impor_Rec4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Impor_Rec4.Location = New System.Drawing.Point(316, 129)
        Me.Impor_Rec4.Name = "Impor_Rec4"
        Me.Impor_Rec4.Size = New System.Drawing.Size(78, 22)
        Me.Impor_Rec4.TabIndex = 556
        Me.Impor_Rec4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impor_Rec4.Value = Nothing
        Me.Impor_Rec4.VerCeros = False
        Me.Impor_Rec4.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Impor_Rec4.VerFechaLimite = New Date(0)
        Me.Impor_Rec4.VerMoneda = True
        '
        'Impor_Rec3
        '
        Me.Impor_Rec3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Impor_Rec3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Impor_Rec3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Impor_Rec3", True))
        Me.Impor_Rec3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Impor_Rec3.Location = New System.Drawing.Point(316, 100)
        Me.Impor_Rec3.Name = "Impor_Rec3"
        Me.Impor_Rec3.Size = New System.Drawing.Size(78, 22)
        Me.Impor_Rec3.TabIndex = 555
        Me.Impor_Rec3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impor_Rec3.Value = Nothing
        Me.Impor_Rec3.VerCeros = False
        Me.Impor_Rec3.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Impor_Rec3.VerFechaLimite = New Date(0)
        Me.Impor_Rec3.VerMoneda = True
        '
        'Impor_Rec2
        '
        Me.Impor_Rec2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Impor_Rec2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Impor_Rec2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Impor_Rec2", True))
        Me.Impor_Rec2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Impor_Rec2.Location = New System.Drawing.Point(316, 71)
        Me.Impor_Rec2.Name = "Impor_Rec2"
        Me.Impor_Rec2.Size = New System.Drawing.Size(78, 22)
        Me.Impor_Rec2.TabIndex = 554
        Me.Impor_Rec2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impor_Rec2.Value = Nothing
        Me.Impor_Rec2.VerCeros = False
        Me.Impor_Rec2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Impor_Rec2.VerFechaLimite = New Date(0)
        Me.Impor_Rec2.VerMoneda = True
        '
        'Impor_Rec1
        '
        Me.Impor_Rec1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Impor_Rec1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Impor_Rec1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Impor_Rec1", True))
        Me.Impor_Rec1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Impor_Rec1.Location = New System.Drawing.Point(316, 42)
        Me.Impor_Rec1.Name = "Impor_Rec1"
        Me.Impor_Rec1.Size = New System.Drawing.Size(78, 22)
        Me.Impor_Rec1.TabIndex = 553
        Me.Impor_Rec1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impor_Rec1.Value = Nothing
        Me.Impor_Rec1.VerCeros = False
        Me.Impor_Rec1.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Impor_Rec1.VerFechaLimite = New Date(0)
        Me.Impor_Rec1.VerMoneda = True
        '
        'Porcen_Rec5
        '
        Me.Porcen_Rec5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Porcen_Rec5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Porcen_Rec5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Porcen_Rec5", True))
        Me.Porcen_Rec5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Porcen_Rec5.Location = New System.Drawing.Point(259, 160)
        Me.Porcen_Rec5.Name = "Porcen_Rec5"
        Me.Porcen_Rec5.Size = New System.Drawing.Size(51, 22)
        Me.Porcen_Rec5.TabIndex = 552
        Me.Porcen_Rec5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Porcen_Rec5.Value = Nothing
        Me.Porcen_Rec5.VerCeros = False
        Me.Porcen_Rec5.VerFechaLimite = New Date(0)
        '
        'Porcen_Rec4
        '
        Me.Porcen_Rec4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Porcen_Rec4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Porcen_Rec4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Porcen_Rec4", True))
        Me.Porcen_Rec4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Porcen_Rec4.Location = New System.Drawing.Point(259, 129)
        Me.Porcen_Rec4.Name = "Porcen_Rec4"
        Me.Porcen_Rec4.Size = New System.Drawing.Size(51, 22)
        Me.Porcen_Rec4.TabIndex = 551
        Me.Porcen_Rec4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Porcen_Rec4.Value = Nothing
        Me.Porcen_Rec4.VerCeros = False
        Me.Porcen_Rec4.VerFechaLimite = New Date(0)
        '
        'Porcen_Rec3
        '
        Me.Porcen_Rec3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Porcen_Rec3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Porcen_Rec3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Porcen_Rec3", True))
        Me.Porcen_Rec3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Porcen_Rec3.Location = New System.Drawing.Point(259, 100)
        Me.Porcen_Rec3.Name = "Porcen_Rec3"
        Me.Porcen_Rec3.Size = New System.Drawing.Size(51, 22)
        Me.Porcen_Rec3.TabIndex = 550
        Me.Porcen_Rec3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Porcen_Rec3.Value = Nothing
        Me.Porcen_Rec3.VerCeros = False
        Me.Porcen_Rec3.VerFechaLimite = New Date(0)
        '
        'Porcen_Rec2
        '
        Me.Porcen_Rec2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Porcen_Rec2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Porcen_Rec2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Porcen_Rec2", True))
        Me.Porcen_Rec2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Porcen_Rec2.Location = New System.Drawing.Point(259, 71)
        Me.Porcen_Rec2.Name = "Porcen_Rec2"
        Me.Porcen_Rec2.Size = New System.Drawing.Size(51, 22)
        Me.Porcen_Rec2.TabIndex = 549
        Me.Porcen_Rec2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Porcen_Rec2.Value = Nothing
        Me.Porcen_Rec2.VerCeros = False
        Me.Porcen_Rec2.VerFechaLimite = New Date(0)
        '
        'Porcen_Rec1
        '
        Me.Porcen_Rec1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Porcen_Rec1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Porcen_Rec1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Porcen_Rec1", True))
        Me.Porcen_Rec1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Porcen_Rec1.Location = New System.Drawing.Point(259, 42)
        Me.Porcen_Rec1.Name = "Porcen_Rec1"
        Me.Porcen_Rec1.Size = New System.Drawing.Size(51, 22)
        Me.Porcen_Rec1.TabIndex = 547
        Me.Porcen_Rec1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Porcen_Rec1.Value = Nothing
        Me.Porcen_Rec1.VerCeros = False
        Me.Porcen_Rec1.VerFechaLimite = New Date(0)
        '
        'Impor_Iva5
        '
        Me.Impor_Iva5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Impor_Iva5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Impor_Iva5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Impor_Iva5", True))
        Me.Impor_Iva5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Impor_Iva5.Location = New System.Drawing.Point(175, 160)
        Me.Impor_Iva5.Name = "Impor_Iva5"
        Me.Impor_Iva5.Size = New System.Drawing.Size(78, 22)
        Me.Impor_Iva5.TabIndex = 546
        Me.Impor_Iva5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impor_Iva5.Value = Nothing
        Me.Impor_Iva5.VerCeros = False
        Me.Impor_Iva5.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Impor_Iva5.VerFechaLimite = New Date(0)
        Me.Impor_Iva5.VerMoneda = True
        '
        'Impor_Iva4
        '
        Me.Impor_Iva4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Impor_Iva4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Impor_Iva4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Impor_Iva4", True))
        Me.Impor_Iva4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Impor_Iva4.Location = New System.Drawing.Point(175, 129)
        Me.Impor_Iva4.Name = "Impor_Iva4"
        Me.Impor_Iva4.Size = New System.Drawing.Size(78, 22)
        Me.Impor_Iva4.TabIndex = 545
        Me.Impor_Iva4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impor_Iva4.Value = Nothing
        Me.Impor_Iva4.VerCeros = False
        Me.Impor_Iva4.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Impor_Iva4.VerFechaLimite = New Date(0)
        Me.Impor_Iva4.VerMoneda = True
        '
        'Impor_Iva3
        '
        Me.Impor_Iva3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Impor_Iva3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Impor_Iva3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Impor_Iva3", True))
        Me.Impor_Iva3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Impor_Iva3.Location = New System.Drawing.Point(175, 100)
        Me.Impor_Iva3.Name = "Impor_Iva3"
        Me.Impor_Iva3.Size = New System.Drawing.Size(78, 22)
        Me.Impor_Iva3.TabIndex = 544
        Me.Impor_Iva3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impor_Iva3.Value = Nothing
        Me.Impor_Iva3.VerCeros = False
        Me.Impor_Iva3.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Impor_Iva3.VerFechaLimite = New Date(0)
        Me.Impor_Iva3.VerMoneda = True
        '
        'Impor_Iva2
        '
        Me.Impor_Iva2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Impor_Iva2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Impor_Iva2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Impor_Iva2", True))
        Me.Impor_Iva2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Impor_Iva2.Location = New System.Drawing.Point(175, 71)
        Me.Impor_Iva2.Name = "Impor_Iva2"
        Me.Impor_Iva2.Size = New System.Drawing.Size(78, 22)
        Me.Impor_Iva2.TabIndex = 543
        Me.Impor_Iva2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impor_Iva2.Value = Nothing
        Me.Impor_Iva2.VerCeros = False
        Me.Impor_Iva2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Impor_Iva2.VerFechaLimite = New Date(0)
        Me.Impor_Iva2.VerMoneda = True
        '
        'Impor_Iva1
        '
        Me.Impor_Iva1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Impor_Iva1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Impor_Iva1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Impor_Iva1", True))
        Me.Impor_Iva1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Impor_Iva1.Location = New System.Drawing.Point(175, 42)
        Me.Impor_Iva1.Name = "Impor_Iva1"
        Me.Impor_Iva1.Size = New System.Drawing.Size(78, 22)
        Me.Impor_Iva1.TabIndex = 542
        Me.Impor_Iva1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impor_Iva1.Value = Nothing
        Me.Impor_Iva1.VerCeros = False
        Me.Impor_Iva1.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Impor_Iva1.VerFechaLimite = New Date(0)
        Me.Impor_Iva1.VerMoneda = True
        '
        'Porcen_Iva5
        '
        Me.Porcen_Iva5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Porcen_Iva5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Porcen_Iva5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Porcen_Iva5", True))
        Me.Porcen_Iva5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Porcen_Iva5.Location = New System.Drawing.Point(118, 160)
        Me.Porcen_Iva5.Name = "Porcen_Iva5"
        Me.Porcen_Iva5.Size = New System.Drawing.Size(51, 22)
        Me.Porcen_Iva5.TabIndex = 541
        Me.Porcen_Iva5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Porcen_Iva5.Value = Nothing
        Me.Porcen_Iva5.VerCeros = False
        Me.Porcen_Iva5.VerFechaLimite = New Date(0)
        '
        'Porcen_Iva4
        '
        Me.Porcen_Iva4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Porcen_Iva4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Porcen_Iva4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Porcen_Iva4", True))
        Me.Porcen_Iva4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Porcen_Iva4.Location = New System.Drawing.Point(118, 129)
        Me.Porcen_Iva4.Name = "Porcen_Iva4"
        Me.Porcen_Iva4.Size = New System.Drawing.Size(51, 22)
        Me.Porcen_Iva4.TabIndex = 540
        Me.Porcen_Iva4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Porcen_Iva4.Value = Nothing
        Me.Porcen_Iva4.VerCeros = False
        Me.Porcen_Iva4.VerFechaLimite = New Date(0)
        '
        'Porcen_Iva3
        '
        Me.Porcen_Iva3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Porcen_Iva3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Porcen_Iva3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Porcen_Iva3", True))
        Me.Porcen_Iva3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Porcen_Iva3.Location = New System.Drawing.Point(118, 100)
        Me.Porcen_Iva3.Name = "Porcen_Iva3"
        Me.Porcen_Iva3.Size = New System.Drawing.Size(51, 22)
        Me.Porcen_Iva3.TabIndex = 539
        Me.Porcen_Iva3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Porcen_Iva3.Value = Nothing
        Me.Porcen_Iva3.VerCeros = False
        Me.Porcen_Iva3.VerFechaLimite = New Date(0)
        '
        'Porcen_Iva2
        '
        Me.Porcen_Iva2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Porcen_Iva2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Porcen_Iva2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Porcen_Iva2", True))
        Me.Porcen_Iva2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Porcen_Iva2.Location = New System.Drawing.Point(118, 71)
        Me.Porcen_Iva2.Name = "Porcen_Iva2"
        Me.Porcen_Iva2.Size = New System.Drawing.Size(51, 22)
        Me.Porcen_Iva2.TabIndex = 538
        Me.Porcen_Iva2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Porcen_Iva2.Value = Nothing
        Me.Porcen_Iva2.VerCeros = False
        Me.Porcen_Iva2.VerFechaLimite = New Date(0)
        '
        'Porcen_Iva1
        '
        Me.Porcen_Iva1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Porcen_Iva1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Porcen_Iva1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Porcen_Iva1", True))
        Me.Porcen_Iva1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Porcen_Iva1.Location = New System.Drawing.Point(118, 42)
        Me.Porcen_Iva1.Name = "Porcen_Iva1"
        Me.Porcen_Iva1.Size = New System.Drawing.Size(51, 22)
        Me.Porcen_Iva1.TabIndex = 537
        Me.Porcen_Iva1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Porcen_Iva1.Value = Nothing
        Me.Porcen_Iva1.VerCeros = False
        Me.Porcen_Iva1.VerFechaLimite = New Date(0)
        '
        'Base5
        '
        Me.Base5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Base5", True))
        Me.Base5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Base5.Location = New System.Drawing.Point(34, 160)
        Me.Base5.Name = "Base5"
        Me.Base5.Size = New System.Drawing.Size(78, 22)
        Me.Base5.TabIndex = 536
        Me.Base5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base5.Value = Nothing
        Me.Base5.VerCeros = False
        Me.Base5.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Base5.VerFechaLimite = New Date(0)
        Me.Base5.VerMoneda = True
        '
        'Base4
        '
        Me.Base4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Base4", True))
        Me.Base4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Base4.Location = New System.Drawing.Point(34, 129)
        Me.Base4.Name = "Base4"
        Me.Base4.Size = New System.Drawing.Size(78, 22)
        Me.Base4.TabIndex = 535
        Me.Base4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base4.Value = Nothing
        Me.Base4.VerCeros = False
        Me.Base4.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Base4.VerFechaLimite = New Date(0)
        Me.Base4.VerMoneda = True
        '
        'Base3
        '
        Me.Base3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Base3", True))
        Me.Base3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Base3.Location = New System.Drawing.Point(34, 100)
        Me.Base3.Name = "Base3"
        Me.Base3.Size = New System.Drawing.Size(78, 22)
        Me.Base3.TabIndex = 534
        Me.Base3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base3.Value = Nothing
        Me.Base3.VerCeros = False
        Me.Base3.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Base3.VerFechaLimite = New Date(0)
        Me.Base3.VerMoneda = True
        '
        'Base2
        '
        Me.Base2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Base2", True))
        Me.Base2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Base2.Location = New System.Drawing.Point(34, 71)
        Me.Base2.Name = "Base2"
        Me.Base2.Size = New System.Drawing.Size(78, 22)
        Me.Base2.TabIndex = 533
        Me.Base2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base2.Value = Nothing
        Me.Base2.VerCeros = False
        Me.Base2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Base2.VerFechaLimite = New Date(0)
        Me.Base2.VerMoneda = True
        '
        'Base1
        '
        Me.Base1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Base1", True))
        Me.Base1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Base1.Location = New System.Drawing.Point(34, 42)
        Me.Base1.Name = "Base1"
        Me.Base1.Size = New System.Drawing.Size(78, 22)
        Me.Base1.TabIndex = 532
        Me.Base1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base1.Value = Nothing
        Me.Base1.VerCeros = False
        Me.Base1.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Base1.VerFechaLimite = New Date(0)
        Me.Base1.VerMoneda = True
        '
        'TotalOrderCaptionLabel
        '
        Me.TotalOrderCaptionLabel.AutoSize = True
        Me.TotalOrderCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalOrderCaptionLabel.Location = New System.Drawing.Point(573, 161)
        Me.TotalOrderCaptionLabel.Name = "Label9"
        Me.TotalOrderCaptionLabel.Size = New System.Drawing.Size(90, 15)
        Me.TotalOrderCaptionLabel.TabIndex = 434
        Me.TotalOrderCaptionLabel.Text = "TOTAL PEDIDO"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(573, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 15)
        Me.Label8.TabIndex = 433
        Me.Label8.Text = "Total Recargo"
        '
        'TotalTaxCaptionLabel
        '
        Me.TotalTaxCaptionLabel.AutoSize = True
        Me.TotalTaxCaptionLabel.Location = New System.Drawing.Point(573, 104)
        Me.TotalTaxCaptionLabel.Name = "Label7"
        Me.TotalTaxCaptionLabel.Size = New System.Drawing.Size(53, 15)
        Me.TotalTaxCaptionLabel.TabIndex = 432
        Me.TotalTaxCaptionLabel.Text = "Total Iva"
        '
        'TotalBaseCaptionLabel
        '
        Me.TotalBaseCaptionLabel.AutoSize = True
        Me.TotalBaseCaptionLabel.Location = New System.Drawing.Point(573, 75)
        Me.TotalBaseCaptionLabel.Name = "Label6"
        Me.TotalBaseCaptionLabel.Size = New System.Drawing.Size(73, 15)
        Me.TotalBaseCaptionLabel.TabIndex = 431
        Me.TotalBaseCaptionLabel.Text = "Total Bases"
        '
        'SurchargeAmountCaptionLabel
        '
        Me.SurchargeAmountCaptionLabel.AutoSize = True
        Me.SurchargeAmountCaptionLabel.Location = New System.Drawing.Point(315, 24)
        Me.SurchargeAmountCaptionLabel.Name = "Impor_Rec1Label"
        Me.SurchargeAmountCaptionLabel.Size = New System.Drawing.Size(79, 15)
        Me.SurchargeAmountCaptionLabel.TabIndex = 8
        Me.SurchargeAmountCaptionLabel.Text = "Importe Rec."
        '
        'TaxAmountCaptionLabel
        '
        Me.TaxAmountCaptionLabel.AutoSize = True
        Me.TaxAmountCaptionLabel.Location = New System.Drawing.Point(183, 24)
        Me.TaxAmountCaptionLabel.Name = "Impor_Iva1Label"
        Me.TaxAmountCaptionLabel.Size = New System.Drawing.Size(70, 15)
        Me.TaxAmountCaptionLabel.TabIndex = 6
        Me.TaxAmountCaptionLabel.Text = "Importe Iva"
        '
        'SurchargePercentCaptionLabel
        '
        Me.SurchargePercentCaptionLabel.AutoSize = True
        Me.SurchargePercentCaptionLabel.Location = New System.Drawing.Point(266, 23)
        Me.SurchargePercentCaptionLabel.Name = "Porcen_Rec1Label"
        Me.SurchargePercentCaptionLabel.Size = New System.Drawing.Size(44, 15)
        Me.SurchargePercentCaptionLabel.TabIndex = 4
        Me.SurchargePercentCaptionLabel.Text = "% Rec."
        '
        'TaxPercentCaptionLabel
        '
        Me.TaxPercentCaptionLabel.AutoSize = True
        Me.TaxPercentCaptionLabel.Location = New System.Drawing.Point(124, 24)
        Me.TaxPercentCaptionLabel.Name = "Porcen_Iva1Label"
        Me.TaxPercentCaptionLabel.Size = New System.Drawing.Size(35, 15)
        Me.TaxPercentCaptionLabel.TabIndex = 2
        Me.TaxPercentCaptionLabel.Text = "% Iva"
        '
        'BaseCaptionLabel
        '
        Me.BaseCaptionLabel.AutoSize = True
        Me.BaseCaptionLabel.Location = New System.Drawing.Point(57, 24)
        Me.BaseCaptionLabel.Name = "Base1Label"
        Me.BaseCaptionLabel.Size = New System.Drawing.Size(36, 15)
        Me.BaseCaptionLabel.TabIndex = 0
        Me.BaseCaptionLabel.Text = "Base"
        '
        'ProgrammedOrderPage
        '
        Me.ProgrammedOrderPage.Controls.Add(Me.Panel2)
        Me.ProgrammedOrderPage.Controls.Add(Me.Panel1)
        Me.ProgrammedOrderPage.Controls.Add(Me.DetailTabControl)
        Me.ProgrammedOrderPage.Location = New System.Drawing.Point(1, 23)
        Me.ProgrammedOrderPage.Name = "UltraTabPageControl1"
        Me.ProgrammedOrderPage.Size = New System.Drawing.Size(888, 598)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Total_Pedido)
        Me.Panel2.Controls.Add(Me.Total_Rec)
        Me.Panel2.Controls.Add(Me.Total_Ivas)
        Me.Panel2.Controls.Add(Me.Total_Bases)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(3, 553)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(878, 42)
        Me.Panel2.TabIndex = 33
        '
        'Total_Pedido
        '
        Me.Total_Pedido.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Pedido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Pedido.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Total_Pedido", True))
        Me.Total_Pedido.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Total_Pedido.Location = New System.Drawing.Point(743, 9)
        Me.Total_Pedido.Name = "Total_Pedido"
        Me.Total_Pedido.Size = New System.Drawing.Size(108, 20)
        Me.Total_Pedido.TabIndex = 460
        Me.Total_Pedido.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Pedido.Value = Nothing
        Me.Total_Pedido.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Pedido.VerFechaLimite = New Date(0)
        Me.Total_Pedido.VerMoneda = True
        '
        'Total_Rec
        '
        Me.Total_Rec.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Rec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Rec.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Total_Rec", True))
        Me.Total_Rec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Rec.Location = New System.Drawing.Point(522, 9)
        Me.Total_Rec.Name = "Total_Rec"
        Me.Total_Rec.Size = New System.Drawing.Size(92, 20)
        Me.Total_Rec.TabIndex = 460
        Me.Total_Rec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Rec.Value = Nothing
        Me.Total_Rec.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Rec.VerFechaLimite = New Date(0)
        Me.Total_Rec.VerMoneda = True
        '
        'Total_Ivas
        '
        Me.Total_Ivas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Ivas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Ivas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Total_Ivas", True))
        Me.Total_Ivas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Ivas.Location = New System.Drawing.Point(291, 9)
        Me.Total_Ivas.Name = "Total_Ivas"
        Me.Total_Ivas.Size = New System.Drawing.Size(100, 20)
        Me.Total_Ivas.TabIndex = 460
        Me.Total_Ivas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Ivas.Value = Nothing
        Me.Total_Ivas.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Ivas.VerFechaLimite = New Date(0)
        Me.Total_Ivas.VerMoneda = True
        '
        'Total_Bases
        '
        Me.Total_Bases.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Bases.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Bases.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Total_Bases", True))
        Me.Total_Bases.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Bases.Location = New System.Drawing.Point(107, 9)
        Me.Total_Bases.Name = "Total_Bases"
        Me.Total_Bases.Size = New System.Drawing.Size(93, 20)
        Me.Total_Bases.TabIndex = 460
        Me.Total_Bases.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Bases.Value = Nothing
        Me.Total_Bases.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Bases.VerFechaLimite = New Date(0)
        Me.Total_Bases.VerMoneda = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(625, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "TOTAL PEDIDO"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(411, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 20)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Total Recargo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(217, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 20)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Total Iva"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(25, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Total Bases"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Grid)
        Me.Panel1.Location = New System.Drawing.Point(3, 252)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(878, 296)
        Me.Panel1.TabIndex = 32
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.OrderLinesBindingSource
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance10
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn12.Header.VisiblePosition = 12
        UltraGridColumn13.Header.VisiblePosition = 13
        UltraGridColumn14.Header.VisiblePosition = 14
        UltraGridColumn15.Header.VisiblePosition = 4
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance16
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook2.Appearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance19
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Grid.Location = New System.Drawing.Point(1, 1)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(872, 291)
        Me.Grid.TabIndex = 0
        '
        'OrderLinesBindingSource
        '
        Me.OrderLinesBindingSource.DataMember = "FK_PedidosProgramadosVenta_Lineas_PedidosProgramadosVenta_Cabecera"
        Me.OrderLinesBindingSource.DataSource = Me.OrderHeaderBindingSource
        '
        'DetailTabControl
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Me.DetailTabControl.ActiveTabAppearance = Appearance20
        Me.DetailTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance21.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance21.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance21.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance21.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DetailTabControl.Appearance = Appearance21
        Me.DetailTabControl.BackColor = System.Drawing.Color.Transparent
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance22.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance22.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance22.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DetailTabControl.ClientAreaAppearance = Appearance22
        Me.DetailTabControl.Controls.Add(Me.DetailSharedPage)
        Me.DetailTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.DetailTabControl.Controls.Add(Me.UltraTabPageControl4)
        Me.DetailTabControl.Controls.Add(Me.TotalsPage)
        Me.DetailTabControl.Location = New System.Drawing.Point(3, 3)
        Me.DetailTabControl.Name = "MarcoAlbaran"
        Me.DetailTabControl.SharedControlsPage = Me.DetailSharedPage
        Me.DetailTabControl.Size = New System.Drawing.Size(886, 251)
        Me.DetailTabControl.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl4
        UltraTab2.Text = "Delegación"
        UltraTab3.TabPage = Me.TotalsPage
        UltraTab3.Text = "Totales"
        Me.DetailTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.DetailTabControl.TabStop = False
        Me.DetailTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'DetailSharedPage
        '
        Me.DetailSharedPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.DetailSharedPage.Name = "UltraTabSharedControlsPage2"
        Me.DetailSharedPage.Size = New System.Drawing.Size(882, 225)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(7, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(889, 24)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "PEDIDOS PROGRAMADOS"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GeneralTabControl
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Me.GeneralTabControl.ActiveTabAppearance = Appearance23
        Me.GeneralTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance24.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GeneralTabControl.Appearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.White
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GeneralTabControl.ClientAreaAppearance = Appearance25
        Me.GeneralTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.GeneralTabControl.Controls.Add(Me.ProgrammedOrderPage)
        Me.GeneralTabControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralTabControl.Location = New System.Drawing.Point(7, 60)
        Me.GeneralTabControl.Name = "MarcoGeneral"
        Me.GeneralTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.GeneralTabControl.Size = New System.Drawing.Size(892, 624)
        Me.GeneralTabControl.TabIndex = 39
        Appearance26.Image = My.Resources.Resources.ImageResource06
        UltraTab4.Appearance = Appearance26
        UltraTab4.TabPage = Me.ProgrammedOrderPage
        UltraTab4.Text = "Pedido Programado"
        Me.GeneralTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab4})
        Me.GeneralTabControl.TabStop = False
        Me.GeneralTabControl.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal
        Me.GeneralTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(888, 598)
        '
        'ActionToolStrip
        '
        Me.ActionToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ActionToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActionToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ActionToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintOrderButton, Me.TransferToDeliveryNoteButton, Me.TransferToManufacturingButton, Me.UpdatePricesButton})
        Me.ActionToolStrip.Location = New System.Drawing.Point(0, 679)
        Me.ActionToolStrip.Name = "ToolStrip1"
        Me.ActionToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ActionToolStrip.Size = New System.Drawing.Size(904, 25)
        Me.ActionToolStrip.TabIndex = 40
        Me.ActionToolStrip.Text = "ToolStrip1"
        '
        'PrintOrderButton
        '
        Me.PrintOrderButton.Image = My.Resources.Resources.ImageResource05
        Me.PrintOrderButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintOrderButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintOrderButton.Name = "ImpirmirPedido"
        Me.PrintOrderButton.Size = New System.Drawing.Size(113, 22)
        Me.PrintOrderButton.Text = "Imprimir Pedido"
        '
        'TransferToDeliveryNoteButton
        '
        Me.TransferToDeliveryNoteButton.Image = My.Resources.Resources.ImageResource22
        Me.TransferToDeliveryNoteButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TransferToDeliveryNoteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TransferToDeliveryNoteButton.Name = "TraspasoAlbaran"
        Me.TransferToDeliveryNoteButton.Size = New System.Drawing.Size(173, 22)
        Me.TransferToDeliveryNoteButton.Text = "Traspasar Pedidos a Albarán"
        '
        'TransferToManufacturingButton
        '
        Me.TransferToManufacturingButton.Image = My.Resources.Resources.ImageResource22
        Me.TransferToManufacturingButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TransferToManufacturingButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TransferToManufacturingButton.Name = "TraspasoFabricacion"
        Me.TransferToManufacturingButton.Size = New System.Drawing.Size(193, 22)
        Me.TransferToManufacturingButton.Text = "Traspasar Pedidos a Fabricación"
        '
        'UpdatePricesButton
        '
        Me.UpdatePricesButton.Image = My.Resources.Resources.ImageResource18
        Me.UpdatePricesButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.UpdatePricesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UpdatePricesButton.Name = "ActualizarPrecios"
        Me.UpdatePricesButton.Size = New System.Drawing.Size(120, 22)
        Me.UpdatePricesButton.Text = "Actualizar Precios"
        '
        'BuscarRepresentante
        '
        Me.BuscarRepresentante.CausesValidation = False
        Me.BuscarRepresentante.Cfg01_ControlEnlace = Nothing
        Me.BuscarRepresentante.Cfg02_TablaSQL = Nothing
        Me.BuscarRepresentante.Cfg03_ColumnasSQL = "*"
        Me.BuscarRepresentante.Cfg04_WhereSQL = ""
        Me.BuscarRepresentante.Cfg05_OrderBySQL = ""
        Me.BuscarRepresentante.Cfg06_Enlazado_A_Clave = False
        Me.BuscarRepresentante.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarRepresentante.Location = New System.Drawing.Point(150, 51)
        Me.BuscarRepresentante.Name = "BuscarRepresentante"
        Me.BuscarRepresentante.Size = New System.Drawing.Size(35, 21)
        Me.BuscarRepresentante.TabIndex = 473
        Me.BuscarRepresentante.TabStop = False
        Me.BuscarRepresentante.Text = "..."
        Me.BuscarRepresentante.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarRepresentante.UseVisualStyleBackColor = True
        '
        'Representante
        '
        Me.Representante.AutoSize = False
        Me.Representante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Representante", True))
        Me.Representante.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Representante.Location = New System.Drawing.Point(79, 51)
        Me.Representante.Name = "Representante"
        Me.Representante.Size = New System.Drawing.Size(67, 21)
        Me.Representante.TabIndex = 474
        Me.Representante.Value = Nothing
        '
        'Forma_Pago
        '
        Me.Forma_Pago.AutoSize = False
        Me.Forma_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderHeaderBindingSource, "Forma_Pago", True))
        Me.Forma_Pago.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Forma_Pago.Location = New System.Drawing.Point(575, 186)
        Me.Forma_Pago.Name = "Forma_Pago"
        Me.Forma_Pago.Size = New System.Drawing.Size(39, 21)
        Me.Forma_Pago.TabIndex = 475
        Me.Forma_Pago.Value = Nothing
        '
        'PaymentMethodSearchButton
        '
        Me.PaymentMethodSearchButton.CausesValidation = False
        Me.PaymentMethodSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PaymentMethodSearchButton.Cfg02_TablaSQL = Nothing
        Me.PaymentMethodSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PaymentMethodSearchButton.Cfg04_WhereSQL = ""
        Me.PaymentMethodSearchButton.Cfg05_OrderBySQL = ""
        Me.PaymentMethodSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PaymentMethodSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodSearchButton.Location = New System.Drawing.Point(620, 187)
        Me.PaymentMethodSearchButton.Name = "BuscarFormaPago"
        Me.PaymentMethodSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.PaymentMethodSearchButton.TabIndex = 476
        Me.PaymentMethodSearchButton.TabStop = False
        Me.PaymentMethodSearchButton.Text = "..."
        Me.PaymentMethodSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PaymentMethodSearchButton.UseVisualStyleBackColor = True
        '
        'PedidosProgramadosForm
        '
        Me.ClientSize = New System.Drawing.Size(904, 704)
        Me.Name = "FormPedidosProgramadosGestion"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.ProgrammedOrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Pedido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me.Delegacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TotalsPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ProgrammedOrderPage.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderLinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailTabControl.ResumeLayout(False)
        CType(Me.GeneralTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GeneralTabControl.ResumeLayout(False)
        Me.ActionToolStrip.ResumeLayout(False)
        Me.ActionToolStrip.PerformLayout()
        CType(Me.Representante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GeneralTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents ProgrammedOrderPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents DetailTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents DetailSharedPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClientMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ClientSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PaymentMethodLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PaymentMethodMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents BuscarDelegacion As CapaUtil.TellaNoBotonClick
    Friend WithEvents TotalsPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ActionToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents PrintOrderButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Num_Pedido As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OrderHeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProgrammedOrdersDataSet As CapaDatos_Gestion.DsPedidosProgramados
    Friend WithEvents Serie As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Codigo_Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Direccion2_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion1_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Nombre_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CP_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Poblacion_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Provincia_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents OrderLinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Total_Pedido As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Rec As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Ivas As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Bases As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Delegacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Direccion2_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion1_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Nombre_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CP_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EMail_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Provincia_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Poblacion_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Base1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Iva5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Iva4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Iva3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Iva2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Iva1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Iva5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Iva4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Iva3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Iva2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Iva1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Rec5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Rec4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Rec3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Rec2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Rec1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Rec5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Rec4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Rec3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Rec2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Rec1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalsPageBaseTotal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalsPageTaxTotal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalsPageSurchargeTotal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalsPageOrderTotal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Pedido_Desactivado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Viernes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Jueves As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Miercoles As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Martes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Lunes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Todos_Los_Dias As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Domingo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Sabado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TransferToDeliveryNoteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TransferToManufacturingButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UpdatePricesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Nombre_Representante As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SalesRepMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_ClienteLabel As System.Windows.Forms.Label
    Friend WithEvents Num_AlbaranLabel As System.Windows.Forms.Label
    Friend WithEvents SeriesCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DelegacionLabel As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DelegationAddressLabel As System.Windows.Forms.Label
    Friend WithEvents TotalOrderCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TotalTaxCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalBaseCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SurchargeAmountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TaxAmountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SurchargePercentCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TaxPercentCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents BaseCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents RepresentanteLabel As System.Windows.Forms.Label
    Friend WithEvents BuscarRepresentante As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Representante As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PaymentMethodSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Forma_Pago As CapaUtil.TellaNoEditorNumerico
End Class
