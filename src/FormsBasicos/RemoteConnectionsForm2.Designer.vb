<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemoteConnectionsForm2
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ConexionesRemotas", -1)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IpDatos")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuertoDatos")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IpWcf")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuertoWcf")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InstanciaSQL")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Usuario")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Password")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuertoBroadcast")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoConexionDatos")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ugTEPruebas = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SKUPLabel = New System.Windows.Forms.Label()
        Me.DireccionLocalLabel = New System.Windows.Forms.Label()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.ug_conexiones = New CapaUtil.TellaNoGrid()
        Me.DsConexionesRemotasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConexionesRemotas1 = New CapaUtil.DsConexionesRemotas()
        Me.MtoGridErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.NuevaConexionGroupbox = New System.Windows.Forms.GroupBox()
        Me.VerConexionActualTellaNoBoton = New CapaUtil.TellaNoBotonClick()
        Me.PanelOpcionesAvanzadas = New System.Windows.Forms.Panel()
        Me.PuertoDatosEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TipoConexionDatosOption = New CapaUtil.TellaNoEditorOption()
        Me.lb_instancia = New System.Windows.Forms.Label()
        Me.lb_usuario = New System.Windows.Forms.Label()
        Me.UsuarioTxt = New CapaUtil.TellaNoEditorTexto()
        Me.lb_Puerto = New System.Windows.Forms.Label()
        Me.InstanciaTxt = New CapaUtil.TellaNoEditorTexto()
        Me.lb_password = New System.Windows.Forms.Label()
        Me.PasswordTxt = New CapaUtil.TellaNoEditorTexto()
        Me.ServidorBloqueosTxt = New CapaUtil.TellaNoEditorTexto()
        Me.InicializarDatosButton = New CapaUtil.TellaNoBotonClick()
        Me.ServidorSQLTxt = New CapaUtil.TellaNoEditorTexto()
        Me.DescripcionText = New CapaUtil.TellaNoEditorTexto()
        Me.AnyadirButton = New CapaUtil.TellaNoBotonClick()
        Me.EliminarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AyudaButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SalirButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Btn_ProbarConexion = New CapaUtil.TellaNoBotonSinFoco()
        Me.ListBoxPruebaConexion = New System.Windows.Forms.ListBox()
        Me.ConectarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ugTEPruebas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ug_conexiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConexionesRemotasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConexionesRemotas1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MtoGridErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NuevaConexionGroupbox.SuspendLayout()
        Me.PanelOpcionesAvanzadas.SuspendLayout()
        CType(Me.PuertoDatosEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TipoConexionDatosOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuarioTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstanciaTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServidorBloqueosTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServidorSQLTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AyudaButton)
        Me.PanelPie.Controls.Add(Me.ConectarButton)
        Me.PanelPie.Controls.Add(Me.EliminarButton)
        Me.PanelPie.Controls.Add(Me.SalirButton)
        Me.PanelPie.Controls.Add(Me.Btn_ProbarConexion)
        Me.PanelPie.Location = New System.Drawing.Point(0, 424)
        Me.PanelPie.Size = New System.Drawing.Size(952, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ugTEPruebas)
        Me.PanelPpal.Size = New System.Drawing.Size(952, 493)
        Me.PanelPpal.Controls.SetChildIndex(Me.ugTEPruebas, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ugTEPruebas
        '
        Me.ugTEPruebas.Location = New System.Drawing.Point(3, 400)
        Me.ugTEPruebas.Name = "UltraTextEditor1"
        Me.ugTEPruebas.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ugTEPruebas.Size = New System.Drawing.Size(10, 27)
        Me.ugTEPruebas.TabIndex = 51
        Me.ugTEPruebas.Text = "utxt_pass"
        Me.ugTEPruebas.Visible = False
        '
        'SKUPLabel
        '
        Me.SKUPLabel.AutoSize = True
        Me.SKUPLabel.Location = New System.Drawing.Point(496, 61)
        Me.SKUPLabel.Name = "IpWcfLabel"
        Me.SKUPLabel.Size = New System.Drawing.Size(111, 15)
        Me.SKUPLabel.TabIndex = 4
        Me.SKUPLabel.Text = "Servidor Bloqueos"
        '
        'DireccionLocalLabel
        '
        Me.DireccionLocalLabel.AutoSize = True
        Me.DireccionLocalLabel.Location = New System.Drawing.Point(6, 60)
        Me.DireccionLocalLabel.Name = "IpDatosLabel"
        Me.DireccionLocalLabel.Size = New System.Drawing.Size(82, 15)
        Me.DireccionLocalLabel.TabIndex = 2
        Me.DireccionLocalLabel.Text = "Servidor SQL"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Location = New System.Drawing.Point(7, 32)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 0
        Me.DescripcionLabel.Text = "Descripción"
        '
        'ug_conexiones
        '
        Me.ug_conexiones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ug_conexiones.ArribaAbajo = False
        Me.ug_conexiones.AsignarLayoutEdicion = False
        Me.ug_conexiones.AsignarLayoutLectura = True
        Me.ug_conexiones.BloquearEdicion = False
        Me.ug_conexiones.DataSource = Me.DsConexionesRemotasBindingSource
        UltraGridColumn2.Header.Caption = "Código"
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(60, 0)
        UltraGridColumn2.Width = 121
        UltraGridColumn3.Header.Caption = "Descripción"
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(250, 0)
        UltraGridColumn3.Width = 226
        UltraGridColumn4.Header.Caption = "Servidor de Datos"
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(250, 0)
        UltraGridColumn4.Width = 287
        UltraGridColumn9.Header.Caption = "Puerto Datos"
        UltraGridColumn9.Header.VisiblePosition = 3
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.Width = 125
        UltraGridColumn5.Header.Caption = "Servidor WCF"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(250, 0)
        UltraGridColumn5.Width = 226
        UltraGridColumn6.Header.Caption = "Puerto WCF"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 117
        UltraGridColumn10.Header.Caption = "Instancia SQL"
        UltraGridColumn10.Header.VisiblePosition = 6
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(250, 0)
        UltraGridColumn10.Width = 159
        UltraGridColumn11.Header.VisiblePosition = 7
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Width = 195
        UltraGridColumn12.Header.VisiblePosition = 8
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.Width = 242
        UltraGridColumn7.Header.VisiblePosition = 9
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 10
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn9, UltraGridColumn5, UltraGridColumn6, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn7, UltraGridColumn8})
        Me.ug_conexiones.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ug_conexiones.DisplayLayout.MaxColScrollRegions = 1
        Me.ug_conexiones.DisplayLayout.MaxRowScrollRegions = 1
        Me.ug_conexiones.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ug_conexiones.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ug_conexiones.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ug_conexiones.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ug_conexiones.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ug_conexiones.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance22.BackColor = System.Drawing.Color.Lavender
        Appearance22.BackColor2 = System.Drawing.Color.SlateGray
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance22.FontData.BoldAsString = "True"
        Appearance22.FontData.Name = "Arial"
        Appearance22.FontData.SizeInPoints = 9.0!
        Appearance22.ForeColor = System.Drawing.Color.Black
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ug_conexiones.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.ug_conexiones.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ug_conexiones.DisplayLayout.Override.RowAlternateAppearance = Appearance1
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.ug_conexiones.DisplayLayout.Override.RowAppearance = Appearance3
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Me.ug_conexiones.DisplayLayout.Override.RowSelectorAppearance = Appearance2
        Me.ug_conexiones.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ug_conexiones.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ug_conexiones.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ug_conexiones.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance25.BackColor = System.Drawing.Color.SlateGray
        Appearance25.FontData.BoldAsString = "True"
        Appearance25.FontData.Name = "Arial"
        Appearance25.FontData.SizeInPoints = 9.0!
        Appearance25.ForeColor = System.Drawing.Color.White
        Me.ug_conexiones.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance25
        Me.ug_conexiones.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ug_conexiones.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ug_conexiones.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ug_conexiones.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ug_conexiones.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ug_conexiones.Location = New System.Drawing.Point(6, 218)
        Me.ug_conexiones.Name = "ug_conexiones"
        Me.ug_conexiones.Size = New System.Drawing.Size(928, 188)
        Me.ug_conexiones.TabIndex = 2
        '
        'DsConexionesRemotasBindingSource
        '
        Me.DsConexionesRemotasBindingSource.DataMember = "ConexionesRemotas"
        Me.DsConexionesRemotasBindingSource.DataSource = Me.DsConexionesRemotas1
        '
        'DsConexionesRemotas1
        '
        Me.DsConexionesRemotas1.DataSetName = "DsConexionesRemotas"
        Me.DsConexionesRemotas1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MtoGridErrorProvider
        '
        Me.MtoGridErrorProvider.ContainerControl = Me
        '
        'NuevaConexionGroupbox
        '
        Me.NuevaConexionGroupbox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NuevaConexionGroupbox.Controls.Add(Me.VerConexionActualTellaNoBoton)
        Me.NuevaConexionGroupbox.Controls.Add(Me.PanelOpcionesAvanzadas)
        Me.NuevaConexionGroupbox.Controls.Add(Me.ServidorBloqueosTxt)
        Me.NuevaConexionGroupbox.Controls.Add(Me.InicializarDatosButton)
        Me.NuevaConexionGroupbox.Controls.Add(Me.ServidorSQLTxt)
        Me.NuevaConexionGroupbox.Controls.Add(Me.DescripcionText)
        Me.NuevaConexionGroupbox.Controls.Add(Me.AnyadirButton)
        Me.NuevaConexionGroupbox.Controls.Add(Me.SKUPLabel)
        Me.NuevaConexionGroupbox.Controls.Add(Me.DireccionLocalLabel)
        Me.NuevaConexionGroupbox.Controls.Add(Me.DescripcionLabel)
        Me.NuevaConexionGroupbox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NuevaConexionGroupbox.Location = New System.Drawing.Point(6, 2)
        Me.NuevaConexionGroupbox.Name = "NuevaConexionGroupbox"
        Me.NuevaConexionGroupbox.Size = New System.Drawing.Size(928, 209)
        Me.NuevaConexionGroupbox.TabIndex = 0
        Me.NuevaConexionGroupbox.TabStop = False
        Me.NuevaConexionGroupbox.Text = "NUEVA CONEXIÓN"
        '
        'VerConexionActualTellaNoBoton
        '
        Me.VerConexionActualTellaNoBoton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VerConexionActualTellaNoBoton.BackColor = System.Drawing.Color.Transparent
        Me.VerConexionActualTellaNoBoton.CausesValidation = False
        Me.VerConexionActualTellaNoBoton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerConexionActualTellaNoBoton.Location = New System.Drawing.Point(360, 170)
        Me.VerConexionActualTellaNoBoton.Name = "VerConexionActualTellaNoBoton"
        Me.VerConexionActualTellaNoBoton.Size = New System.Drawing.Size(164, 33)
        Me.VerConexionActualTellaNoBoton.TabIndex = 56
        Me.VerConexionActualTellaNoBoton.TabStop = False
        Me.VerConexionActualTellaNoBoton.Text = "Conexión Actual"
        Me.VerConexionActualTellaNoBoton.UseVisualStyleBackColor = False
        '
        'PanelOpcionesAvanzadas
        '
        Me.PanelOpcionesAvanzadas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.PuertoDatosEditorNumerico)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.GroupBox1)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.lb_instancia)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.lb_usuario)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.UsuarioTxt)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.lb_Puerto)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.InstanciaTxt)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.lb_password)
        Me.PanelOpcionesAvanzadas.Controls.Add(Me.PasswordTxt)
        Me.PanelOpcionesAvanzadas.Location = New System.Drawing.Point(0, 86)
        Me.PanelOpcionesAvanzadas.Name = "PanelOpcionesAvanzadas"
        Me.PanelOpcionesAvanzadas.Size = New System.Drawing.Size(922, 77)
        Me.PanelOpcionesAvanzadas.TabIndex = 59
        '
        'PuertoDatosEditorNumerico
        '
        Me.PuertoDatosEditorNumerico.Location = New System.Drawing.Point(619, 17)
        Me.PuertoDatosEditorNumerico.Name = "PuertoDatosEditorNumerico"
        Me.PuertoDatosEditorNumerico.Size = New System.Drawing.Size(54, 22)
        Me.PuertoDatosEditorNumerico.TabIndex = 62
        Me.PuertoDatosEditorNumerico.Value = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TipoConexionDatosOption)
        Me.GroupBox1.Location = New System.Drawing.Point(319, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(163, 66)
        Me.GroupBox1.TabIndex = 61
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo de Conexión SQL"
        '
        'TipoConexionDatosOption
        '
        Appearance27.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TipoConexionDatosOption.Appearance = Appearance27
        Me.TipoConexionDatosOption.BackColor = System.Drawing.Color.Transparent
        Me.TipoConexionDatosOption.BloquearEdicion = False
        Me.TipoConexionDatosOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TipoConexionDatosOption.CheckedIndex = 0
        Me.TipoConexionDatosOption.ItemAppearance = Appearance28
        Appearance29.FontData.BoldAsString = "True"
        Appearance29.FontData.Name = "Arial"
        Appearance29.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance29
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Puerto "
        Appearance30.FontData.BoldAsString = "True"
        Appearance30.FontData.Name = "Arial"
        Appearance30.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance30
        ValueListItem2.DataValue = 0
        ValueListItem2.DisplayText = "Instancia"
        Me.TipoConexionDatosOption.Items.Add(ValueListItem1)
        Me.TipoConexionDatosOption.Items.Add(ValueListItem2)
        Me.TipoConexionDatosOption.ItemSpacingVertical = 2
        Me.TipoConexionDatosOption.Location = New System.Drawing.Point(6, 18)
        Me.TipoConexionDatosOption.Name = "TipoConexionDatosOption"
        Me.TipoConexionDatosOption.Size = New System.Drawing.Size(153, 41)
        Me.TipoConexionDatosOption.TabIndex = 58
        Me.TipoConexionDatosOption.Text = "Puerto "
        Me.TipoConexionDatosOption.TextIndentation = 2
        '
        'lb_instancia
        '
        Me.lb_instancia.AutoSize = True
        Me.lb_instancia.Location = New System.Drawing.Point(496, 48)
        Me.lb_instancia.Name = "lb_instancia"
        Me.lb_instancia.Size = New System.Drawing.Size(86, 15)
        Me.lb_instancia.TabIndex = 60
        Me.lb_instancia.Text = "Instancia SQL"
        '
        'lb_usuario
        '
        Me.lb_usuario.AutoSize = True
        Me.lb_usuario.Location = New System.Drawing.Point(9, 20)
        Me.lb_usuario.Name = "lb_usuario"
        Me.lb_usuario.Size = New System.Drawing.Size(51, 15)
        Me.lb_usuario.TabIndex = 53
        Me.lb_usuario.Text = "Usuario"
        '
        'UsuarioTxt
        '
        Me.UsuarioTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsuarioTxt.Location = New System.Drawing.Point(133, 18)
        Me.UsuarioTxt.MaxLength = 50
        Me.UsuarioTxt.Name = "UsuarioTxt"
        Me.UsuarioTxt.Size = New System.Drawing.Size(155, 22)
        Me.UsuarioTxt.TabIndex = 4
        '
        'lb_Puerto
        '
        Me.lb_Puerto.AutoSize = True
        Me.lb_Puerto.Location = New System.Drawing.Point(496, 20)
        Me.lb_Puerto.Name = "lb_Puerto"
        Me.lb_Puerto.Size = New System.Drawing.Size(45, 15)
        Me.lb_Puerto.TabIndex = 55
        Me.lb_Puerto.Text = "Puerto"
        '
        'InstanciaTxt
        '
        Me.InstanciaTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstanciaTxt.Location = New System.Drawing.Point(619, 45)
        Me.InstanciaTxt.MaxLength = 50
        Me.InstanciaTxt.Name = "InstanciaTxt"
        Me.InstanciaTxt.Size = New System.Drawing.Size(279, 22)
        Me.InstanciaTxt.TabIndex = 6
        '
        'lb_password
        '
        Me.lb_password.AutoSize = True
        Me.lb_password.Location = New System.Drawing.Point(9, 48)
        Me.lb_password.Name = "lb_password"
        Me.lb_password.Size = New System.Drawing.Size(65, 15)
        Me.lb_password.TabIndex = 54
        Me.lb_password.Text = "Password"
        '
        'PasswordTxt
        '
        Me.PasswordTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTxt.Location = New System.Drawing.Point(132, 45)
        Me.PasswordTxt.MaxLength = 50
        Me.PasswordTxt.Name = "PasswordTxt"
        Me.PasswordTxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTxt.Size = New System.Drawing.Size(177, 22)
        Me.PasswordTxt.TabIndex = 5
        '
        'ServidorBloqueosTxt
        '
        Me.ServidorBloqueosTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServidorBloqueosTxt.Location = New System.Drawing.Point(620, 58)
        Me.ServidorBloqueosTxt.MaxLength = 50
        Me.ServidorBloqueosTxt.Name = "ServidorBloqueosTxt"
        Me.ServidorBloqueosTxt.Size = New System.Drawing.Size(280, 22)
        Me.ServidorBloqueosTxt.TabIndex = 3
        '
        'InicializarDatosButton
        '
        Me.InicializarDatosButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InicializarDatosButton.BackColor = System.Drawing.Color.Transparent
        Me.InicializarDatosButton.CausesValidation = False
        Me.InicializarDatosButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InicializarDatosButton.Location = New System.Drawing.Point(13, 170)
        Me.InicializarDatosButton.Name = "InicializarDatosButton"
        Me.InicializarDatosButton.Size = New System.Drawing.Size(164, 33)
        Me.InicializarDatosButton.TabIndex = 8
        Me.InicializarDatosButton.TabStop = False
        Me.InicializarDatosButton.Text = "Inicializar Datos"
        Me.InicializarDatosButton.UseVisualStyleBackColor = False
        '
        'ServidorSQLTxt
        '
        Me.ServidorSQLTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServidorSQLTxt.Location = New System.Drawing.Point(131, 58)
        Me.ServidorSQLTxt.MaxLength = 50
        Me.ServidorSQLTxt.Name = "ServidorSQLTxt"
        Me.ServidorSQLTxt.Size = New System.Drawing.Size(280, 22)
        Me.ServidorSQLTxt.TabIndex = 2
        '
        'DescripcionText
        '
        Me.DescripcionText.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionText.Location = New System.Drawing.Point(131, 30)
        Me.DescripcionText.MaxLength = 40
        Me.DescripcionText.Name = "DescripcionText"
        Me.DescripcionText.Size = New System.Drawing.Size(769, 22)
        Me.DescripcionText.TabIndex = 1
        '
        'AnyadirButton
        '
        Me.AnyadirButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AnyadirButton.BackColor = System.Drawing.Color.Transparent
        Me.AnyadirButton.CausesValidation = False
        Me.AnyadirButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnyadirButton.Location = New System.Drawing.Point(739, 170)
        Me.AnyadirButton.Name = "AnyadirButton"
        Me.AnyadirButton.Size = New System.Drawing.Size(164, 33)
        Me.AnyadirButton.TabIndex = 7
        Me.AnyadirButton.TabStop = False
        Me.AnyadirButton.Text = "Añadir Nueva Conexión"
        Me.AnyadirButton.UseVisualStyleBackColor = False
        '
        'EliminarButton
        '
        Me.EliminarButton.Appearance = Appearance31
        Me.EliminarButton.BackColor = System.Drawing.Color.Transparent
        Me.EliminarButton.ConHover = True
        Me.EliminarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EliminarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EliminarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.EliminarButton.Image = Nothing
        Me.EliminarButton.Location = New System.Drawing.Point(599, 16)
        Me.EliminarButton.Name = "EliminarButton"
        Me.EliminarButton.PressedAppearance = Appearance31
        Me.EliminarButton.Size = New System.Drawing.Size(141, 35)
        Me.EliminarButton.TabIndex = 10
        Me.EliminarButton.Text = "Eliminar Conexión"
        Me.EliminarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EliminarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AyudaButton
        '
        Me.AyudaButton.Appearance = Appearance32
        Me.AyudaButton.BackColor = System.Drawing.Color.Transparent
        Me.AyudaButton.ConHover = True
        Me.AyudaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AyudaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AyudaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.AyudaButton.Image = Nothing
        Me.AyudaButton.Location = New System.Drawing.Point(30, 16)
        Me.AyudaButton.Name = "AyudaButton"
        Me.AyudaButton.PressedAppearance = Appearance32
        Me.AyudaButton.Size = New System.Drawing.Size(116, 35)
        Me.AyudaButton.TabIndex = 11
        Me.AyudaButton.Text = "Ayuda"
        Me.AyudaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AyudaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SalirButton
        '
        Me.SalirButton.Appearance = Appearance33
        Me.SalirButton.BackColor = System.Drawing.Color.Transparent
        Me.SalirButton.ConHover = True
        Me.SalirButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SalirButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.SalirButton.Image = Nothing
        Me.SalirButton.Location = New System.Drawing.Point(804, 16)
        Me.SalirButton.Name = "SalirButton"
        Me.SalirButton.PressedAppearance = Appearance33
        Me.SalirButton.Size = New System.Drawing.Size(116, 35)
        Me.SalirButton.TabIndex = 12
        Me.SalirButton.Text = "Salir"
        Me.SalirButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SalirButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Btn_ProbarConexion
        '
        Me.Btn_ProbarConexion.Appearance = Appearance4
        Me.Btn_ProbarConexion.BackColor = System.Drawing.Color.Transparent
        Me.Btn_ProbarConexion.ConHover = True
        Me.Btn_ProbarConexion.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Btn_ProbarConexion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ProbarConexion.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.Btn_ProbarConexion.Image = Nothing
        Me.Btn_ProbarConexion.Location = New System.Drawing.Point(239, 16)
        Me.Btn_ProbarConexion.Name = "Btn_ProbarConexion"
        Me.Btn_ProbarConexion.PressedAppearance = Appearance4
        Me.Btn_ProbarConexion.Size = New System.Drawing.Size(141, 35)
        Me.Btn_ProbarConexion.TabIndex = 55
        Me.Btn_ProbarConexion.Text = "Probar Conexión"
        Me.Btn_ProbarConexion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Btn_ProbarConexion.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ListBoxPruebaConexion
        '
        Me.ListBoxPruebaConexion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxPruebaConexion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxPruebaConexion.ItemHeight = 16
        Me.ListBoxPruebaConexion.Location = New System.Drawing.Point(188, 230)
        Me.ListBoxPruebaConexion.Name = "ListBoxPruebaConexion"
        Me.ListBoxPruebaConexion.Size = New System.Drawing.Size(562, 180)
        Me.ListBoxPruebaConexion.TabIndex = 83
        '
        'ConectarButton
        '
        Me.ConectarButton.Appearance = Appearance5
        Me.ConectarButton.BackColor = System.Drawing.Color.Transparent
        Me.ConectarButton.ConHover = True
        Me.ConectarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConectarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConectarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.ConectarButton.Image = Nothing
        Me.ConectarButton.Location = New System.Drawing.Point(419, 16)
        Me.ConectarButton.Name = "ConectarButton"
        Me.ConectarButton.PressedAppearance = Appearance5
        Me.ConectarButton.Size = New System.Drawing.Size(141, 35)
        Me.ConectarButton.TabIndex = 84
        Me.ConectarButton.Text = "Conectar en Red"
        Me.ConectarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConectarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.NuevaConexionGroupbox)
        Me.Panel1.Controls.Add(Me.ListBoxPruebaConexion)
        Me.Panel1.Controls.Add(Me.ug_conexiones)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(940, 411)
        Me.Panel1.TabIndex = 84
        '
        'RemoteConnectionsForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(952, 493)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormConexionesRemotas"
        Me.ShowInTaskbar = False
        Me.Text = "CONFIGURACIÓN CONEXIONES REMOTAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.ugTEPruebas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ug_conexiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConexionesRemotasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConexionesRemotas1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MtoGridErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NuevaConexionGroupbox.ResumeLayout(False)
        Me.NuevaConexionGroupbox.PerformLayout()
        Me.PanelOpcionesAvanzadas.ResumeLayout(False)
        Me.PanelOpcionesAvanzadas.PerformLayout()
        CType(Me.PuertoDatosEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TipoConexionDatosOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuarioTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstanciaTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServidorBloqueosTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServidorSQLTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ugTEPruebas As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents DsConexionesRemotasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConexionesRemotas1 As CapaUtil.DsConexionesRemotas
    Public WithEvents ug_conexiones As CapaUtil.TellaNoGrid
    Friend WithEvents MtoGridErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents SKUPLabel As System.Windows.Forms.Label
    Friend WithEvents DireccionLocalLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents NuevaConexionGroupbox As System.Windows.Forms.GroupBox

#Region "Declaraciones de Variables Globales"

    Friend WithEvents AnyadirButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DescripcionText As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ServidorSQLTxt As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ServidorBloqueosTxt As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PasswordTxt As CapaUtil.TellaNoEditorTexto
    Friend WithEvents InicializarDatosButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InstanciaTxt As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EliminarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AyudaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SalirButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UsuarioTxt As CapaUtil.TellaNoEditorTexto
    Friend WithEvents lb_usuario As System.Windows.Forms.Label
    Friend WithEvents lb_password As System.Windows.Forms.Label
    Friend WithEvents lb_Puerto As System.Windows.Forms.Label
    Friend WithEvents Btn_ProbarConexion As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ListBoxPruebaConexion As System.Windows.Forms.ListBox
    Friend WithEvents ConectarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PanelOpcionesAvanzadas As System.Windows.Forms.Panel
    Friend WithEvents TipoConexionDatosOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents VerConexionActualTellaNoBoton As CapaUtil.TellaNoBotonClick
    Friend WithEvents lb_instancia As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PuertoDatosEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Private Panel1 As System.Windows.Forms.Panel

#End Region

End Class
