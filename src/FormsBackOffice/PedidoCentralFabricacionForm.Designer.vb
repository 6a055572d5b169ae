<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PedidoCentralFabricacionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PedidosCentral_Cabecera", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Pedido")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pedido")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Entrega")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Envio")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_AlbaC")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Envio_Propio")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Traspasos")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_AlbaVenta")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Fabricacion")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_PedidosCentral_Lineas_PedidosCentral_Cabecera")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_PedidosCentral_Lineas_PedidosCentral_Cabecera", 0)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Pedido")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Pedidas")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Enviadas")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_1")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_2")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_3")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BuscadorAlmacenDestino = New CapaUtil.TellaNoBotonBuscador()
        Me.DescripcionAlmacenDestino = New CapaUtil.TellaNoLabelAsociado()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EditorAlmacenDestino = New CapaUtil.TellaNoEditorNumerico()
        Me.BuscadorAlmacenOrigen = New CapaUtil.TellaNoBotonBuscador()
        Me.DescripcionAlmacenOrigen = New CapaUtil.TellaNoLabelAsociado()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EditorTipoCriterio = New CapaUtil.TellaNoEditorOption()
        Me.EditorAlmacenOrigen = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EditorFecha = New CapaUtil.TellaNoEditorFecha()
        Me.BotonCancelar = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonAceptar = New CapaUtil.TellaNoBotonSinFoco()
        Me.DatosPedidosCentral = New CapaDatos_Stocks.DsPedidosCentral()
        Me.UG = New CapaUtil.TellaNoGrid()
        Me.PedidosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BotonCargar = New CapaUtil.TellaNoBotonClick()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.EditorAlmacenDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditorTipoCriterio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditorAlmacenOrigen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditorFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatosPedidosCentral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PedidosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.BotonCancelar)
        Me.PanelPie.Controls.Add(Me.BotonAceptar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 357)
        Me.PanelPie.Size = New System.Drawing.Size(760, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(760, 426)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BuscadorAlmacenDestino)
        Me.GroupBox2.Controls.Add(Me.DescripcionAlmacenDestino)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.EditorAlmacenDestino)
        Me.GroupBox2.Controls.Add(Me.BuscadorAlmacenOrigen)
        Me.GroupBox2.Controls.Add(Me.DescripcionAlmacenOrigen)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.EditorTipoCriterio)
        Me.GroupBox2.Controls.Add(Me.EditorAlmacenOrigen)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 243)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(733, 92)
        Me.GroupBox2.TabIndex = 95
        Me.GroupBox2.TabStop = False
        '
        'BuscadorAlmacenDestino
        '
        Me.BuscadorAlmacenDestino.CausesValidation = False
        Me.BuscadorAlmacenDestino.Cfg01_ControlEnlace = Nothing
        Me.BuscadorAlmacenDestino.Cfg02_TablaSQL = Nothing
        Me.BuscadorAlmacenDestino.Cfg03_ColumnasSQL = "*"
        Me.BuscadorAlmacenDestino.Cfg04_WhereSQL = ""
        Me.BuscadorAlmacenDestino.Cfg05_OrderBySQL = ""
        Me.BuscadorAlmacenDestino.Cfg06_Enlazado_A_Clave = False
        Me.BuscadorAlmacenDestino.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscadorAlmacenDestino.Location = New System.Drawing.Point(232, 56)
        Me.BuscadorAlmacenDestino.Name = "BuscarAlma2"
        Me.BuscadorAlmacenDestino.Size = New System.Drawing.Size(30, 22)
        Me.BuscadorAlmacenDestino.TabIndex = 429
        Me.BuscadorAlmacenDestino.TabStop = False
        Me.BuscadorAlmacenDestino.Text = "..."
        Me.BuscadorAlmacenDestino.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscadorAlmacenDestino.UseVisualStyleBackColor = True
        '
        'DescripcionAlmacenDestino
        '
        Me.DescripcionAlmacenDestino.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescripcionAlmacenDestino.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescripcionAlmacenDestino.Cfg01_ControlEnlace = Nothing
        Me.DescripcionAlmacenDestino.cfg02_TablaLectura = Nothing
        Me.DescripcionAlmacenDestino.cfg03_ColumnaLectura = Nothing
        Me.DescripcionAlmacenDestino.cfg04_ColumnaMostrar = Nothing
        Me.DescripcionAlmacenDestino.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DescripcionAlmacenDestino.Location = New System.Drawing.Point(278, 56)
        Me.DescripcionAlmacenDestino.Name = "CAAlma2"
        Me.DescripcionAlmacenDestino.Size = New System.Drawing.Size(242, 22)
        Me.DescripcionAlmacenDestino.TabIndex = 428
        Me.DescripcionAlmacenDestino.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 15)
        Me.Label2.TabIndex = 427
        Me.Label2.Text = "Almacén Destino"
        '
        'EditorAlmacenDestino
        '
        Me.EditorAlmacenDestino.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EditorAlmacenDestino.Location = New System.Drawing.Point(134, 56)
        Me.EditorAlmacenDestino.Name = "Alma2"
        Me.EditorAlmacenDestino.Size = New System.Drawing.Size(81, 22)
        Me.EditorAlmacenDestino.TabIndex = 426
        Me.EditorAlmacenDestino.Value = Nothing
        '
        'BuscadorAlmacenOrigen
        '
        Me.BuscadorAlmacenOrigen.CausesValidation = False
        Me.BuscadorAlmacenOrigen.Cfg01_ControlEnlace = Nothing
        Me.BuscadorAlmacenOrigen.Cfg02_TablaSQL = Nothing
        Me.BuscadorAlmacenOrigen.Cfg03_ColumnasSQL = "*"
        Me.BuscadorAlmacenOrigen.Cfg04_WhereSQL = ""
        Me.BuscadorAlmacenOrigen.Cfg05_OrderBySQL = ""
        Me.BuscadorAlmacenOrigen.Cfg06_Enlazado_A_Clave = False
        Me.BuscadorAlmacenOrigen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscadorAlmacenOrigen.Location = New System.Drawing.Point(232, 23)
        Me.BuscadorAlmacenOrigen.Name = "BuscarAlma1"
        Me.BuscadorAlmacenOrigen.Size = New System.Drawing.Size(30, 22)
        Me.BuscadorAlmacenOrigen.TabIndex = 425
        Me.BuscadorAlmacenOrigen.TabStop = False
        Me.BuscadorAlmacenOrigen.Text = "..."
        Me.BuscadorAlmacenOrigen.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscadorAlmacenOrigen.UseVisualStyleBackColor = True
        '
        'DescripcionAlmacenOrigen
        '
        Me.DescripcionAlmacenOrigen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescripcionAlmacenOrigen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescripcionAlmacenOrigen.Cfg01_ControlEnlace = Nothing
        Me.DescripcionAlmacenOrigen.cfg02_TablaLectura = Nothing
        Me.DescripcionAlmacenOrigen.cfg03_ColumnaLectura = Nothing
        Me.DescripcionAlmacenOrigen.cfg04_ColumnaMostrar = Nothing
        Me.DescripcionAlmacenOrigen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DescripcionAlmacenOrigen.Location = New System.Drawing.Point(278, 23)
        Me.DescripcionAlmacenOrigen.Name = "CAAlma1"
        Me.DescripcionAlmacenOrigen.Size = New System.Drawing.Size(242, 22)
        Me.DescripcionAlmacenOrigen.TabIndex = 422
        Me.DescripcionAlmacenOrigen.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Almacén Origen"
        '
        'EditorTipoCriterio
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.EditorTipoCriterio.Appearance = Appearance1
        Me.EditorTipoCriterio.BackColor = System.Drawing.Color.Transparent
        Me.EditorTipoCriterio.BloquearEdicion = False
        Me.EditorTipoCriterio.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.EditorTipoCriterio.ItemAppearance = Appearance2
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.ItalicAsString = "False"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance3
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Por Uds. Pedidas"
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance4
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Por Uds. Enviadas"
        Me.EditorTipoCriterio.Items.Add(ValueListItem1)
        Me.EditorTipoCriterio.Items.Add(ValueListItem2)
        Me.EditorTipoCriterio.ItemSpacingVertical = 10
        Me.EditorTipoCriterio.Location = New System.Drawing.Point(559, 27)
        Me.EditorTipoCriterio.Name = "Tipo"
        Me.EditorTipoCriterio.Size = New System.Drawing.Size(152, 50)
        Me.EditorTipoCriterio.TabIndex = 4
        '
        'EditorAlmacenOrigen
        '
        Me.EditorAlmacenOrigen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EditorAlmacenOrigen.Location = New System.Drawing.Point(134, 23)
        Me.EditorAlmacenOrigen.Name = "Alma1"
        Me.EditorAlmacenOrigen.Size = New System.Drawing.Size(81, 22)
        Me.EditorAlmacenOrigen.TabIndex = 1
        Me.EditorAlmacenOrigen.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Fecha"
        '
        'EditorFecha
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.EditorFecha.Appearance = Appearance5
        Me.EditorFecha.DataFilter = ZFiltroGridFecha1
        Me.EditorFecha.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EditorFecha.Location = New System.Drawing.Point(82, 13)
        Me.EditorFecha.Name = "Fech"
        Me.EditorFecha.Size = New System.Drawing.Size(94, 22)
        Me.EditorFecha.TabIndex = 2
        '
        'BotonCancelar
        '
        Me.BotonCancelar.Appearance = Appearance6
        Me.BotonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.BotonCancelar.ConHover = True
        Me.BotonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BotonCancelar.Image = Nothing
        Me.BotonCancelar.Location = New System.Drawing.Point(39, 14)
        Me.BotonCancelar.Name = "btnCancelar"
        Me.BotonCancelar.PressedAppearance = Appearance6
        Me.BotonCancelar.Size = New System.Drawing.Size(154, 39)
        Me.BotonCancelar.TabIndex = 1
        Me.BotonCancelar.Text = "CANCELAR"
        Me.BotonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonCancelar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'BotonAceptar
        '
        Me.BotonAceptar.Appearance = Appearance7
        Me.BotonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.BotonAceptar.ConHover = True
        Me.BotonAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.BotonAceptar.Image = Nothing
        Me.BotonAceptar.Location = New System.Drawing.Point(574, 14)
        Me.BotonAceptar.Name = "btnAceptar"
        Me.BotonAceptar.PressedAppearance = Appearance7
        Me.BotonAceptar.Size = New System.Drawing.Size(154, 39)
        Me.BotonAceptar.TabIndex = 0
        Me.BotonAceptar.Text = "ACEPTAR"
        Me.BotonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonAceptar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'DatosPedidosCentral
        '
        Me.DatosPedidosCentral.DataSetName = "DsPedidosCentral"
        Me.DatosPedidosCentral.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UG
        '
        Me.UG.ArribaAbajo = False
        Me.UG.AsignarLayoutEdicion = True
        Me.UG.AsignarLayoutLectura = False
        Me.UG.BloquearEdicion = False
        Me.UG.DataSource = Me.PedidosBindingSource
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Appearance = Appearance8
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
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        UltraGridColumn14.Header.VisiblePosition = 0
        UltraGridColumn15.Header.VisiblePosition = 1
        UltraGridColumn16.Header.VisiblePosition = 2
        UltraGridColumn17.Header.VisiblePosition = 3
        UltraGridColumn18.Header.VisiblePosition = 4
        UltraGridColumn19.Header.VisiblePosition = 5
        UltraGridColumn20.Header.VisiblePosition = 6
        UltraGridColumn21.Header.VisiblePosition = 7
        UltraGridColumn22.Header.VisiblePosition = 8
        UltraGridColumn23.Header.VisiblePosition = 9
        UltraGridColumn24.Header.VisiblePosition = 10
        UltraGridColumn25.Header.VisiblePosition = 11
        UltraGridColumn26.Header.VisiblePosition = 12
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.UG.DisplayLayout.MaxColScrollRegions = 1
        Me.UG.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance9.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.FixedRowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance17
        Me.UG.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.UG.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.UG.Location = New System.Drawing.Point(307, 11)
        Me.UG.Name = "UG"
        Me.UG.Size = New System.Drawing.Size(434, 230)
        Me.UG.TabIndex = 96
        '
        'PedidosBindingSource
        '
        Me.PedidosBindingSource.DataMember = "PedidosCentral_Cabecera"
        Me.PedidosBindingSource.DataSource = Me.DatosPedidosCentral
        '
        'BotonCargar
        '
        Me.BotonCargar.BackColor = System.Drawing.Color.Transparent
        Me.BotonCargar.CausesValidation = False
        Me.BotonCargar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonCargar.Location = New System.Drawing.Point(200, 13)
        Me.BotonCargar.Name = "btnCargar"
        Me.BotonCargar.Size = New System.Drawing.Size(94, 22)
        Me.BotonCargar.TabIndex = 97
        Me.BotonCargar.TabStop = False
        Me.BotonCargar.Text = "CARGAR"
        Me.BotonCargar.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Red
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(8, 180)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(286, 61)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "ATENCIÓN: Se traspasarán a Fabricación solamente los artículos escandallados. Los artículos con coeficiente se ignorarán."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.EditorFecha)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.BotonCargar)
        Me.Panel1.Controls.Add(Me.UG)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(748, 342)
        Me.Panel1.TabIndex = 99
        '
        'PedidoCentralFabricacionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 426)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormPedidosCentralPedirFabricacion"
        Me.Text = "TRASPASAR A FABRICACIÓN"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.EditorAlmacenDestino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditorTipoCriterio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditorAlmacenOrigen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditorFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatosPedidosCentral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PedidosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents BuscadorAlmacenOrigen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DescripcionAlmacenOrigen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents EditorTipoCriterio As CapaUtil.TellaNoEditorOption
    Friend WithEvents EditorFecha As CapaUtil.TellaNoEditorFecha
    Friend WithEvents EditorAlmacenOrigen As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BotonCancelar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonAceptar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BuscadorAlmacenDestino As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DescripcionAlmacenDestino As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label2 As Label
    Friend WithEvents EditorAlmacenDestino As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DatosPedidosCentral As CapaDatos_Stocks.DsPedidosCentral
    Friend WithEvents UG As CapaUtil.TellaNoGrid
    Friend WithEvents PedidosBindingSource As BindingSource
    Friend WithEvents BotonCargar As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label5 As Label
    Friend WithEvents Panel1 As Panel
End Class
