<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HotelTransferConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BrimetiaPanel = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Brimetia_URL = New CapaUtil.TellaNoEditorTexto
        Me.BrimetiaBuscarServicioButton = New CapaUtil.TellaNoBotonBuscador
        Me.Brimetia_productIdname = New CapaUtil.TellaNoLabelAsociado
        Me.Brimetia_productId = New CapaUtil.TellaNoEditorNumerico
        Me.Brimetia_propertyId = New CapaUtil.TellaNoEditorNumerico
        Me.Brimetia_chainId = New CapaUtil.TellaNoEditorNumerico
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Brimetia_password = New CapaUtil.TellaNoEditorTexto
        Me.Label6 = New System.Windows.Forms.Label
        Me.Brimetia_user = New CapaUtil.TellaNoEditorTexto
        Me.HestiaPanel = New System.Windows.Forms.Panel
        Me.HestiaGetProductionAreasButton = New CapaUtil.TellaNoBotonMto
        Me.HestiaActivarLogCheck = New CapaUtil.TellaNoEditorCheck
        Me.LabelHestiaDefaultProductionArea = New System.Windows.Forms.Label
        Me.HestiaProductionAreaEditor = New CapaUtil.TellaNoEditorTexto
        Me.LabelHestiaIdEstablishment = New System.Windows.Forms.Label
        Me.HestiaIdEstablishmentEditor = New CapaUtil.TellaNoEditorTexto
        Me.LabelHestiaIdClient = New System.Windows.Forms.Label
        Me.HestiaIdClientEditor = New CapaUtil.TellaNoEditorTexto
        Me.LabelHestiaPassword = New System.Windows.Forms.Label
        Me.HestiaPasswordEditor = New CapaUtil.TellaNoEditorTexto
        Me.LabelHestiaUsername = New System.Windows.Forms.Label
        Me.HestiaUsernameEditor = New CapaUtil.TellaNoEditorTexto
        Me.ProbarConexionButton = New System.Windows.Forms.Button
        Me.RenverelHotelPanel = New System.Windows.Forms.Panel
        Me.AsciiFileGroup = New System.Windows.Forms.GroupBox
        Me.ActivatOpcionFicheroHabitaciones = New CapaUtil.TellaNoEditorCheck
        Me.btn_Fichero = New CapaUtil.TellaNoBotonClick
        Me.RutaFicheroHabitaciones = New CapaUtil.TellaNoEditorTexto
        Me.AvisarPreguntarSiFechasNoValidas = New CapaUtil.TellaNoEditorCheck
        Me.Label1 = New System.Windows.Forms.Label
        Me.AvisarPreguntarSiNoExisteHabitacion = New CapaUtil.TellaNoEditorCheck
        Me.AvisarPreguntarSiNoExisteFichero = New CapaUtil.TellaNoEditorCheck
        Me.Incluir_NumTicket_EnCargos = New CapaUtil.TellaNoEditorCheck
        Me.CodigoServicioLabel = New System.Windows.Forms.Label
        Me.CodigoServicioTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto
        Me.DescripcionServicioEditor = New CapaUtil.TellaNoEditorTexto
        Me.DescripcionServicioLabel = New System.Windows.Forms.Label
        Me.CargarBaseTotalOption = New CapaUtil.TellaNoEditorOption
        Me.GHotelPanel = New System.Windows.Forms.Panel
        Me.OpcAvanzadasCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.PanelAvanzadas = New System.Windows.Forms.Panel
        Me.DesglosarBasesCheck = New CapaUtil.TellaNoEditorCheck
        Me.LblPuerto = New System.Windows.Forms.Label
        Me.Puerto = New CapaUtil.TellaNoEditorNumerico
        Me.CodTerminalLabel = New CapaUtil.TellaNoLabelAsociado
        Me.DescTerminalLabel = New CapaUtil.TellaNoLabelAsociado
        Me.RutaLabel = New System.Windows.Forms.Label
        Me.RutaEditor = New CapaUtil.TellaNoEditorTexto
        Me.TipoTraspasoLabel = New System.Windows.Forms.Label
        Me.TipoTraspasoOption = New CapaUtil.TellaNoEditorOption
        Me.TerminalLabel = New System.Windows.Forms.Label
        Me.TerminalEditor = New CapaUtil.TellaNoEditorTexto
        Me.TabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.FileOpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfig_TraspasoHotel
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.BrimetiaPanel.SuspendLayout()
        CType(Me.Brimetia_URL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Brimetia_productId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Brimetia_propertyId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Brimetia_chainId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Brimetia_password, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Brimetia_user, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HestiaPanel.SuspendLayout()
        CType(Me.HestiaProductionAreaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HestiaIdEstablishmentEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HestiaIdClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HestiaPasswordEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HestiaUsernameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RenverelHotelPanel.SuspendLayout()
        Me.AsciiFileGroup.SuspendLayout()
        CType(Me.RutaFicheroHabitaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoServicioTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionServicioEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CargarBaseTotalOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GHotelPanel.SuspendLayout()
        Me.PanelAvanzadas.SuspendLayout()
        CType(Me.Puerto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RutaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoTraspasoOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(677, 603)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.TerminalEditor)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(658, 520)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.BrimetiaPanel)
        Me.GroupBox1.Controls.Add(Me.HestiaPanel)
        Me.GroupBox1.Controls.Add(Me.ProbarConexionButton)
        Me.GroupBox1.Controls.Add(Me.RenverelHotelPanel)
        Me.GroupBox1.Controls.Add(Me.GHotelPanel)
        Me.GroupBox1.Controls.Add(Me.CodTerminalLabel)
        Me.GroupBox1.Controls.Add(Me.DescTerminalLabel)
        Me.GroupBox1.Controls.Add(Me.RutaLabel)
        Me.GroupBox1.Controls.Add(Me.RutaEditor)
        Me.GroupBox1.Controls.Add(Me.TipoTraspasoLabel)
        Me.GroupBox1.Controls.Add(Me.TipoTraspasoOption)
        Me.GroupBox1.Controls.Add(Me.TerminalLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(636, 502)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'BrimetiaPanel
        '
        Me.BrimetiaPanel.Controls.Add(Me.Label7)
        Me.BrimetiaPanel.Controls.Add(Me.Brimetia_URL)
        Me.BrimetiaPanel.Controls.Add(Me.BrimetiaBuscarServicioButton)
        Me.BrimetiaPanel.Controls.Add(Me.Brimetia_productIdname)
        Me.BrimetiaPanel.Controls.Add(Me.Brimetia_productId)
        Me.BrimetiaPanel.Controls.Add(Me.Brimetia_propertyId)
        Me.BrimetiaPanel.Controls.Add(Me.Brimetia_chainId)
        Me.BrimetiaPanel.Controls.Add(Me.Label2)
        Me.BrimetiaPanel.Controls.Add(Me.Label3)
        Me.BrimetiaPanel.Controls.Add(Me.Label4)
        Me.BrimetiaPanel.Controls.Add(Me.Label5)
        Me.BrimetiaPanel.Controls.Add(Me.Brimetia_password)
        Me.BrimetiaPanel.Controls.Add(Me.Label6)
        Me.BrimetiaPanel.Controls.Add(Me.Brimetia_user)
        Me.BrimetiaPanel.Location = New System.Drawing.Point(15, 195)
        Me.BrimetiaPanel.Name = "PanelBrimetia"
        Me.BrimetiaPanel.Size = New System.Drawing.Size(599, 298)
        Me.BrimetiaPanel.TabIndex = 448
        Me.BrimetiaPanel.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(37, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 15)
        Me.Label7.TabIndex = 477
        Me.Label7.Text = "URL"
        '
        'Brimetia_URL
        '
        Me.Brimetia_URL.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Brimetia_URL", True))
        Me.Brimetia_URL.Location = New System.Drawing.Point(173, 38)
        Me.Brimetia_URL.Name = "Brimetia_URL"
        Me.Brimetia_URL.Size = New System.Drawing.Size(384, 22)
        Me.Brimetia_URL.TabIndex = 478
        '
        'BrimetiaBuscarServicioButton
        '
        Me.BrimetiaBuscarServicioButton.CausesValidation = False
        Me.BrimetiaBuscarServicioButton.Cfg01_ControlEnlace = Nothing
        Me.BrimetiaBuscarServicioButton.Cfg02_TablaSQL = Nothing
        Me.BrimetiaBuscarServicioButton.Cfg03_ColumnasSQL = "*"
        Me.BrimetiaBuscarServicioButton.Cfg04_WhereSQL = ""
        Me.BrimetiaBuscarServicioButton.Cfg05_OrderBySQL = ""
        Me.BrimetiaBuscarServicioButton.Cfg06_Enlazado_A_Clave = False
        Me.BrimetiaBuscarServicioButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrimetiaBuscarServicioButton.Location = New System.Drawing.Point(248, 180)
        Me.BrimetiaBuscarServicioButton.Name = "Brimetia_BtnBuscarServicio"
        Me.BrimetiaBuscarServicioButton.Size = New System.Drawing.Size(35, 22)
        Me.BrimetiaBuscarServicioButton.TabIndex = 476
        Me.BrimetiaBuscarServicioButton.TabStop = False
        Me.BrimetiaBuscarServicioButton.Text = "..."
        Me.BrimetiaBuscarServicioButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BrimetiaBuscarServicioButton.UseVisualStyleBackColor = True
        '
        'Brimetia_productIdname
        '
        Me.Brimetia_productIdname.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Brimetia_productIdname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Brimetia_productIdname.Cfg01_ControlEnlace = Nothing
        Me.Brimetia_productIdname.cfg02_TablaLectura = Nothing
        Me.Brimetia_productIdname.cfg03_ColumnaLectura = Nothing
        Me.Brimetia_productIdname.cfg04_ColumnaMostrar = Nothing
        Me.Brimetia_productIdname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "Brimetia_productIdname", True))
        Me.Brimetia_productIdname.Location = New System.Drawing.Point(289, 180)
        Me.Brimetia_productIdname.Name = "Brimetia_productIdname"
        Me.Brimetia_productIdname.Size = New System.Drawing.Size(268, 21)
        Me.Brimetia_productIdname.TabIndex = 475
        Me.Brimetia_productIdname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Brimetia_productIdname.UseMnemonic = False
        '
        'Brimetia_productId
        '
        Me.Brimetia_productId.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Brimetia_productId", True))
        Me.Brimetia_productId.Location = New System.Drawing.Point(173, 179)
        Me.Brimetia_productId.Name = "Brimetia_productId"
        Me.Brimetia_productId.Size = New System.Drawing.Size(69, 22)
        Me.Brimetia_productId.TabIndex = 474
        Me.Brimetia_productId.Value = Nothing
        '
        'Brimetia_propertyId
        '
        Me.Brimetia_propertyId.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Brimetia_propertyId", True))
        Me.Brimetia_propertyId.Location = New System.Drawing.Point(173, 152)
        Me.Brimetia_propertyId.Name = "Brimetia_propertyId"
        Me.Brimetia_propertyId.Size = New System.Drawing.Size(69, 22)
        Me.Brimetia_propertyId.TabIndex = 473
        Me.Brimetia_propertyId.Value = Nothing
        '
        'Brimetia_chainId
        '
        Me.Brimetia_chainId.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Brimetia_chainId", True))
        Me.Brimetia_chainId.Location = New System.Drawing.Point(173, 123)
        Me.Brimetia_chainId.Name = "Brimetia_chainId"
        Me.Brimetia_chainId.Size = New System.Drawing.Size(69, 22)
        Me.Brimetia_chainId.TabIndex = 472
        Me.Brimetia_chainId.Value = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(37, 183)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 15)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Código Servicio"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(37, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Property ID"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(37, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 15)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Chain ID"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(37, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 15)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Contraseña"
        '
        'Brimetia_password
        '
        Me.Brimetia_password.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Brimetia_password", True))
        Me.Brimetia_password.Location = New System.Drawing.Point(173, 96)
        Me.Brimetia_password.Name = "Brimetia_password"
        Me.Brimetia_password.Size = New System.Drawing.Size(169, 22)
        Me.Brimetia_password.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(37, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 15)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Nombre de usuario"
        '
        'Brimetia_user
        '
        Me.Brimetia_user.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Brimetia_user", True))
        Me.Brimetia_user.Location = New System.Drawing.Point(173, 67)
        Me.Brimetia_user.Name = "Brimetia_user"
        Me.Brimetia_user.Size = New System.Drawing.Size(169, 22)
        Me.Brimetia_user.TabIndex = 7
        '
        'HestiaPanel
        '
        Me.HestiaPanel.Controls.Add(Me.HestiaGetProductionAreasButton)
        Me.HestiaPanel.Controls.Add(Me.HestiaActivarLogCheck)
        Me.HestiaPanel.Controls.Add(Me.LabelHestiaDefaultProductionArea)
        Me.HestiaPanel.Controls.Add(Me.HestiaProductionAreaEditor)
        Me.HestiaPanel.Controls.Add(Me.LabelHestiaIdEstablishment)
        Me.HestiaPanel.Controls.Add(Me.HestiaIdEstablishmentEditor)
        Me.HestiaPanel.Controls.Add(Me.LabelHestiaIdClient)
        Me.HestiaPanel.Controls.Add(Me.HestiaIdClientEditor)
        Me.HestiaPanel.Controls.Add(Me.LabelHestiaPassword)
        Me.HestiaPanel.Controls.Add(Me.HestiaPasswordEditor)
        Me.HestiaPanel.Controls.Add(Me.LabelHestiaUsername)
        Me.HestiaPanel.Controls.Add(Me.HestiaUsernameEditor)
        Me.HestiaPanel.Location = New System.Drawing.Point(16, 194)
        Me.HestiaPanel.Name = "PanelHestia"
        Me.HestiaPanel.Size = New System.Drawing.Size(599, 298)
        Me.HestiaPanel.TabIndex = 447
        Me.HestiaPanel.Visible = False
        '
        'HestiaGetProductionAreasButton
        '
        Me.HestiaGetProductionAreasButton.CausesValidation = False
        Me.HestiaGetProductionAreasButton.Cfg01_ControlEnlace = Nothing
        Me.HestiaGetProductionAreasButton.Cfg02_FormMto = Nothing
        Me.HestiaGetProductionAreasButton.Enabled = False
        Me.HestiaGetProductionAreasButton.Image = My.Resources.ypw
        Me.HestiaGetProductionAreasButton.Location = New System.Drawing.Point(519, 156)
        Me.HestiaGetProductionAreasButton.Name = "BtnHestiaGetProductionAreas"
        Me.HestiaGetProductionAreasButton.Size = New System.Drawing.Size(43, 23)
        Me.HestiaGetProductionAreasButton.TabIndex = 471
        Me.HestiaGetProductionAreasButton.TabStop = False
        Me.HestiaGetProductionAreasButton.UseVisualStyleBackColor = True
        '
        'HestiaActivarLogCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.HestiaActivarLogCheck.Appearance = Appearance1
        Me.HestiaActivarLogCheck.BackColor = System.Drawing.Color.Transparent
        Me.HestiaActivarLogCheck.BitAsociado = 0
        Me.HestiaActivarLogCheck.BloquearEdicion = False
        Me.HestiaActivarLogCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ActivarLog", True))
        Me.HestiaActivarLogCheck.Location = New System.Drawing.Point(39, 188)
        Me.HestiaActivarLogCheck.Name = "Hestia_ActivarLog"
        Me.HestiaActivarLogCheck.Size = New System.Drawing.Size(143, 15)
        Me.HestiaActivarLogCheck.TabIndex = 102
        Me.HestiaActivarLogCheck.Text = "Activar log"
        '
        'LabelHestiaDefaultProductionArea
        '
        Me.LabelHestiaDefaultProductionArea.AutoSize = True
        Me.LabelHestiaDefaultProductionArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHestiaDefaultProductionArea.Location = New System.Drawing.Point(37, 159)
        Me.LabelHestiaDefaultProductionArea.Name = "LabelHestiaDefaultProductionArea"
        Me.LabelHestiaDefaultProductionArea.Size = New System.Drawing.Size(118, 15)
        Me.LabelHestiaDefaultProductionArea.TabIndex = 15
        Me.LabelHestiaDefaultProductionArea.Text = "Área de producción"
        '
        'HestiaProductionAreaEditor
        '
        Me.HestiaProductionAreaEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "DefaultProductionArea", True))
        Me.HestiaProductionAreaEditor.Location = New System.Drawing.Point(173, 156)
        Me.HestiaProductionAreaEditor.Name = "Hestia_DefultProductionArea"
        Me.HestiaProductionAreaEditor.Size = New System.Drawing.Size(340, 22)
        Me.HestiaProductionAreaEditor.TabIndex = 16
        '
        'LabelHestiaIdEstablishment
        '
        Me.LabelHestiaIdEstablishment.AutoSize = True
        Me.LabelHestiaIdEstablishment.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHestiaIdEstablishment.Location = New System.Drawing.Point(37, 131)
        Me.LabelHestiaIdEstablishment.Name = "LabelHestiaIdEstablishment"
        Me.LabelHestiaIdEstablishment.Size = New System.Drawing.Size(111, 15)
        Me.LabelHestiaIdEstablishment.TabIndex = 13
        Me.LabelHestiaIdEstablishment.Text = "Id establecimiento"
        '
        'HestiaIdEstablishmentEditor
        '
        Me.HestiaIdEstablishmentEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "idEstablishment", True))
        Me.HestiaIdEstablishmentEditor.Location = New System.Drawing.Point(173, 128)
        Me.HestiaIdEstablishmentEditor.Name = "Hestia_idEstablishment"
        Me.HestiaIdEstablishmentEditor.Size = New System.Drawing.Size(340, 22)
        Me.HestiaIdEstablishmentEditor.TabIndex = 14
        '
        'LabelHestiaIdClient
        '
        Me.LabelHestiaIdClient.AutoSize = True
        Me.LabelHestiaIdClient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHestiaIdClient.Location = New System.Drawing.Point(37, 103)
        Me.LabelHestiaIdClient.Name = "LabelHestiaIdClient"
        Me.LabelHestiaIdClient.Size = New System.Drawing.Size(58, 15)
        Me.LabelHestiaIdClient.TabIndex = 11
        Me.LabelHestiaIdClient.Text = "Id cliente"
        '
        'HestiaIdClientEditor
        '
        Me.HestiaIdClientEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "idClient", True))
        Me.HestiaIdClientEditor.Location = New System.Drawing.Point(173, 100)
        Me.HestiaIdClientEditor.Name = "Hestia_idClient"
        Me.HestiaIdClientEditor.Size = New System.Drawing.Size(340, 22)
        Me.HestiaIdClientEditor.TabIndex = 12
        '
        'LabelHestiaPassword
        '
        Me.LabelHestiaPassword.AutoSize = True
        Me.LabelHestiaPassword.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHestiaPassword.Location = New System.Drawing.Point(37, 75)
        Me.LabelHestiaPassword.Name = "LabelHestiaPassword"
        Me.LabelHestiaPassword.Size = New System.Drawing.Size(73, 15)
        Me.LabelHestiaPassword.TabIndex = 9
        Me.LabelHestiaPassword.Text = "Contraseña"
        '
        'HestiaPasswordEditor
        '
        Me.HestiaPasswordEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "password", True))
        Me.HestiaPasswordEditor.Location = New System.Drawing.Point(173, 72)
        Me.HestiaPasswordEditor.Name = "Hestia_password"
        Me.HestiaPasswordEditor.Size = New System.Drawing.Size(169, 22)
        Me.HestiaPasswordEditor.TabIndex = 10
        '
        'LabelHestiaUsername
        '
        Me.LabelHestiaUsername.AutoSize = True
        Me.LabelHestiaUsername.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHestiaUsername.Location = New System.Drawing.Point(37, 46)
        Me.LabelHestiaUsername.Name = "LabelHestiaUsername"
        Me.LabelHestiaUsername.Size = New System.Drawing.Size(115, 15)
        Me.LabelHestiaUsername.TabIndex = 6
        Me.LabelHestiaUsername.Text = "Nombre de usuario"
        '
        'HestiaUsernameEditor
        '
        Me.HestiaUsernameEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "username", True))
        Me.HestiaUsernameEditor.Location = New System.Drawing.Point(173, 43)
        Me.HestiaUsernameEditor.Name = "Hestia_username"
        Me.HestiaUsernameEditor.Size = New System.Drawing.Size(169, 22)
        Me.HestiaUsernameEditor.TabIndex = 7
        '
        'ProbarConexionButton
        '
        Me.ProbarConexionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProbarConexionButton.Location = New System.Drawing.Point(364, 194)
        Me.ProbarConexionButton.Name = "btn_ProbarConexion"
        Me.ProbarConexionButton.Size = New System.Drawing.Size(126, 22)
        Me.ProbarConexionButton.TabIndex = 446
        Me.ProbarConexionButton.Text = "Probar Conexión"
        Me.ProbarConexionButton.UseVisualStyleBackColor = True
        '
        'RenverelHotelPanel
        '
        Me.RenverelHotelPanel.Controls.Add(Me.AsciiFileGroup)
        Me.RenverelHotelPanel.Controls.Add(Me.Incluir_NumTicket_EnCargos)
        Me.RenverelHotelPanel.Controls.Add(Me.CodigoServicioLabel)
        Me.RenverelHotelPanel.Controls.Add(Me.CodigoServicioTellaNoEditorTexto)
        Me.RenverelHotelPanel.Controls.Add(Me.DescripcionServicioEditor)
        Me.RenverelHotelPanel.Controls.Add(Me.DescripcionServicioLabel)
        Me.RenverelHotelPanel.Controls.Add(Me.CargarBaseTotalOption)
        Me.RenverelHotelPanel.Location = New System.Drawing.Point(52, 221)
        Me.RenverelHotelPanel.Name = "PanelRENVERELHotel"
        Me.RenverelHotelPanel.Size = New System.Drawing.Size(563, 271)
        Me.RenverelHotelPanel.TabIndex = 96
        Me.RenverelHotelPanel.Visible = False
        '
        'AsciiFileGroup
        '
        Me.AsciiFileGroup.BackColor = System.Drawing.Color.Transparent
        Me.AsciiFileGroup.Controls.Add(Me.ActivatOpcionFicheroHabitaciones)
        Me.AsciiFileGroup.Controls.Add(Me.btn_Fichero)
        Me.AsciiFileGroup.Controls.Add(Me.RutaFicheroHabitaciones)
        Me.AsciiFileGroup.Controls.Add(Me.AvisarPreguntarSiFechasNoValidas)
        Me.AsciiFileGroup.Controls.Add(Me.Label1)
        Me.AsciiFileGroup.Controls.Add(Me.AvisarPreguntarSiNoExisteHabitacion)
        Me.AsciiFileGroup.Controls.Add(Me.AvisarPreguntarSiNoExisteFichero)
        Me.AsciiFileGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AsciiFileGroup.Location = New System.Drawing.Point(9, 96)
        Me.AsciiFileGroup.Name = "GroupBoxCtrlHabsFciheroAscii"
        Me.AsciiFileGroup.Size = New System.Drawing.Size(543, 163)
        Me.AsciiFileGroup.TabIndex = 105
        Me.AsciiFileGroup.TabStop = False
        '
        'ActivatOpcionFicheroHabitaciones
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.ActivatOpcionFicheroHabitaciones.Appearance = Appearance6
        Me.ActivatOpcionFicheroHabitaciones.BackColor = System.Drawing.Color.Transparent
        Me.ActivatOpcionFicheroHabitaciones.BitAsociado = 0
        Me.ActivatOpcionFicheroHabitaciones.BloquearEdicion = False
        Me.ActivatOpcionFicheroHabitaciones.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ActivatOpcionFicheroHabitaciones", True))
        Me.ActivatOpcionFicheroHabitaciones.Location = New System.Drawing.Point(5, 18)
        Me.ActivatOpcionFicheroHabitaciones.Name = "ActivatOpcionFicheroHabitaciones"
        Me.ActivatOpcionFicheroHabitaciones.Size = New System.Drawing.Size(354, 23)
        Me.ActivatOpcionFicheroHabitaciones.TabIndex = 98
        Me.ActivatOpcionFicheroHabitaciones.Text = "Activar Control Habitaciones Mediante Fichero Ascii"
        '
        'btn_Fichero
        '
        Me.btn_Fichero.BackColor = System.Drawing.Color.Transparent
        Me.btn_Fichero.CausesValidation = False
        Me.btn_Fichero.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Fichero.Location = New System.Drawing.Point(499, 46)
        Me.btn_Fichero.Name = "btn_Fichero"
        Me.btn_Fichero.Size = New System.Drawing.Size(35, 22)
        Me.btn_Fichero.TabIndex = 104
        Me.btn_Fichero.TabStop = False
        Me.btn_Fichero.Text = "..."
        Me.btn_Fichero.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Fichero.UseVisualStyleBackColor = False
        '
        'RutaFicheroHabitaciones
        '
        Me.RutaFicheroHabitaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "RutaFicheroHabitaciones", True))
        Me.RutaFicheroHabitaciones.Location = New System.Drawing.Point(140, 47)
        Me.RutaFicheroHabitaciones.Name = "RutaFicheroHabitaciones"
        Me.RutaFicheroHabitaciones.Size = New System.Drawing.Size(353, 22)
        Me.RutaFicheroHabitaciones.TabIndex = 100
        '
        'AvisarPreguntarSiFechasNoValidas
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.AvisarPreguntarSiFechasNoValidas.Appearance = Appearance2
        Me.AvisarPreguntarSiFechasNoValidas.BackColor = System.Drawing.Color.Transparent
        Me.AvisarPreguntarSiFechasNoValidas.BitAsociado = 0
        Me.AvisarPreguntarSiFechasNoValidas.BloquearEdicion = False
        Me.AvisarPreguntarSiFechasNoValidas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "AvisarPreguntarSiFechasNoValidas", True))
        Me.AvisarPreguntarSiFechasNoValidas.Location = New System.Drawing.Point(5, 133)
        Me.AvisarPreguntarSiFechasNoValidas.Name = "AvisarPreguntarSiFechasNoValidas"
        Me.AvisarPreguntarSiFechasNoValidas.Size = New System.Drawing.Size(538, 23)
        Me.AvisarPreguntarSiFechasNoValidas.TabIndex = 103
        Me.AvisarPreguntarSiFechasNoValidas.Text = "Avisar y preguntar si la fecha del cargo está fuera del rango de las fechas de la " & _
            "reserva"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 15)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Ruta y nombre fichero"
        '
        'AvisarPreguntarSiNoExisteHabitacion
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.AvisarPreguntarSiNoExisteHabitacion.Appearance = Appearance7
        Me.AvisarPreguntarSiNoExisteHabitacion.BackColor = System.Drawing.Color.Transparent
        Me.AvisarPreguntarSiNoExisteHabitacion.BitAsociado = 0
        Me.AvisarPreguntarSiNoExisteHabitacion.BloquearEdicion = False
        Me.AvisarPreguntarSiNoExisteHabitacion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "AvisarPreguntarSiNoExisteHabitacion", True))
        Me.AvisarPreguntarSiNoExisteHabitacion.Location = New System.Drawing.Point(5, 104)
        Me.AvisarPreguntarSiNoExisteHabitacion.Name = "AvisarPreguntarSiNoExisteHabitacion"
        Me.AvisarPreguntarSiNoExisteHabitacion.Size = New System.Drawing.Size(396, 23)
        Me.AvisarPreguntarSiNoExisteHabitacion.TabIndex = 102
        Me.AvisarPreguntarSiNoExisteHabitacion.Text = "Avisar y Preguntar si no existe la habitación"
        '
        'AvisarPreguntarSiNoExisteFichero
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.AvisarPreguntarSiNoExisteFichero.Appearance = Appearance3
        Me.AvisarPreguntarSiNoExisteFichero.BackColor = System.Drawing.Color.Transparent
        Me.AvisarPreguntarSiNoExisteFichero.BitAsociado = 0
        Me.AvisarPreguntarSiNoExisteFichero.BloquearEdicion = False
        Me.AvisarPreguntarSiNoExisteFichero.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "AvisarPreguntarSiNoExisteFichero", True))
        Me.AvisarPreguntarSiNoExisteFichero.Location = New System.Drawing.Point(5, 75)
        Me.AvisarPreguntarSiNoExisteFichero.Name = "AvisarPreguntarSiNoExisteFichero"
        Me.AvisarPreguntarSiNoExisteFichero.Size = New System.Drawing.Size(326, 23)
        Me.AvisarPreguntarSiNoExisteFichero.TabIndex = 101
        Me.AvisarPreguntarSiNoExisteFichero.Text = "Avisar y preguntar si no se encuentra el fichero"
        '
        'Incluir_NumTicket_EnCargos
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.Incluir_NumTicket_EnCargos.Appearance = Appearance8
        Me.Incluir_NumTicket_EnCargos.BackColor = System.Drawing.Color.Transparent
        Me.Incluir_NumTicket_EnCargos.BitAsociado = 0
        Me.Incluir_NumTicket_EnCargos.BloquearEdicion = False
        Me.Incluir_NumTicket_EnCargos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Incluir_NumTicket_EnCargos", True))
        Me.Incluir_NumTicket_EnCargos.Location = New System.Drawing.Point(300, 54)
        Me.Incluir_NumTicket_EnCargos.Name = "Incluir_NumTicket_EnCargos"
        Me.Incluir_NumTicket_EnCargos.Size = New System.Drawing.Size(207, 31)
        Me.Incluir_NumTicket_EnCargos.TabIndex = 97
        Me.Incluir_NumTicket_EnCargos.Text = "Incluir Número de Documento en Descripción del Cargo"
        '
        'CodigoServicioLabel
        '
        Me.CodigoServicioLabel.AutoSize = True
        Me.CodigoServicioLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoServicioLabel.Location = New System.Drawing.Point(1, 2)
        Me.CodigoServicioLabel.Name = "CodigoServicioLabel"
        Me.CodigoServicioLabel.Size = New System.Drawing.Size(95, 15)
        Me.CodigoServicioLabel.TabIndex = 6
        Me.CodigoServicioLabel.Text = "Codigo Servicio"
        '
        'CodigoServicioTellaNoEditorTexto
        '
        Me.CodigoServicioTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CodigoServicio", True))
        Me.CodigoServicioTellaNoEditorTexto.Location = New System.Drawing.Point(137, 0)
        Me.CodigoServicioTellaNoEditorTexto.Name = "CodigoServicioTellaNoEditorTexto"
        Me.CodigoServicioTellaNoEditorTexto.Size = New System.Drawing.Size(60, 22)
        Me.CodigoServicioTellaNoEditorTexto.TabIndex = 7
        '
        'DescripcionServicioEditor
        '
        Me.DescripcionServicioEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "DescripcionServicio", True))
        Me.DescripcionServicioEditor.Location = New System.Drawing.Point(137, 27)
        Me.DescripcionServicioEditor.Name = "DescripcionServicioTellaNoEditorTexto"
        Me.DescripcionServicioEditor.Size = New System.Drawing.Size(169, 22)
        Me.DescripcionServicioEditor.TabIndex = 9
        '
        'DescripcionServicioLabel
        '
        Me.DescripcionServicioLabel.AutoSize = True
        Me.DescripcionServicioLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionServicioLabel.Location = New System.Drawing.Point(1, 29)
        Me.DescripcionServicioLabel.Name = "DescripcionServicioLabel"
        Me.DescripcionServicioLabel.Size = New System.Drawing.Size(124, 15)
        Me.DescripcionServicioLabel.TabIndex = 8
        Me.DescripcionServicioLabel.Text = "Descripcion Servicio"
        '
        'CargarBaseTotalOption
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.CargarBaseTotalOption.Appearance = Appearance4
        Me.CargarBaseTotalOption.BackColor = System.Drawing.Color.Transparent
        Me.CargarBaseTotalOption.BloquearEdicion = False
        Me.CargarBaseTotalOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.CargarBaseTotalOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CargarBaseTotal", True))
        Me.CargarBaseTotalOption.ItemAppearance = Appearance5
        ValueListItem1.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem1.DisplayText = "Cargar Importe de la Base"
        ValueListItem2.DataValue = New Decimal(New Integer() {2, 0, 0, 0})
        ValueListItem2.DisplayText = "Cargar Total del Documento"
        Me.CargarBaseTotalOption.Items.Add(ValueListItem1)
        Me.CargarBaseTotalOption.Items.Add(ValueListItem2)
        Me.CargarBaseTotalOption.Location = New System.Drawing.Point(4, 57)
        Me.CargarBaseTotalOption.Name = "CargarBaseTotalTellaNoEditorOption"
        Me.CargarBaseTotalOption.Size = New System.Drawing.Size(230, 33)
        Me.CargarBaseTotalOption.TabIndex = 11
        '
        'GHotelPanel
        '
        Me.GHotelPanel.Controls.Add(Me.OpcAvanzadasCheck)
        Me.GHotelPanel.Controls.Add(Me.PanelAvanzadas)
        Me.GHotelPanel.Location = New System.Drawing.Point(36, 227)
        Me.GHotelPanel.Name = "PanelGHotel"
        Me.GHotelPanel.Size = New System.Drawing.Size(474, 91)
        Me.GHotelPanel.TabIndex = 95
        Me.GHotelPanel.Visible = False
        '
        'OpcAvanzadasCheck
        '
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.OpcAvanzadasCheck.Appearance = Appearance9
        Me.OpcAvanzadasCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcAvanzadasCheck.Location = New System.Drawing.Point(2, 2)
        Me.OpcAvanzadasCheck.Name = "ChkOpcAvanzadas"
        Me.OpcAvanzadasCheck.Size = New System.Drawing.Size(169, 17)
        Me.OpcAvanzadasCheck.TabIndex = 92
        Me.OpcAvanzadasCheck.Text = "Opciones Avanzadas"
        '
        'PanelAvanzadas
        '
        Me.PanelAvanzadas.Controls.Add(Me.DesglosarBasesCheck)
        Me.PanelAvanzadas.Controls.Add(Me.LblPuerto)
        Me.PanelAvanzadas.Controls.Add(Me.Puerto)
        Me.PanelAvanzadas.Location = New System.Drawing.Point(3, 26)
        Me.PanelAvanzadas.Name = "PanelAvanzadas"
        Me.PanelAvanzadas.Size = New System.Drawing.Size(433, 63)
        Me.PanelAvanzadas.TabIndex = 93
        Me.PanelAvanzadas.Visible = False
        '
        'DesglosarBasesCheck
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.DesglosarBasesCheck.Appearance = Appearance10
        Me.DesglosarBasesCheck.BackColor = System.Drawing.Color.Transparent
        Me.DesglosarBasesCheck.BitAsociado = 0
        Me.DesglosarBasesCheck.BloquearEdicion = False
        Me.DesglosarBasesCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DesglosarBasesCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "DesglosarBases", True))
        Me.DesglosarBasesCheck.Location = New System.Drawing.Point(-1, 2)
        Me.DesglosarBasesCheck.Name = "ChkDesglosarBases"
        Me.DesglosarBasesCheck.Size = New System.Drawing.Size(223, 19)
        Me.DesglosarBasesCheck.TabIndex = 94
        Me.DesglosarBasesCheck.Text = "Enviar el Desglose de las Bases"
        '
        'LblPuerto
        '
        Me.LblPuerto.AutoSize = True
        Me.LblPuerto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPuerto.Location = New System.Drawing.Point(-1, 38)
        Me.LblPuerto.Name = "LblPuerto"
        Me.LblPuerto.Size = New System.Drawing.Size(344, 15)
        Me.LblPuerto.TabIndex = 93
        Me.LblPuerto.Text = "Usar este puerto TCP en lugar del puerto por defecto (3334)"
        '
        'Puerto
        '
        Me.Puerto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Puerto", True))
        Me.Puerto.Location = New System.Drawing.Point(352, 35)
        Me.Puerto.Name = "Puerto"
        Me.Puerto.Size = New System.Drawing.Size(61, 22)
        Me.Puerto.TabIndex = 91
        Me.Puerto.Value = Nothing
        '
        'CodTerminalLabel
        '
        Me.CodTerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodTerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodTerminalLabel.Cfg01_ControlEnlace = Nothing
        Me.CodTerminalLabel.cfg02_TablaLectura = Nothing
        Me.CodTerminalLabel.cfg03_ColumnaLectura = Nothing
        Me.CodTerminalLabel.cfg04_ColumnaMostrar = Nothing
        Me.CodTerminalLabel.Location = New System.Drawing.Point(152, 23)
        Me.CodTerminalLabel.Name = "LblCodTerminal"
        Me.CodTerminalLabel.Size = New System.Drawing.Size(66, 21)
        Me.CodTerminalLabel.TabIndex = 90
        Me.CodTerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CodTerminalLabel.UseMnemonic = False
        '
        'DescTerminalLabel
        '
        Me.DescTerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescTerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescTerminalLabel.Cfg01_ControlEnlace = Nothing
        Me.DescTerminalLabel.cfg02_TablaLectura = Nothing
        Me.DescTerminalLabel.cfg03_ColumnaLectura = Nothing
        Me.DescTerminalLabel.cfg04_ColumnaMostrar = Nothing
        Me.DescTerminalLabel.Location = New System.Drawing.Point(224, 23)
        Me.DescTerminalLabel.Name = "LblDescTerminal"
        Me.DescTerminalLabel.Size = New System.Drawing.Size(349, 21)
        Me.DescTerminalLabel.TabIndex = 89
        Me.DescTerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescTerminalLabel.UseMnemonic = False
        '
        'RutaLabel
        '
        Me.RutaLabel.AutoSize = True
        Me.RutaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RutaLabel.Location = New System.Drawing.Point(53, 196)
        Me.RutaLabel.Name = "RutaLabel"
        Me.RutaLabel.Size = New System.Drawing.Size(95, 15)
        Me.RutaLabel.TabIndex = 4
        Me.RutaLabel.Text = "Ruta de destino"
        '
        'RutaEditor
        '
        Me.RutaEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Ruta", True))
        Me.RutaEditor.Location = New System.Drawing.Point(189, 194)
        Me.RutaEditor.Name = "RutaTellaNoEditorTexto"
        Me.RutaEditor.Size = New System.Drawing.Size(169, 22)
        Me.RutaEditor.TabIndex = 5
        '
        'TipoTraspasoLabel
        '
        Me.TipoTraspasoLabel.AutoSize = True
        Me.TipoTraspasoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoTraspasoLabel.Location = New System.Drawing.Point(53, 65)
        Me.TipoTraspasoLabel.Name = "TipoTraspasoLabel"
        Me.TipoTraspasoLabel.Size = New System.Drawing.Size(87, 15)
        Me.TipoTraspasoLabel.TabIndex = 2
        Me.TipoTraspasoLabel.Text = "Tipo Traspaso"
        '
        'TipoTraspasoOption
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.TipoTraspasoOption.Appearance = Appearance11
        Me.TipoTraspasoOption.BackColor = System.Drawing.Color.Transparent
        Me.TipoTraspasoOption.BloquearEdicion = False
        Me.TipoTraspasoOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TipoTraspasoOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "TipoTraspaso", True))
        Me.TipoTraspasoOption.ItemAppearance = Appearance12
        ValueListItem3.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem3.DisplayText = "ASCII"
        ValueListItem4.DataValue = New Decimal(New Integer() {2, 0, 0, 0})
        ValueListItem4.DisplayText = "RENVEREL-Hotel Classic"
        ValueListItem5.DataValue = New Decimal(New Integer() {3, 0, 0, 0})
        ValueListItem5.DisplayText = "BKI-Hotel Classic"
        ValueListItem6.DataValue = New Decimal(New Integer() {4, 0, 0, 0})
        ValueListItem6.DisplayText = "KDI-Hotel Classic"
        ValueListItem7.DataValue = New Decimal(New Integer() {5, 0, 0, 0})
        ValueListItem7.DisplayText = "G-Hotel"
        ValueListItem8.DataValue = 6
        ValueListItem8.DisplayText = "RENVEREL-NET Hotel"
        ValueListItem9.DataValue = 7
        ValueListItem9.DisplayText = "Hestia"
        ValueListItem10.DataValue = 8
        ValueListItem10.DisplayText = "Brimetia"
        Me.TipoTraspasoOption.Items.Add(ValueListItem3)
        Me.TipoTraspasoOption.Items.Add(ValueListItem4)
        Me.TipoTraspasoOption.Items.Add(ValueListItem5)
        Me.TipoTraspasoOption.Items.Add(ValueListItem6)
        Me.TipoTraspasoOption.Items.Add(ValueListItem7)
        Me.TipoTraspasoOption.Items.Add(ValueListItem8)
        Me.TipoTraspasoOption.Items.Add(ValueListItem9)
        Me.TipoTraspasoOption.Items.Add(ValueListItem10)
        Me.TipoTraspasoOption.Location = New System.Drawing.Point(152, 65)
        Me.TipoTraspasoOption.Name = "TipoTraspasoTellaNoEditorOption"
        Me.TipoTraspasoOption.Size = New System.Drawing.Size(177, 123)
        Me.TipoTraspasoOption.TabIndex = 3
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(53, 26)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(56, 15)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Terminal"
        '
        'TerminalEditor
        '
        Me.TerminalEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal", True))
        Me.TerminalEditor.Location = New System.Drawing.Point(-30, 38)
        Me.TerminalEditor.Name = "TerminalTellaNoEditorTexto"
        Me.TerminalEditor.Size = New System.Drawing.Size(100, 22)
        Me.TerminalEditor.TabIndex = 1
        Me.TerminalEditor.Visible = False
        '
        'TabControl
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance13
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance14.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance14.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabControl.Appearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance15.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance15.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance15.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabControl.ClientAreaAppearance = Appearance15
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(7, 45)
        Me.TabControl.Name = "UltraTabControl1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(662, 546)
        Me.TabControl.TabIndex = 33
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(658, 520)
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_TraspasoHotel"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfig_TraspasoHotel"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormConfigTraspasoHotel
        '
        Me.ClientSize = New System.Drawing.Size(677, 603)
        Me.Name = "FormConfigTraspasoHotel"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.BrimetiaPanel.ResumeLayout(False)
        Me.BrimetiaPanel.PerformLayout()
        CType(Me.Brimetia_URL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Brimetia_productId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Brimetia_propertyId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Brimetia_chainId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Brimetia_password, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Brimetia_user, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HestiaPanel.ResumeLayout(False)
        Me.HestiaPanel.PerformLayout()
        CType(Me.HestiaProductionAreaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HestiaIdEstablishmentEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HestiaIdClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HestiaPasswordEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HestiaUsernameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RenverelHotelPanel.ResumeLayout(False)
        Me.RenverelHotelPanel.PerformLayout()
        Me.AsciiFileGroup.ResumeLayout(False)
        Me.AsciiFileGroup.PerformLayout()
        CType(Me.RutaFicheroHabitaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoServicioTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionServicioEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CargarBaseTotalOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GHotelPanel.ResumeLayout(False)
        Me.PanelAvanzadas.ResumeLayout(False)
        Me.PanelAvanzadas.PerformLayout()
        CType(Me.Puerto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RutaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoTraspasoOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CargarBaseTotalOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfig_TraspasoHotel
    Friend WithEvents DescripcionServicioEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodigoServicioTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RutaEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TipoTraspasoOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents TerminalEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DescripcionServicioLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoServicioLabel As System.Windows.Forms.Label
    Friend WithEvents RutaLabel As System.Windows.Forms.Label
    Friend WithEvents TipoTraspasoLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents CodTerminalLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DescTerminalLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Puerto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PanelAvanzadas As System.Windows.Forms.Panel
    Friend WithEvents OpcAvanzadasCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents GHotelPanel As System.Windows.Forms.Panel
    Friend WithEvents RenverelHotelPanel As System.Windows.Forms.Panel
    Friend WithEvents LblPuerto As System.Windows.Forms.Label
    Friend WithEvents DesglosarBasesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Incluir_NumTicket_EnCargos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ProbarConexionButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RutaFicheroHabitaciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ActivatOpcionFicheroHabitaciones As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AvisarPreguntarSiFechasNoValidas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AvisarPreguntarSiNoExisteHabitacion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AvisarPreguntarSiNoExisteFichero As CapaUtil.TellaNoEditorCheck
    Friend WithEvents btn_Fichero As CapaUtil.TellaNoBotonClick
    Protected WithEvents FileOpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AsciiFileGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HestiaPanel As System.Windows.Forms.Panel
    Friend WithEvents LabelHestiaUsername As System.Windows.Forms.Label
    Friend WithEvents HestiaUsernameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelHestiaIdEstablishment As System.Windows.Forms.Label
    Friend WithEvents HestiaIdEstablishmentEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelHestiaIdClient As System.Windows.Forms.Label
    Friend WithEvents HestiaIdClientEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelHestiaPassword As System.Windows.Forms.Label
    Friend WithEvents HestiaPasswordEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelHestiaDefaultProductionArea As System.Windows.Forms.Label
    Friend WithEvents HestiaProductionAreaEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HestiaActivarLogCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents HestiaGetProductionAreasButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents BrimetiaPanel As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Brimetia_password As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Brimetia_user As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Brimetia_productIdname As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Brimetia_productId As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Brimetia_propertyId As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Brimetia_chainId As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BrimetiaBuscarServicioButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Brimetia_URL As CapaUtil.TellaNoEditorTexto
End Class
