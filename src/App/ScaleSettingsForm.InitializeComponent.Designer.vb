Partial Public Class ScaleSettingsForm
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance259 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance324 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem43 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem44 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem45 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem46 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem47 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem48 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem49 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance237 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance273 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance413 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance535 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance536 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem50 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem51 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance321 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance275 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab22 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab23 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab24 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab25 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.DibalFileGroup = New System.Windows.Forms.GroupBox()
        Me.CancelButton2 = New CapaUtil.TellaNoBotonClick()
        Me.BtnRutaDibalCS = New CapaUtil.TellaNoBotonMto()
        Me.DibalPathEditor = New CapaUtil.TellaNoEditorTexto()
        Me.ScaleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ScaleConfigData = New CapaDatos.DsConfigBalanzas()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.GroupBox_BalanzaPCIpesa = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Tiempo_Espera_Display = New CapaUtil.TellaNoEditorNumerico()
        Me.BtnRutaIpesa = New CapaUtil.TellaNoBotonMto()
        Me.Ruta_Ipesa = New CapaUtil.TellaNoEditorTexto()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ActivationGroup2 = New System.Windows.Forms.GroupBox()
        Me.ResetButton = New CapaUtil.TellaNoBotonClick()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Puerto_Epelsa = New CapaUtil.TellaNoEditorTexto()
        Me.ActivationGroup = New System.Windows.Forms.GroupBox()
        Me.ConfirmButton = New CapaUtil.TellaNoBotonClick()
        Me.CancelButton = New CapaUtil.TellaNoBotonClick()
        Me.PFN_IdentificadorLabel = New System.Windows.Forms.Label()
        Me.PFN_Identificador = New CapaUtil.TellaNoEditorTexto()
        Me.DibalGroup = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.EpelsaGroup = New System.Windows.Forms.GroupBox()
        Me.EpelsaLabel = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.HomologLabel = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Homolog_Ext_Tara = New CapaUtil.TellaNoEditorNumerico()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Homolog_Ext_Escalon2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Homolog_Ext_Escalon1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Homolog_Ext_PesoMin = New CapaUtil.TellaNoEditorNumerico()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Homolog_Ext_PesoMax2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Homolog_Ext_PesoMax1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Homolog_COM_Velocidad = New CapaUtil.TellaNoEditorNumerico()
        Me.ComSpeedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ComSpeedButton = New CapaUtil.TellaNoBotonClick()
        Me.Homolog_COM_Numero = New CapaUtil.TellaNoEditorNumerico()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Homolog_TipoBalanza = New CapaUtil.TellaNoEditorOption()
        Me.AvisarPeso1kg = New CapaUtil.TellaNoEditorCheck()
        Me.ActivationLabel2 = New System.Windows.Forms.Label()
        Me.Tipo_Balanza_Enlazada = New CapaUtil.TellaNoEditorOption()
        Me.ScaleGroup = New System.Windows.Forms.GroupBox()
        Me.BaudLabel = New System.Windows.Forms.Label()
        Me.Num_Balanza = New CapaUtil.TellaNoEditorCombo()
        Me.ScaleTypeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SaveButton = New CapaUtil.TellaNoBotonClick()
        Me.Num_Puerto = New CapaUtil.TellaNoEditorNumerico()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.EmitterTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.EmitterGroup = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ScaleTypeCombo = New CapaUtil.TellaNoEditorCombo()
        Me.ScaleTypeLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.ConnectionButton = New CapaUtil.TellaNoBotonClick()
        Me.ScaleCountEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.UnitOption = New CapaUtil.TellaNoEditorOption()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ActivationLabel = New System.Windows.Forms.Label()
        Me.Cadena_Activacion = New CapaUtil.TellaNoEditorTexto()
        Me.ActivationEndLabel = New System.Windows.Forms.Label()
        Me.Digito_Final_Activacion = New CapaUtil.TellaNoEditorNumerico()
        Me.ActivationStartLabel = New System.Windows.Forms.Label()
        Me.Digito_Inicial_Activacion = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.AmountEndLabel = New System.Windows.Forms.Label()
        Me.Digito_Final_Importe = New CapaUtil.TellaNoEditorNumerico()
        Me.AmountStartLabel = New System.Windows.Forms.Label()
        Me.Digito_Inicial_Importe = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Gramos_kilos = New CapaUtil.TellaNoEditorOption()
        Me.UnitsEndLabel = New System.Windows.Forms.Label()
        Me.Digito_Final_Unidades = New CapaUtil.TellaNoEditorNumerico()
        Me.UnitsStartLabel = New System.Windows.Forms.Label()
        Me.Digito_Inicial_Unidades = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ArticlesEndLabel = New System.Windows.Forms.Label()
        Me.Digito_Final_Articulos = New CapaUtil.TellaNoEditorNumerico()
        Me.ArticlesStartLabel = New System.Windows.Forms.Label()
        Me.Digito_Inicial_Articulo = New CapaUtil.TellaNoEditorNumerico()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Cadena_Activacion3 = New CapaUtil.TellaNoEditorTexto()
        Me.Digito_Final_Activacion3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Digito_Inicial_Activacion3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Digito_Final_Importe3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Digito_Inicial_Importe3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Gramos_kilos3 = New CapaUtil.TellaNoEditorOption()
        Me.Digito_Final_Unidades3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Digito_Inicial_Unidades3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ItemGroup = New System.Windows.Forms.GroupBox()
        Me.Digito_Final_Articulo3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Digito_Inicial_Articulo3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Digito_Final_Activacion2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Cadena_Activacion2 = New CapaUtil.TellaNoEditorTexto()
        Me.Digito_Inicial_Activacion2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Digito_Final_Importe2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Digito_Inicial_Importe2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CodeGroup = New System.Windows.Forms.GroupBox()
        Me.Gramos_kilos2 = New CapaUtil.TellaNoEditorOption()
        Me.Digito_Final_Unidades2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Digito_Inicial_Unidades2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Digito_Final_Articulo2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Digito_Inicial_Articulo2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ReceiverTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ReceiverGroup = New System.Windows.Forms.GroupBox()
        Me.RemoveEntryButton = New CapaUtil.TellaNoBotonMto()
        Me.Fichero_CadenaActivacion_EmisorLabel = New System.Windows.Forms.Label()
        Me.Fichero_CadenaActivacion_Emisor = New CapaUtil.TellaNoEditorNumerico()
        Me.Fichero_Ruta_EmisorLabel = New System.Windows.Forms.Label()
        Me.Fichero_Ruta_Emisor = New CapaUtil.TellaNoEditorTexto()
        Me.Fichero_Tipo_Balanza_EmisorLabel = New System.Windows.Forms.Label()
        Me.Fichero_Tipo_Balanza_Emisor = New CapaUtil.TellaNoEditorCombo()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Digitos_Plu_FicheroDibal = New CapaUtil.TellaNoEditorNumerico()
        Me.AddEntryButton = New CapaUtil.TellaNoBotonMto()
        Me.Fichero_BorrarDespuesdeLeer_Receptor = New CapaUtil.TellaNoEditorCheck()
        Me.Fichero_CadenaActivacion_ReceptorLabel = New System.Windows.Forms.Label()
        Me.Fichero_CadenaActivacion_Receptor = New CapaUtil.TellaNoEditorNumerico()
        Me.AddButton = New CapaUtil.TellaNoBotonMto()
        Me.DeleteButton = New CapaUtil.TellaNoBotonMto()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SerialLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SearchTerminalButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DeviceLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SearchDeviceButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Fichero_PLU_Generico = New CapaUtil.TellaNoEditorNumerico()
        Me.Fichero_PLU_Comentario = New CapaUtil.TellaNoEditorNumerico()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Fichero_Ruta = New CapaUtil.TellaNoEditorTexto()
        Me.Fichero_Tipo_Balanza = New CapaUtil.TellaNoEditorCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.FileBrowseDialog = New System.Windows.Forms.OpenFileDialog()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.DibalFileGroup.SuspendLayout()
        CType(Me.DibalPathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScaleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScaleConfigData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_BalanzaPCIpesa.SuspendLayout()
        CType(Me.Tiempo_Espera_Display, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ruta_Ipesa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ActivationGroup2.SuspendLayout()
        CType(Me.Puerto_Epelsa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ActivationGroup.SuspendLayout()
        CType(Me.PFN_Identificador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DibalGroup.SuspendLayout()
        Me.EpelsaGroup.SuspendLayout()
        CType(Me.Homolog_Ext_Tara, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Homolog_Ext_Escalon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Homolog_Ext_Escalon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Homolog_Ext_PesoMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Homolog_Ext_PesoMax2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Homolog_Ext_PesoMax1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Homolog_COM_Velocidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Homolog_COM_Numero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Homolog_TipoBalanza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Balanza_Enlazada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScaleGroup.SuspendLayout()
        CType(Me.Num_Balanza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Puerto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EmitterTabPage.SuspendLayout()
        Me.EmitterGroup.SuspendLayout()
        CType(Me.ScaleTypeCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScaleCountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Cadena_Activacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Final_Activacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Activacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Digito_Final_Importe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Importe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Gramos_kilos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Final_Unidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Unidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Digito_Final_Articulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Articulo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.Cadena_Activacion3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Final_Activacion3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Activacion3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.Digito_Final_Importe3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Importe3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.Gramos_kilos3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Final_Unidades3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Unidades3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemGroup.SuspendLayout()
        CType(Me.Digito_Final_Articulo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Articulo3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Digito_Final_Activacion2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cadena_Activacion2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Activacion2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.Digito_Final_Importe2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Importe2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CodeGroup.SuspendLayout()
        CType(Me.Gramos_kilos2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Final_Unidades2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Unidades2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.Digito_Final_Articulo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Articulo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReceiverTabPage.SuspendLayout()
        Me.ReceiverGroup.SuspendLayout()
        CType(Me.Fichero_CadenaActivacion_Emisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fichero_Ruta_Emisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fichero_Tipo_Balanza_Emisor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.Digitos_Plu_FicheroDibal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fichero_CadenaActivacion_Receptor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fichero_PLU_Generico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fichero_PLU_Comentario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fichero_Ruta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fichero_Tipo_Balanza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(780, 679)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.DibalFileGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox_BalanzaPCIpesa)
        Me.UltraTabPageControl1.Controls.Add(Me.ActivationGroup2)
        Me.UltraTabPageControl1.Controls.Add(Me.ActivationGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.DibalGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.AvisarPeso1kg)
        Me.UltraTabPageControl1.Controls.Add(Me.ActivationLabel2)
        Me.UltraTabPageControl1.Controls.Add(Me.Tipo_Balanza_Enlazada)
        Me.UltraTabPageControl1.Controls.Add(Me.ScaleGroup)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(716, 510)
        '
        'DibalFileGroup
        '
        Me.DibalFileGroup.BackColor = System.Drawing.Color.White
        Me.DibalFileGroup.Controls.Add(Me.CancelButton2)
        Me.DibalFileGroup.Controls.Add(Me.BtnRutaDibalCS)
        Me.DibalFileGroup.Controls.Add(Me.DibalPathEditor)
        Me.DibalFileGroup.Controls.Add(Me.Label49)
        Me.DibalFileGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DibalFileGroup.ForeColor = System.Drawing.Color.Maroon
        Me.DibalFileGroup.Location = New System.Drawing.Point(428, 299)
        Me.DibalFileGroup.Name = "GroupBox_BalanzaPCDibalCS"
        Me.DibalFileGroup.Size = New System.Drawing.Size(655, 169)
        Me.DibalFileGroup.TabIndex = 455
        Me.DibalFileGroup.TabStop = False
        Me.DibalFileGroup.Text = "Balanzas PC Dibal CS Series"
        Me.DibalFileGroup.Visible = False
        '
        'CancelButton2
        '
        Me.CancelButton2.CausesValidation = False
        Me.CancelButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton2.ForeColor = System.Drawing.Color.Black
        Me.CancelButton2.Image = My.Resources.Resources.Image46
        Me.CancelButton2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelButton2.Location = New System.Drawing.Point(220, 109)
        Me.CancelButton2.Name = "BtnConfigDibalCS"
        Me.CancelButton2.Size = New System.Drawing.Size(137, 28)
        Me.CancelButton2.TabIndex = 453
        Me.CancelButton2.TabStop = False
        Me.CancelButton2.Text = "Config. DIBAL"
        Me.CancelButton2.UseVisualStyleBackColor = True
        '
        'BtnRutaDibalCS
        '
        Me.BtnRutaDibalCS.CausesValidation = False
        Me.BtnRutaDibalCS.Cfg01_ControlEnlace = Nothing
        Me.BtnRutaDibalCS.Cfg02_FormMto = Nothing
        Me.BtnRutaDibalCS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRutaDibalCS.ForeColor = System.Drawing.Color.Black
        Me.BtnRutaDibalCS.Location = New System.Drawing.Point(596, 57)
        Me.BtnRutaDibalCS.Name = "BtnRutaDibalCS"
        Me.BtnRutaDibalCS.Size = New System.Drawing.Size(35, 20)
        Me.BtnRutaDibalCS.TabIndex = 452
        Me.BtnRutaDibalCS.TabStop = False
        Me.BtnRutaDibalCS.Text = "..."
        Me.BtnRutaDibalCS.UseVisualStyleBackColor = True
        '
        'DibalPathEditor
        '
        Me.DibalPathEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Ruta_Ipesa", True))
        Me.DibalPathEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DibalPathEditor.Location = New System.Drawing.Point(168, 56)
        Me.DibalPathEditor.Name = "Ruta_ScaleConnector"
        Me.DibalPathEditor.Size = New System.Drawing.Size(417, 22)
        Me.DibalPathEditor.TabIndex = 98
        '
        'ScaleBindingSource
        '
        Me.ScaleBindingSource.DataMember = "Config_Balanzas"
        Me.ScaleBindingSource.DataSource = Me.ScaleConfigData
        '
        'ScaleConfigData
        '
        Me.ScaleConfigData.DataSetName = "DsConfigBalanzas"
        Me.ScaleConfigData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(25, 59)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(127, 15)
        Me.Label49.TabIndex = 97
        Me.Label49.Text = "Ruta ScaleConnector"
        '
        'GroupBox_BalanzaPCIpesa
        '
        Me.GroupBox_BalanzaPCIpesa.BackColor = System.Drawing.Color.White
        Me.GroupBox_BalanzaPCIpesa.Controls.Add(Me.Label32)
        Me.GroupBox_BalanzaPCIpesa.Controls.Add(Me.Tiempo_Espera_Display)
        Me.GroupBox_BalanzaPCIpesa.Controls.Add(Me.BtnRutaIpesa)
        Me.GroupBox_BalanzaPCIpesa.Controls.Add(Me.Ruta_Ipesa)
        Me.GroupBox_BalanzaPCIpesa.Controls.Add(Me.Label31)
        Me.GroupBox_BalanzaPCIpesa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_BalanzaPCIpesa.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox_BalanzaPCIpesa.Location = New System.Drawing.Point(458, 249)
        Me.GroupBox_BalanzaPCIpesa.Name = "GroupBox_BalanzaPCIpesa"
        Me.GroupBox_BalanzaPCIpesa.Size = New System.Drawing.Size(655, 164)
        Me.GroupBox_BalanzaPCIpesa.TabIndex = 451
        Me.GroupBox_BalanzaPCIpesa.TabStop = False
        Me.GroupBox_BalanzaPCIpesa.Text = "Balanzas PC Ipesa"
        Me.GroupBox_BalanzaPCIpesa.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(25, 93)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(191, 15)
        Me.Label32.TabIndex = 454
        Me.Label32.Text = "Tiempo de Espera del Visor (ms)"
        '
        'Tiempo_Espera_Display
        '
        Me.Tiempo_Espera_Display.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Tiempo_Espera_Display", True))
        Me.Tiempo_Espera_Display.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tiempo_Espera_Display.Location = New System.Drawing.Point(247, 89)
        Me.Tiempo_Espera_Display.Name = "Tiempo_Espera_Display"
        Me.Tiempo_Espera_Display.Size = New System.Drawing.Size(72, 22)
        Me.Tiempo_Espera_Display.TabIndex = 453
        Me.Tiempo_Espera_Display.Value = Nothing
        '
        'BtnRutaIpesa
        '
        Me.BtnRutaIpesa.CausesValidation = False
        Me.BtnRutaIpesa.Cfg01_ControlEnlace = Nothing
        Me.BtnRutaIpesa.Cfg02_FormMto = Nothing
        Me.BtnRutaIpesa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRutaIpesa.ForeColor = System.Drawing.Color.Black
        Me.BtnRutaIpesa.Location = New System.Drawing.Point(591, 47)
        Me.BtnRutaIpesa.Name = "BtnRutaIpesa"
        Me.BtnRutaIpesa.Size = New System.Drawing.Size(35, 20)
        Me.BtnRutaIpesa.TabIndex = 452
        Me.BtnRutaIpesa.TabStop = False
        Me.BtnRutaIpesa.Text = "..."
        Me.BtnRutaIpesa.UseVisualStyleBackColor = True
        '
        'Ruta_Ipesa
        '
        Me.Ruta_Ipesa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Ruta_Ipesa", True))
        Me.Ruta_Ipesa.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Ruta_Ipesa.Location = New System.Drawing.Point(138, 46)
        Me.Ruta_Ipesa.Name = "Ruta_Ipesa"
        Me.Ruta_Ipesa.Size = New System.Drawing.Size(447, 22)
        Me.Ruta_Ipesa.TabIndex = 98
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(25, 49)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(67, 15)
        Me.Label31.TabIndex = 97
        Me.Label31.Text = "Ruta Ipesa"
        '
        'ActivationGroup2
        '
        Me.ActivationGroup2.BackColor = System.Drawing.Color.White
        Me.ActivationGroup2.Controls.Add(Me.ResetButton)
        Me.ActivationGroup2.Controls.Add(Me.Label26)
        Me.ActivationGroup2.Controls.Add(Me.Puerto_Epelsa)
        Me.ActivationGroup2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivationGroup2.ForeColor = System.Drawing.Color.Maroon
        Me.ActivationGroup2.Location = New System.Drawing.Point(498, 199)
        Me.ActivationGroup2.Name = "GroupBox_BalanzaPCEpelsa"
        Me.ActivationGroup2.Size = New System.Drawing.Size(655, 169)
        Me.ActivationGroup2.TabIndex = 97
        Me.ActivationGroup2.TabStop = False
        Me.ActivationGroup2.Text = "Balanzas PC Epelsa"
        Me.ActivationGroup2.Visible = False
        '
        'ResetButton
        '
        Me.ResetButton.CausesValidation = False
        Me.ResetButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.ForeColor = System.Drawing.Color.Black
        Me.ResetButton.Image = My.Resources.Resources.Image46
        Me.ResetButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ResetButton.Location = New System.Drawing.Point(220, 109)
        Me.ResetButton.Name = "BtnConfigEpelsa"
        Me.ResetButton.Size = New System.Drawing.Size(137, 28)
        Me.ResetButton.TabIndex = 98
        Me.ResetButton.TabStop = False
        Me.ResetButton.Text = "Config. EPELSA"
        Me.ResetButton.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(40, 61)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(344, 15)
        Me.Label26.TabIndex = 97
        Me.Label26.Text = "Usar este puerto TCP en lugar del puerto por defecto (1000)"
        '
        'Puerto_Epelsa
        '
        Me.Puerto_Epelsa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Puerto_Epelsa", True))
        Me.Puerto_Epelsa.Location = New System.Drawing.Point(418, 58)
        Me.Puerto_Epelsa.Name = "Puerto_Epelsa"
        Me.Puerto_Epelsa.Size = New System.Drawing.Size(92, 22)
        Me.Puerto_Epelsa.TabIndex = 96
        '
        'ActivationGroup
        '
        Me.ActivationGroup.BackColor = System.Drawing.Color.White
        Me.ActivationGroup.Controls.Add(Me.ConfirmButton)
        Me.ActivationGroup.Controls.Add(Me.CancelButton)
        Me.ActivationGroup.Controls.Add(Me.PFN_IdentificadorLabel)
        Me.ActivationGroup.Controls.Add(Me.PFN_Identificador)
        Me.ActivationGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivationGroup.ForeColor = System.Drawing.Color.Maroon
        Me.ActivationGroup.Location = New System.Drawing.Point(528, 149)
        Me.ActivationGroup.Name = "GroupBox_BalanzaPOSforNET"
        Me.ActivationGroup.Size = New System.Drawing.Size(655, 169)
        Me.ActivationGroup.TabIndex = 4
        Me.ActivationGroup.TabStop = False
        Me.ActivationGroup.Text = "Balanzas PC POS for NET"
        Me.ActivationGroup.Visible = False
        '
        'ConfirmButton
        '
        Me.ConfirmButton.CausesValidation = False
        Me.ConfirmButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmButton.ForeColor = System.Drawing.Color.Black
        Me.ConfirmButton.Image = My.Resources.Resources.Image46
        Me.ConfirmButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ConfirmButton.Location = New System.Drawing.Point(220, 109)
        Me.ConfirmButton.Name = "BtnConfigDibalPOSforNET"
        Me.ConfirmButton.Size = New System.Drawing.Size(137, 28)
        Me.ConfirmButton.TabIndex = 92
        Me.ConfirmButton.TabStop = False
        Me.ConfirmButton.Text = "Config. DIBAL"
        Me.ConfirmButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.CausesValidation = False
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.ForeColor = System.Drawing.Color.Black
        Me.CancelButton.Location = New System.Drawing.Point(397, 56)
        Me.CancelButton.Name = "BuscarPosForNet"
        Me.CancelButton.Size = New System.Drawing.Size(137, 22)
        Me.CancelButton.TabIndex = 91
        Me.CancelButton.TabStop = False
        Me.CancelButton.Text = "Buscar dispositivos"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'PFN_IdentificadorLabel
        '
        Me.PFN_IdentificadorLabel.AutoSize = True
        Me.PFN_IdentificadorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFN_IdentificadorLabel.ForeColor = System.Drawing.Color.Black
        Me.PFN_IdentificadorLabel.Location = New System.Drawing.Point(36, 59)
        Me.PFN_IdentificadorLabel.Name = "PFN_IdentificadorLabel"
        Me.PFN_IdentificadorLabel.Size = New System.Drawing.Size(78, 15)
        Me.PFN_IdentificadorLabel.TabIndex = 2
        Me.PFN_IdentificadorLabel.Text = "Identificador"
        '
        'PFN_Identificador
        '
        Me.PFN_Identificador.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "PFN_Identificador", True))
        Me.PFN_Identificador.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PFN_Identificador.Location = New System.Drawing.Point(202, 57)
        Me.PFN_Identificador.Name = "PFN_Identificador"
        Me.PFN_Identificador.Size = New System.Drawing.Size(173, 21)
        Me.PFN_Identificador.TabIndex = 3
        '
        'DibalGroup
        '
        Me.DibalGroup.BackColor = System.Drawing.Color.White
        Me.DibalGroup.Controls.Add(Me.Label33)
        Me.DibalGroup.Controls.Add(Me.EpelsaGroup)
        Me.DibalGroup.Controls.Add(Me.Homolog_TipoBalanza)
        Me.DibalGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DibalGroup.ForeColor = System.Drawing.Color.Maroon
        Me.DibalGroup.Location = New System.Drawing.Point(31, 152)
        Me.DibalGroup.Name = "GroupBox_BalanzaHomologada"
        Me.DibalGroup.Size = New System.Drawing.Size(648, 349)
        Me.DibalGroup.TabIndex = 456
        Me.DibalGroup.TabStop = False
        Me.DibalGroup.Text = "Balanzas Homologadas"
        Me.DibalGroup.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(49, 31)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(156, 15)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "Tipo Balanza Homologada:"
        '
        'EpelsaGroup
        '
        Me.EpelsaGroup.BackColor = System.Drawing.Color.White
        Me.EpelsaGroup.Controls.Add(Me.EpelsaLabel)
        Me.EpelsaGroup.Controls.Add(Me.Label46)
        Me.EpelsaGroup.Controls.Add(Me.HomologLabel)
        Me.EpelsaGroup.Controls.Add(Me.Label44)
        Me.EpelsaGroup.Controls.Add(Me.Label43)
        Me.EpelsaGroup.Controls.Add(Me.Label42)
        Me.EpelsaGroup.Controls.Add(Me.Label41)
        Me.EpelsaGroup.Controls.Add(Me.Homolog_Ext_Tara)
        Me.EpelsaGroup.Controls.Add(Me.Label40)
        Me.EpelsaGroup.Controls.Add(Me.Homolog_Ext_Escalon2)
        Me.EpelsaGroup.Controls.Add(Me.Label39)
        Me.EpelsaGroup.Controls.Add(Me.Homolog_Ext_Escalon1)
        Me.EpelsaGroup.Controls.Add(Me.Label38)
        Me.EpelsaGroup.Controls.Add(Me.Homolog_Ext_PesoMin)
        Me.EpelsaGroup.Controls.Add(Me.Label37)
        Me.EpelsaGroup.Controls.Add(Me.Homolog_Ext_PesoMax2)
        Me.EpelsaGroup.Controls.Add(Me.Label36)
        Me.EpelsaGroup.Controls.Add(Me.Homolog_Ext_PesoMax1)
        Me.EpelsaGroup.Controls.Add(Me.Label34)
        Me.EpelsaGroup.Controls.Add(Me.Homolog_COM_Velocidad)
        Me.EpelsaGroup.Controls.Add(Me.ComSpeedLabel)
        Me.EpelsaGroup.Controls.Add(Me.ComSpeedButton)
        Me.EpelsaGroup.Controls.Add(Me.Homolog_COM_Numero)
        Me.EpelsaGroup.Controls.Add(Me.Label35)
        Me.EpelsaGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EpelsaGroup.ForeColor = System.Drawing.Color.Maroon
        Me.EpelsaGroup.Location = New System.Drawing.Point(52, 94)
        Me.EpelsaGroup.Name = "GroupBox20"
        Me.EpelsaGroup.Size = New System.Drawing.Size(546, 239)
        Me.EpelsaGroup.TabIndex = 8
        Me.EpelsaGroup.TabStop = False
        Me.EpelsaGroup.Text = "Balanza Externa"
        '
        'EpelsaLabel
        '
        Me.EpelsaLabel.AutoSize = True
        Me.EpelsaLabel.BackColor = System.Drawing.Color.Transparent
        Me.EpelsaLabel.ForeColor = System.Drawing.Color.Black
        Me.EpelsaLabel.Location = New System.Drawing.Point(246, 210)
        Me.EpelsaLabel.Name = "Label47"
        Me.EpelsaLabel.Size = New System.Drawing.Size(51, 15)
        Me.EpelsaLabel.TabIndex = 473
        Me.EpelsaLabel.Text = "gramos"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(246, 184)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(51, 15)
        Me.Label46.TabIndex = 472
        Me.Label46.Text = "gramos"
        '
        'HomologLabel
        '
        Me.HomologLabel.AutoSize = True
        Me.HomologLabel.BackColor = System.Drawing.Color.Transparent
        Me.HomologLabel.ForeColor = System.Drawing.Color.Black
        Me.HomologLabel.Location = New System.Drawing.Point(246, 158)
        Me.HomologLabel.Name = "Label45"
        Me.HomologLabel.Size = New System.Drawing.Size(51, 15)
        Me.HomologLabel.TabIndex = 471
        Me.HomologLabel.Text = "gramos"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(246, 132)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(51, 15)
        Me.Label44.TabIndex = 470
        Me.Label44.Text = "gramos"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(246, 106)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(51, 15)
        Me.Label43.TabIndex = 469
        Me.Label43.Text = "gramos"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(246, 80)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(51, 15)
        Me.Label42.TabIndex = 468
        Me.Label42.Text = "gramos"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(20, 210)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(143, 15)
        Me.Label41.TabIndex = 467
        Me.Label41.Text = "Tara máximo (sin signo)"
        '
        'Homolog_Ext_Tara
        '
        Me.Homolog_Ext_Tara.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Homolog_Ext_Tara", True))
        Me.Homolog_Ext_Tara.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Homolog_Ext_Tara.Location = New System.Drawing.Point(186, 206)
        Me.Homolog_Ext_Tara.Name = "Homolog_Ext_Tara"
        Me.Homolog_Ext_Tara.Size = New System.Drawing.Size(54, 22)
        Me.Homolog_Ext_Tara.TabIndex = 466
        Me.Homolog_Ext_Tara.Value = Nothing
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(20, 184)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(98, 15)
        Me.Label40.TabIndex = 465
        Me.Label40.Text = "Escalón rango 2"
        '
        'Homolog_Ext_Escalon2
        '
        Me.Homolog_Ext_Escalon2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Homolog_Ext_Escalon2", True))
        Me.Homolog_Ext_Escalon2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Homolog_Ext_Escalon2.Location = New System.Drawing.Point(186, 180)
        Me.Homolog_Ext_Escalon2.Name = "Homolog_Ext_Escalon2"
        Me.Homolog_Ext_Escalon2.Size = New System.Drawing.Size(54, 22)
        Me.Homolog_Ext_Escalon2.TabIndex = 464
        Me.Homolog_Ext_Escalon2.Value = Nothing
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(20, 158)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(98, 15)
        Me.Label39.TabIndex = 463
        Me.Label39.Text = "Escalón rango 1"
        '
        'Homolog_Ext_Escalon1
        '
        Me.Homolog_Ext_Escalon1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Homolog_Ext_Escalon1", True))
        Me.Homolog_Ext_Escalon1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Homolog_Ext_Escalon1.Location = New System.Drawing.Point(186, 154)
        Me.Homolog_Ext_Escalon1.Name = "Homolog_Ext_Escalon1"
        Me.Homolog_Ext_Escalon1.Size = New System.Drawing.Size(54, 22)
        Me.Homolog_Ext_Escalon1.TabIndex = 462
        Me.Homolog_Ext_Escalon1.Value = Nothing
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(20, 132)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(81, 15)
        Me.Label38.TabIndex = 461
        Me.Label38.Text = "Peso mínimo"
        '
        'Homolog_Ext_PesoMin
        '
        Me.Homolog_Ext_PesoMin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Homolog_Ext_PesoMin", True))
        Me.Homolog_Ext_PesoMin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Homolog_Ext_PesoMin.Location = New System.Drawing.Point(186, 128)
        Me.Homolog_Ext_PesoMin.Name = "Homolog_Ext_PesoMin"
        Me.Homolog_Ext_PesoMin.Size = New System.Drawing.Size(54, 22)
        Me.Homolog_Ext_PesoMin.TabIndex = 460
        Me.Homolog_Ext_PesoMin.Value = Nothing
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(20, 106)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(131, 15)
        Me.Label37.TabIndex = 459
        Me.Label37.Text = "Peso máximo rango 2"
        '
        'Homolog_Ext_PesoMax2
        '
        Me.Homolog_Ext_PesoMax2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Homolog_Ext_PesoMax2", True))
        Me.Homolog_Ext_PesoMax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Homolog_Ext_PesoMax2.Location = New System.Drawing.Point(186, 102)
        Me.Homolog_Ext_PesoMax2.Name = "Homolog_Ext_PesoMax2"
        Me.Homolog_Ext_PesoMax2.Size = New System.Drawing.Size(54, 22)
        Me.Homolog_Ext_PesoMax2.TabIndex = 458
        Me.Homolog_Ext_PesoMax2.Value = Nothing
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(20, 80)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(131, 15)
        Me.Label36.TabIndex = 457
        Me.Label36.Text = "Peso máximo rango 1"
        '
        'Homolog_Ext_PesoMax1
        '
        Me.Homolog_Ext_PesoMax1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Homolog_Ext_PesoMax1", True))
        Me.Homolog_Ext_PesoMax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Homolog_Ext_PesoMax1.Location = New System.Drawing.Point(186, 76)
        Me.Homolog_Ext_PesoMax1.Name = "Homolog_Ext_PesoMax1"
        Me.Homolog_Ext_PesoMax1.Size = New System.Drawing.Size(54, 22)
        Me.Homolog_Ext_PesoMax1.TabIndex = 456
        Me.Homolog_Ext_PesoMax1.Value = Nothing
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(20, 54)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(150, 15)
        Me.Label34.TabIndex = 455
        Me.Label34.Text = "Velocidad de transmisión"
        '
        'Homolog_COM_Velocidad
        '
        Me.Homolog_COM_Velocidad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Homolog_COM_Velocidad", True))
        Me.Homolog_COM_Velocidad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Homolog_COM_Velocidad.Location = New System.Drawing.Point(186, 50)
        Me.Homolog_COM_Velocidad.Name = "Homolog_COM_Velocidad"
        Me.Homolog_COM_Velocidad.Size = New System.Drawing.Size(72, 22)
        Me.Homolog_COM_Velocidad.TabIndex = 454
        Me.Homolog_COM_Velocidad.Value = Nothing
        '
        'ComSpeedLabel
        '
        Me.ComSpeedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComSpeedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComSpeedLabel.Cfg01_ControlEnlace = Nothing
        Me.ComSpeedLabel.cfg02_TablaLectura = Nothing
        Me.ComSpeedLabel.cfg03_ColumnaLectura = Nothing
        Me.ComSpeedLabel.cfg04_ColumnaMostrar = Nothing
        Me.ComSpeedLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComSpeedLabel.Location = New System.Drawing.Point(275, 26)
        Me.ComSpeedLabel.Name = "LblPuertosHomolog"
        Me.ComSpeedLabel.Size = New System.Drawing.Size(252, 20)
        Me.ComSpeedLabel.TabIndex = 85
        Me.ComSpeedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ComSpeedLabel.UseMnemonic = False
        '
        'ComSpeedButton
        '
        Me.ComSpeedButton.CausesValidation = False
        Me.ComSpeedButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComSpeedButton.ForeColor = System.Drawing.Color.Black
        Me.ComSpeedButton.Location = New System.Drawing.Point(232, 26)
        Me.ComSpeedButton.Name = "BuscarPuertosHomolog"
        Me.ComSpeedButton.Size = New System.Drawing.Size(35, 20)
        Me.ComSpeedButton.TabIndex = 79
        Me.ComSpeedButton.TabStop = False
        Me.ComSpeedButton.Text = "..."
        Me.ComSpeedButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ComSpeedButton.UseVisualStyleBackColor = True
        '
        'Homolog_COM_Numero
        '
        Appearance77.BackColor = System.Drawing.Color.White
        Appearance77.BackColorDisabled = System.Drawing.Color.White
        Appearance77.FontData.BoldAsString = "False"
        Appearance77.FontData.Name = "Arial"
        Appearance77.FontData.SizeInPoints = 8.0!
        Me.Homolog_COM_Numero.Appearance = Appearance77
        Me.Homolog_COM_Numero.AutoSize = False
        Me.Homolog_COM_Numero.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Homolog_COM_Numero", True))
        Me.Homolog_COM_Numero.Location = New System.Drawing.Point(186, 26)
        Me.Homolog_COM_Numero.Name = "Homolog_COM_Numero"
        Me.Homolog_COM_Numero.Size = New System.Drawing.Size(40, 20)
        Me.Homolog_COM_Numero.TabIndex = 5
        Me.Homolog_COM_Numero.Value = Nothing
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(20, 28)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(148, 15)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "Número de Puerto (COM)"
        '
        'Homolog_TipoBalanza
        '
        Appearance271.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance271.FontData.BoldAsString = "True"
        Appearance271.FontData.Name = "Arial"
        Appearance271.FontData.SizeInPoints = 9.0!
        Me.Homolog_TipoBalanza.Appearance = Appearance271
        Me.Homolog_TipoBalanza.BackColor = System.Drawing.Color.Transparent
        Me.Homolog_TipoBalanza.BloquearEdicion = False
        Me.Homolog_TipoBalanza.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Homolog_TipoBalanza.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Homolog_TipoBalanza", True))
        Me.Homolog_TipoBalanza.ItemAppearance = Appearance54
        ValueListItem20.DataValue = 0
        ValueListItem20.DisplayText = "Ninguna"
        ValueListItem21.DataValue = 1
        ValueListItem21.DisplayText = "Balanza PC Epelsa"
        ValueListItem22.DataValue = 2
        ValueListItem22.DisplayText = "Balanza Externa Epelsa"
        Me.Homolog_TipoBalanza.Items.Add(ValueListItem20)
        Me.Homolog_TipoBalanza.Items.Add(ValueListItem21)
        Me.Homolog_TipoBalanza.Items.Add(ValueListItem22)
        Me.Homolog_TipoBalanza.ItemSpacingVertical = 3
        Me.Homolog_TipoBalanza.Location = New System.Drawing.Point(224, 30)
        Me.Homolog_TipoBalanza.Name = "Homolog_TipoBalanza"
        Me.Homolog_TipoBalanza.Size = New System.Drawing.Size(214, 58)
        Me.Homolog_TipoBalanza.TabIndex = 7
        '
        'AvisarPeso1kg
        '
        Appearance259.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance259.FontData.BoldAsString = "True"
        Appearance259.FontData.Name = "Arial"
        Appearance259.FontData.SizeInPoints = 9.0!
        Appearance259.ForeColor = System.Drawing.Color.Black
        Me.AvisarPeso1kg.Appearance = Appearance259
        Me.AvisarPeso1kg.BackColor = System.Drawing.Color.Transparent
        Me.AvisarPeso1kg.BitAsociado = 0
        Me.AvisarPeso1kg.BloquearEdicion = False
        Me.AvisarPeso1kg.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ScaleBindingSource, "AvisarPeso1kg", True))
        Me.AvisarPeso1kg.Location = New System.Drawing.Point(485, 23)
        Me.AvisarPeso1kg.Name = "AvisarPeso1kg"
        Me.AvisarPeso1kg.Size = New System.Drawing.Size(210, 20)
        Me.AvisarPeso1kg.TabIndex = 450
        Me.AvisarPeso1kg.Text = "Avisar de pesos de 1 kg"
        '
        'ActivationLabel2
        '
        Me.ActivationLabel2.AutoSize = True
        Me.ActivationLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivationLabel2.Location = New System.Drawing.Point(28, 16)
        Me.ActivationLabel2.Name = "Tipo_Balanza_EnlazadaLabel"
        Me.ActivationLabel2.Size = New System.Drawing.Size(136, 15)
        Me.ActivationLabel2.TabIndex = 4
        Me.ActivationLabel2.Text = "Tipo Balanza Enlazada:"
        '
        'Tipo_Balanza_Enlazada
        '
        Appearance157.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance157.FontData.BoldAsString = "True"
        Appearance157.FontData.Name = "Arial"
        Appearance157.FontData.SizeInPoints = 9.0!
        Me.Tipo_Balanza_Enlazada.Appearance = Appearance157
        Me.Tipo_Balanza_Enlazada.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Balanza_Enlazada.BloquearEdicion = False
        Me.Tipo_Balanza_Enlazada.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Balanza_Enlazada.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Tipo_Balanza_Enlazada", True))
        Me.Tipo_Balanza_Enlazada.ItemAppearance = Appearance324
        ValueListItem43.DataValue = 0
        ValueListItem43.DisplayText = "Ninguna"
        ValueListItem44.DataValue = 1
        ValueListItem44.DisplayText = "Balanza Serie"
        ValueListItem45.DataValue = 2
        ValueListItem45.DisplayText = "Balanza PC POS for NET"
        ValueListItem46.DataValue = 3
        ValueListItem46.DisplayText = "Balanza PC Epelsa"
        ValueListItem47.DataValue = 4
        ValueListItem47.DisplayText = "Balanza PC Ipesa"
        ValueListItem48.DataValue = 5
        ValueListItem48.DisplayText = "Balanzas Homologadas"
        ValueListItem49.DataValue = 6
        ValueListItem49.DisplayText = "Balanza PC Dibal CS Series (ScaleConnector)"
        Me.Tipo_Balanza_Enlazada.Items.Add(ValueListItem43)
        Me.Tipo_Balanza_Enlazada.Items.Add(ValueListItem44)
        Me.Tipo_Balanza_Enlazada.Items.Add(ValueListItem45)
        Me.Tipo_Balanza_Enlazada.Items.Add(ValueListItem46)
        Me.Tipo_Balanza_Enlazada.Items.Add(ValueListItem47)
        Me.Tipo_Balanza_Enlazada.Items.Add(ValueListItem48)
        Me.Tipo_Balanza_Enlazada.Items.Add(ValueListItem49)
        Me.Tipo_Balanza_Enlazada.ItemSpacingVertical = 3
        Me.Tipo_Balanza_Enlazada.Location = New System.Drawing.Point(182, 16)
        Me.Tipo_Balanza_Enlazada.Name = "Tipo_Balanza_Enlazada"
        Me.Tipo_Balanza_Enlazada.Size = New System.Drawing.Size(294, 126)
        Me.Tipo_Balanza_Enlazada.TabIndex = 5
        '
        'ScaleGroup
        '
        Me.ScaleGroup.BackColor = System.Drawing.Color.White
        Me.ScaleGroup.Controls.Add(Me.BaudLabel)
        Me.ScaleGroup.Controls.Add(Me.Num_Balanza)
        Me.ScaleGroup.Controls.Add(Me.ScaleTypeLabel)
        Me.ScaleGroup.Controls.Add(Me.SaveButton)
        Me.ScaleGroup.Controls.Add(Me.Num_Puerto)
        Me.ScaleGroup.Controls.Add(Me.PortLabel)
        Me.ScaleGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleGroup.ForeColor = System.Drawing.Color.Maroon
        Me.ScaleGroup.Location = New System.Drawing.Point(558, 99)
        Me.ScaleGroup.Name = "GroupBox_BalanzaSerie"
        Me.ScaleGroup.Size = New System.Drawing.Size(655, 164)
        Me.ScaleGroup.TabIndex = 1
        Me.ScaleGroup.TabStop = False
        Me.ScaleGroup.Text = "Balanzas Serie"
        Me.ScaleGroup.Visible = False
        '
        'BaudLabel
        '
        Me.BaudLabel.AutoSize = True
        Me.BaudLabel.BackColor = System.Drawing.Color.Transparent
        Me.BaudLabel.ForeColor = System.Drawing.Color.Black
        Me.BaudLabel.Location = New System.Drawing.Point(25, 93)
        Me.BaudLabel.Name = "Num_BalanzaLabel"
        Me.BaudLabel.Size = New System.Drawing.Size(96, 15)
        Me.BaudLabel.TabIndex = 85
        Me.BaudLabel.Text = "Tipo de Balanza"
        '
        'Num_Balanza
        '
        Appearance237.BackColor = System.Drawing.Color.White
        Appearance237.BackColorDisabled = System.Drawing.Color.White
        Appearance237.FontData.BoldAsString = "False"
        Me.Num_Balanza.Appearance = Appearance237
        Me.Num_Balanza.AutoSize = False
        Me.Num_Balanza.BackColor = System.Drawing.Color.White
        Me.Num_Balanza.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Num_Balanza", True))
        Me.Num_Balanza.Location = New System.Drawing.Point(191, 91)
        Me.Num_Balanza.Name = "Num_Balanza"
        Me.Num_Balanza.Size = New System.Drawing.Size(435, 20)
        Me.Num_Balanza.TabIndex = 86
        '
        'ScaleTypeLabel
        '
        Me.ScaleTypeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ScaleTypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScaleTypeLabel.Cfg01_ControlEnlace = Nothing
        Me.ScaleTypeLabel.cfg02_TablaLectura = Nothing
        Me.ScaleTypeLabel.cfg03_ColumnaLectura = Nothing
        Me.ScaleTypeLabel.cfg04_ColumnaMostrar = Nothing
        Me.ScaleTypeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleTypeLabel.Location = New System.Drawing.Point(280, 57)
        Me.ScaleTypeLabel.Name = "LblPuertos"
        Me.ScaleTypeLabel.Size = New System.Drawing.Size(346, 20)
        Me.ScaleTypeLabel.TabIndex = 85
        Me.ScaleTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ScaleTypeLabel.UseMnemonic = False
        '
        'SaveButton
        '
        Me.SaveButton.CausesValidation = False
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.ForeColor = System.Drawing.Color.Black
        Me.SaveButton.Location = New System.Drawing.Point(237, 57)
        Me.SaveButton.Name = "BuscarPuerto"
        Me.SaveButton.Size = New System.Drawing.Size(35, 20)
        Me.SaveButton.TabIndex = 79
        Me.SaveButton.TabStop = False
        Me.SaveButton.Text = "..."
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'Num_Puerto
        '
        Appearance273.BackColor = System.Drawing.Color.White
        Appearance273.BackColorDisabled = System.Drawing.Color.White
        Appearance273.FontData.BoldAsString = "False"
        Appearance273.FontData.Name = "Arial"
        Appearance273.FontData.SizeInPoints = 8.0!
        Me.Num_Puerto.Appearance = Appearance273
        Me.Num_Puerto.AutoSize = False
        Me.Num_Puerto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Num_Puerto", True))
        Me.Num_Puerto.Location = New System.Drawing.Point(191, 57)
        Me.Num_Puerto.Name = "Num_Puerto"
        Me.Num_Puerto.Size = New System.Drawing.Size(40, 20)
        Me.Num_Puerto.TabIndex = 5
        Me.Num_Puerto.Value = Nothing
        '
        'PortLabel
        '
        Me.PortLabel.AutoSize = True
        Me.PortLabel.BackColor = System.Drawing.Color.Transparent
        Me.PortLabel.ForeColor = System.Drawing.Color.Black
        Me.PortLabel.Location = New System.Drawing.Point(25, 59)
        Me.PortLabel.Name = "LblNum_Puerto"
        Me.PortLabel.Size = New System.Drawing.Size(148, 15)
        Me.PortLabel.TabIndex = 4
        Me.PortLabel.Text = "Número de Puerto (COM)"
        '
        'EmitterTabPage
        '
        Me.EmitterTabPage.Controls.Add(Me.EmitterGroup)
        Me.EmitterTabPage.Controls.Add(Me.UnitOption)
        Me.EmitterTabPage.Controls.Add(Me.Label27)
        Me.EmitterTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.EmitterTabPage.Name = "UltraTabPageControl5"
        Me.EmitterTabPage.Size = New System.Drawing.Size(716, 510)
        '
        'EmitterGroup
        '
        Me.EmitterGroup.BackColor = System.Drawing.Color.White
        Me.EmitterGroup.Controls.Add(Me.Label28)
        Me.EmitterGroup.Controls.Add(Me.ScaleTypeCombo)
        Me.EmitterGroup.Controls.Add(Me.ScaleTypeLabel2)
        Me.EmitterGroup.Controls.Add(Me.ConnectionButton)
        Me.EmitterGroup.Controls.Add(Me.ScaleCountEditor)
        Me.EmitterGroup.Controls.Add(Me.Label29)
        Me.EmitterGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmitterGroup.ForeColor = System.Drawing.Color.Maroon
        Me.EmitterGroup.Location = New System.Drawing.Point(31, 183)
        Me.EmitterGroup.Name = "GroupBox18"
        Me.EmitterGroup.Size = New System.Drawing.Size(655, 102)
        Me.EmitterGroup.TabIndex = 7
        Me.EmitterGroup.TabStop = False
        Me.EmitterGroup.Text = "Balanzas Serie"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(33, 70)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 15)
        Me.Label28.TabIndex = 85
        Me.Label28.Text = "Tipo de Balanza"
        '
        'ScaleTypeCombo
        '
        Appearance307.BackColor = System.Drawing.Color.White
        Appearance307.BackColorDisabled = System.Drawing.Color.White
        Appearance307.FontData.BoldAsString = "False"
        Me.ScaleTypeCombo.Appearance = Appearance307
        Me.ScaleTypeCombo.AutoSize = False
        Me.ScaleTypeCombo.BackColor = System.Drawing.Color.White
        Me.ScaleTypeCombo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Num_Balanza", True))
        Me.ScaleTypeCombo.Location = New System.Drawing.Point(199, 68)
        Me.ScaleTypeCombo.Name = "Num_Balanza_HOS"
        Me.ScaleTypeCombo.Size = New System.Drawing.Size(427, 20)
        Me.ScaleTypeCombo.TabIndex = 86
        '
        'ScaleTypeLabel2
        '
        Me.ScaleTypeLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ScaleTypeLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScaleTypeLabel2.Cfg01_ControlEnlace = Nothing
        Me.ScaleTypeLabel2.cfg02_TablaLectura = Nothing
        Me.ScaleTypeLabel2.cfg03_ColumnaLectura = Nothing
        Me.ScaleTypeLabel2.cfg04_ColumnaMostrar = Nothing
        Me.ScaleTypeLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleTypeLabel2.Location = New System.Drawing.Point(288, 29)
        Me.ScaleTypeLabel2.Name = "LblPuertos_HOS"
        Me.ScaleTypeLabel2.Size = New System.Drawing.Size(338, 20)
        Me.ScaleTypeLabel2.TabIndex = 85
        Me.ScaleTypeLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ScaleTypeLabel2.UseMnemonic = False
        '
        'ConnectionButton
        '
        Me.ConnectionButton.CausesValidation = False
        Me.ConnectionButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectionButton.ForeColor = System.Drawing.Color.Black
        Me.ConnectionButton.Location = New System.Drawing.Point(245, 29)
        Me.ConnectionButton.Name = "BuscarPuerto_HOS"
        Me.ConnectionButton.Size = New System.Drawing.Size(35, 20)
        Me.ConnectionButton.TabIndex = 79
        Me.ConnectionButton.TabStop = False
        Me.ConnectionButton.Text = "..."
        Me.ConnectionButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ConnectionButton.UseVisualStyleBackColor = True
        '
        'ScaleCountEditor
        '
        Appearance413.BackColor = System.Drawing.Color.White
        Appearance413.BackColorDisabled = System.Drawing.Color.White
        Appearance413.FontData.BoldAsString = "False"
        Appearance413.FontData.Name = "Arial"
        Appearance413.FontData.SizeInPoints = 8.0!
        Me.ScaleCountEditor.Appearance = Appearance413
        Me.ScaleCountEditor.AutoSize = False
        Me.ScaleCountEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Num_Puerto", True))
        Me.ScaleCountEditor.Location = New System.Drawing.Point(199, 29)
        Me.ScaleCountEditor.Name = "Num_Puerto_HOS"
        Me.ScaleCountEditor.Size = New System.Drawing.Size(40, 20)
        Me.ScaleCountEditor.TabIndex = 5
        Me.ScaleCountEditor.Value = Nothing
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(33, 31)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(148, 15)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Número de Puerto (COM)"
        '
        'UnitOption
        '
        Appearance535.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance535.FontData.BoldAsString = "True"
        Appearance535.FontData.Name = "Arial"
        Appearance535.FontData.SizeInPoints = 9.0!
        Me.UnitOption.Appearance = Appearance535
        Me.UnitOption.BackColor = System.Drawing.Color.Transparent
        Me.UnitOption.BloquearEdicion = False
        Me.UnitOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UnitOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Tipo_Balanza_Enlazada", True))
        Me.UnitOption.ItemAppearance = Appearance536
        ValueListItem50.DataValue = 0
        ValueListItem50.DisplayText = "Nunguna"
        ValueListItem51.DataValue = 1
        ValueListItem51.DisplayText = "Balanza Serie"
        Me.UnitOption.Items.Add(ValueListItem50)
        Me.UnitOption.Items.Add(ValueListItem51)
        Me.UnitOption.ItemSpacingHorizontal = 2
        Me.UnitOption.ItemSpacingVertical = 2
        Me.UnitOption.Location = New System.Drawing.Point(264, 87)
        Me.UnitOption.Name = "Tipo_Balanza_Enlazada_HOS"
        Me.UnitOption.Size = New System.Drawing.Size(200, 57)
        Me.UnitOption.TabIndex = 6
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(81, 88)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(136, 15)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "Tipo Balanza Enlazada:"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.Label25)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox6)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl2.Controls.Add(Me.Label15)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox13)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox14)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox15)
        Me.UltraTabPageControl2.Controls.Add(Me.ItemGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.Label14)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox10)
        Me.UltraTabPageControl2.Controls.Add(Me.CodeGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox12)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(716, 510)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(26, 13)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(180, 15)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "Balanza de Código de Barras 1"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.ActivationLabel)
        Me.GroupBox3.Controls.Add(Me.Cadena_Activacion)
        Me.GroupBox3.Controls.Add(Me.ActivationEndLabel)
        Me.GroupBox3.Controls.Add(Me.Digito_Final_Activacion)
        Me.GroupBox3.Controls.Add(Me.ActivationStartLabel)
        Me.GroupBox3.Controls.Add(Me.Digito_Inicial_Activacion)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(27, 32)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(167, 123)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Activación de la Lectura"
        '
        'ActivationLabel
        '
        Me.ActivationLabel.AutoSize = True
        Me.ActivationLabel.BackColor = System.Drawing.Color.Transparent
        Me.ActivationLabel.ForeColor = System.Drawing.Color.Black
        Me.ActivationLabel.Location = New System.Drawing.Point(6, 88)
        Me.ActivationLabel.Name = "LblCadena_Activacion"
        Me.ActivationLabel.Size = New System.Drawing.Size(80, 15)
        Me.ActivationLabel.TabIndex = 4
        Me.ActivationLabel.Text = "Cadena Actv."
        '
        'Cadena_Activacion
        '
        Appearance53.BackColor = System.Drawing.Color.White
        Appearance53.BackColorDisabled = System.Drawing.Color.White
        Appearance53.FontData.BoldAsString = "False"
        Appearance53.FontData.Name = "Arial"
        Appearance53.FontData.SizeInPoints = 8.0!
        Me.Cadena_Activacion.Appearance = Appearance53
        Me.Cadena_Activacion.AutoSize = False
        Me.Cadena_Activacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Cadena_Activacion", True))
        Me.Cadena_Activacion.Location = New System.Drawing.Point(102, 86)
        Me.Cadena_Activacion.Name = "Cadena_Activacion"
        Me.Cadena_Activacion.Size = New System.Drawing.Size(52, 20)
        Me.Cadena_Activacion.TabIndex = 5
        '
        'ActivationEndLabel
        '
        Me.ActivationEndLabel.AutoSize = True
        Me.ActivationEndLabel.BackColor = System.Drawing.Color.Transparent
        Me.ActivationEndLabel.ForeColor = System.Drawing.Color.Black
        Me.ActivationEndLabel.Location = New System.Drawing.Point(6, 60)
        Me.ActivationEndLabel.Name = "LblDigito_Final_Activacion"
        Me.ActivationEndLabel.Size = New System.Drawing.Size(79, 15)
        Me.ActivationEndLabel.TabIndex = 2
        Me.ActivationEndLabel.Text = "N.Dígito Final"
        '
        'Digito_Final_Activacion
        '
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BackColorDisabled = System.Drawing.Color.White
        Appearance12.FontData.BoldAsString = "False"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 8.0!
        Me.Digito_Final_Activacion.Appearance = Appearance12
        Me.Digito_Final_Activacion.AutoSize = False
        Me.Digito_Final_Activacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Final_Activacion", True))
        Me.Digito_Final_Activacion.Location = New System.Drawing.Point(102, 57)
        Me.Digito_Final_Activacion.Name = "Digito_Final_Activacion"
        Me.Digito_Final_Activacion.Size = New System.Drawing.Size(52, 20)
        Me.Digito_Final_Activacion.TabIndex = 3
        Me.Digito_Final_Activacion.Value = Nothing
        '
        'ActivationStartLabel
        '
        Me.ActivationStartLabel.AutoSize = True
        Me.ActivationStartLabel.BackColor = System.Drawing.Color.Transparent
        Me.ActivationStartLabel.ForeColor = System.Drawing.Color.Black
        Me.ActivationStartLabel.Location = New System.Drawing.Point(5, 31)
        Me.ActivationStartLabel.Name = "LblDigito_Inicial_Activacion"
        Me.ActivationStartLabel.Size = New System.Drawing.Size(86, 15)
        Me.ActivationStartLabel.TabIndex = 0
        Me.ActivationStartLabel.Text = "N.Dígito Inicial"
        '
        'Digito_Inicial_Activacion
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorDisabled = System.Drawing.Color.White
        Appearance14.FontData.BoldAsString = "False"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 8.0!
        Me.Digito_Inicial_Activacion.Appearance = Appearance14
        Me.Digito_Inicial_Activacion.AutoSize = False
        Me.Digito_Inicial_Activacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Inicial_Activacion", True))
        Me.Digito_Inicial_Activacion.Location = New System.Drawing.Point(102, 28)
        Me.Digito_Inicial_Activacion.Name = "Digito_Inicial_Activacion"
        Me.Digito_Inicial_Activacion.Size = New System.Drawing.Size(52, 20)
        Me.Digito_Inicial_Activacion.TabIndex = 1
        Me.Digito_Inicial_Activacion.Value = Nothing
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.AmountEndLabel)
        Me.GroupBox6.Controls.Add(Me.Digito_Final_Importe)
        Me.GroupBox6.Controls.Add(Me.AmountStartLabel)
        Me.GroupBox6.Controls.Add(Me.Digito_Inicial_Importe)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(531, 32)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(158, 123)
        Me.GroupBox6.TabIndex = 19
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Importe Total"
        '
        'AmountEndLabel
        '
        Me.AmountEndLabel.AutoSize = True
        Me.AmountEndLabel.BackColor = System.Drawing.Color.Transparent
        Me.AmountEndLabel.ForeColor = System.Drawing.Color.Black
        Me.AmountEndLabel.Location = New System.Drawing.Point(4, 73)
        Me.AmountEndLabel.Name = "LblDigito_Final_Importe"
        Me.AmountEndLabel.Size = New System.Drawing.Size(79, 15)
        Me.AmountEndLabel.TabIndex = 2
        Me.AmountEndLabel.Text = "N.Dígito Final"
        '
        'Digito_Final_Importe
        '
        Appearance30.BackColor = System.Drawing.Color.White
        Appearance30.BackColorDisabled = System.Drawing.Color.White
        Appearance30.FontData.BoldAsString = "False"
        Appearance30.FontData.Name = "Arial"
        Appearance30.FontData.SizeInPoints = 8.0!
        Me.Digito_Final_Importe.Appearance = Appearance30
        Me.Digito_Final_Importe.AutoSize = False
        Me.Digito_Final_Importe.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Final_Importe", True))
        Me.Digito_Final_Importe.Location = New System.Drawing.Point(99, 70)
        Me.Digito_Final_Importe.Name = "Digito_Final_Importe"
        Me.Digito_Final_Importe.Size = New System.Drawing.Size(52, 20)
        Me.Digito_Final_Importe.TabIndex = 3
        Me.Digito_Final_Importe.Value = Nothing
        '
        'AmountStartLabel
        '
        Me.AmountStartLabel.AutoSize = True
        Me.AmountStartLabel.BackColor = System.Drawing.Color.Transparent
        Me.AmountStartLabel.ForeColor = System.Drawing.Color.Black
        Me.AmountStartLabel.Location = New System.Drawing.Point(2, 44)
        Me.AmountStartLabel.Name = "LblDigito_Inicial_Importe"
        Me.AmountStartLabel.Size = New System.Drawing.Size(86, 15)
        Me.AmountStartLabel.TabIndex = 0
        Me.AmountStartLabel.Text = "N.Dígito Inicial"
        '
        'Digito_Inicial_Importe
        '
        Appearance31.BackColor = System.Drawing.Color.White
        Appearance31.BackColorDisabled = System.Drawing.Color.White
        Appearance31.FontData.BoldAsString = "False"
        Appearance31.FontData.Name = "Arial"
        Appearance31.FontData.SizeInPoints = 8.0!
        Me.Digito_Inicial_Importe.Appearance = Appearance31
        Me.Digito_Inicial_Importe.AutoSize = False
        Me.Digito_Inicial_Importe.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Inicial_Importe", True))
        Me.Digito_Inicial_Importe.Location = New System.Drawing.Point(99, 41)
        Me.Digito_Inicial_Importe.Name = "Digito_Inicial_Importe"
        Me.Digito_Inicial_Importe.Size = New System.Drawing.Size(52, 20)
        Me.Digito_Inicial_Importe.TabIndex = 1
        Me.Digito_Inicial_Importe.Value = Nothing
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.Gramos_kilos)
        Me.GroupBox4.Controls.Add(Me.UnitsEndLabel)
        Me.GroupBox4.Controls.Add(Me.Digito_Final_Unidades)
        Me.GroupBox4.Controls.Add(Me.UnitsStartLabel)
        Me.GroupBox4.Controls.Add(Me.Digito_Inicial_Unidades)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(200, 32)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(159, 123)
        Me.GroupBox4.TabIndex = 17
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Unidades / Peso"
        '
        'Gramos_kilos
        '
        Appearance304.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Gramos_kilos.Appearance = Appearance304
        Me.Gramos_kilos.BackColor = System.Drawing.Color.Transparent
        Me.Gramos_kilos.BloquearEdicion = False
        Me.Gramos_kilos.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Gramos_kilos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Gramos_kilos", True))
        Me.Gramos_kilos.ItemAppearance = Appearance321
        ValueListItem16.DataValue = 1
        ValueListItem16.DisplayText = "Recibe en Gramos"
        ValueListItem18.DataValue = 2
        ValueListItem18.DisplayText = "Recibe en Kilos"
        Me.Gramos_kilos.Items.Add(ValueListItem16)
        Me.Gramos_kilos.Items.Add(ValueListItem18)
        Me.Gramos_kilos.ItemSpacingVertical = 2
        Me.Gramos_kilos.Location = New System.Drawing.Point(7, 79)
        Me.Gramos_kilos.Name = "Gramos_kilos"
        Me.Gramos_kilos.Size = New System.Drawing.Size(141, 32)
        Me.Gramos_kilos.TabIndex = 5
        '
        'UnitsEndLabel
        '
        Me.UnitsEndLabel.AutoSize = True
        Me.UnitsEndLabel.BackColor = System.Drawing.Color.Transparent
        Me.UnitsEndLabel.ForeColor = System.Drawing.Color.Black
        Me.UnitsEndLabel.Location = New System.Drawing.Point(4, 54)
        Me.UnitsEndLabel.Name = "LblDigito_Final_Unidades"
        Me.UnitsEndLabel.Size = New System.Drawing.Size(79, 15)
        Me.UnitsEndLabel.TabIndex = 2
        Me.UnitsEndLabel.Text = "N.Dígito Final"
        '
        'Digito_Final_Unidades
        '
        Appearance34.BackColor = System.Drawing.Color.White
        Appearance34.BackColorDisabled = System.Drawing.Color.White
        Appearance34.FontData.BoldAsString = "False"
        Appearance34.FontData.Name = "Arial"
        Appearance34.FontData.SizeInPoints = 8.0!
        Me.Digito_Final_Unidades.Appearance = Appearance34
        Me.Digito_Final_Unidades.AutoSize = False
        Me.Digito_Final_Unidades.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Final_Unidades", True))
        Me.Digito_Final_Unidades.Location = New System.Drawing.Point(98, 51)
        Me.Digito_Final_Unidades.Name = "Digito_Final_Unidades"
        Me.Digito_Final_Unidades.Size = New System.Drawing.Size(52, 20)
        Me.Digito_Final_Unidades.TabIndex = 3
        Me.Digito_Final_Unidades.Value = Nothing
        '
        'UnitsStartLabel
        '
        Me.UnitsStartLabel.AutoSize = True
        Me.UnitsStartLabel.BackColor = System.Drawing.Color.Transparent
        Me.UnitsStartLabel.ForeColor = System.Drawing.Color.Black
        Me.UnitsStartLabel.Location = New System.Drawing.Point(0, 25)
        Me.UnitsStartLabel.Name = "LblDigito_Inicial_Unidades"
        Me.UnitsStartLabel.Size = New System.Drawing.Size(86, 15)
        Me.UnitsStartLabel.TabIndex = 0
        Me.UnitsStartLabel.Text = "N.Dígito Inicial"
        '
        'Digito_Inicial_Unidades
        '
        Appearance35.BackColor = System.Drawing.Color.White
        Appearance35.BackColorDisabled = System.Drawing.Color.White
        Appearance35.FontData.BoldAsString = "False"
        Appearance35.FontData.Name = "Arial"
        Appearance35.FontData.SizeInPoints = 8.0!
        Me.Digito_Inicial_Unidades.Appearance = Appearance35
        Me.Digito_Inicial_Unidades.AutoSize = False
        Me.Digito_Inicial_Unidades.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Inicial_Unidades", True))
        Me.Digito_Inicial_Unidades.Location = New System.Drawing.Point(98, 22)
        Me.Digito_Inicial_Unidades.Name = "Digito_Inicial_Unidades"
        Me.Digito_Inicial_Unidades.Size = New System.Drawing.Size(52, 20)
        Me.Digito_Inicial_Unidades.TabIndex = 1
        Me.Digito_Inicial_Unidades.Value = Nothing
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.ArticlesEndLabel)
        Me.GroupBox5.Controls.Add(Me.Digito_Final_Articulos)
        Me.GroupBox5.Controls.Add(Me.ArticlesStartLabel)
        Me.GroupBox5.Controls.Add(Me.Digito_Inicial_Articulo)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(365, 32)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(160, 123)
        Me.GroupBox5.TabIndex = 18
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "N. Artículo"
        '
        'ArticlesEndLabel
        '
        Me.ArticlesEndLabel.AutoSize = True
        Me.ArticlesEndLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArticlesEndLabel.ForeColor = System.Drawing.Color.Black
        Me.ArticlesEndLabel.Location = New System.Drawing.Point(3, 73)
        Me.ArticlesEndLabel.Name = "LblDigito_Final_Articulos"
        Me.ArticlesEndLabel.Size = New System.Drawing.Size(79, 15)
        Me.ArticlesEndLabel.TabIndex = 2
        Me.ArticlesEndLabel.Text = "N.Dígito Final"
        '
        'Digito_Final_Articulos
        '
        Appearance36.BackColor = System.Drawing.Color.White
        Appearance36.BackColorDisabled = System.Drawing.Color.White
        Appearance36.FontData.BoldAsString = "False"
        Appearance36.FontData.Name = "Arial"
        Appearance36.FontData.SizeInPoints = 8.0!
        Me.Digito_Final_Articulos.Appearance = Appearance36
        Me.Digito_Final_Articulos.AutoSize = False
        Me.Digito_Final_Articulos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Final_Articulos", True))
        Me.Digito_Final_Articulos.Location = New System.Drawing.Point(98, 70)
        Me.Digito_Final_Articulos.Name = "Digito_Final_Articulos"
        Me.Digito_Final_Articulos.Size = New System.Drawing.Size(52, 20)
        Me.Digito_Final_Articulos.TabIndex = 3
        Me.Digito_Final_Articulos.Value = Nothing
        '
        'ArticlesStartLabel
        '
        Me.ArticlesStartLabel.AutoSize = True
        Me.ArticlesStartLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArticlesStartLabel.ForeColor = System.Drawing.Color.Black
        Me.ArticlesStartLabel.Location = New System.Drawing.Point(1, 44)
        Me.ArticlesStartLabel.Name = "LblDigito_Inicial_Articulo"
        Me.ArticlesStartLabel.Size = New System.Drawing.Size(86, 15)
        Me.ArticlesStartLabel.TabIndex = 0
        Me.ArticlesStartLabel.Text = "N.Dígito Inicial"
        '
        'Digito_Inicial_Articulo
        '
        Appearance37.BackColor = System.Drawing.Color.White
        Appearance37.BackColorDisabled = System.Drawing.Color.White
        Appearance37.FontData.BoldAsString = "False"
        Appearance37.FontData.Name = "Arial"
        Appearance37.FontData.SizeInPoints = 8.0!
        Me.Digito_Inicial_Articulo.Appearance = Appearance37
        Me.Digito_Inicial_Articulo.AutoSize = False
        Me.Digito_Inicial_Articulo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Inicial_Articulo", True))
        Me.Digito_Inicial_Articulo.Location = New System.Drawing.Point(98, 41)
        Me.Digito_Inicial_Articulo.Name = "Digito_Inicial_Articulo"
        Me.Digito_Inicial_Articulo.Size = New System.Drawing.Size(52, 20)
        Me.Digito_Inicial_Articulo.TabIndex = 1
        Me.Digito_Inicial_Articulo.Value = Nothing
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(26, 332)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(180, 15)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Balanza de Código de Barras 3"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.White
        Me.GroupBox13.Controls.Add(Me.Cadena_Activacion3)
        Me.GroupBox13.Controls.Add(Me.Digito_Final_Activacion3)
        Me.GroupBox13.Controls.Add(Me.Label16)
        Me.GroupBox13.Controls.Add(Me.Digito_Inicial_Activacion3)
        Me.GroupBox13.Controls.Add(Me.Label17)
        Me.GroupBox13.Controls.Add(Me.Label18)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(27, 352)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(166, 123)
        Me.GroupBox13.TabIndex = 11
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Activación de la Lectura"
        '
        'Cadena_Activacion3
        '
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.BackColorDisabled = System.Drawing.Color.White
        Appearance21.FontData.BoldAsString = "False"
        Appearance21.FontData.Name = "Arial"
        Appearance21.FontData.SizeInPoints = 8.0!
        Me.Cadena_Activacion3.Appearance = Appearance21
        Me.Cadena_Activacion3.AutoSize = False
        Me.Cadena_Activacion3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Cadena_Activacion3", True))
        Me.Cadena_Activacion3.Location = New System.Drawing.Point(102, 85)
        Me.Cadena_Activacion3.Name = "Cadena_Activacion3"
        Me.Cadena_Activacion3.Size = New System.Drawing.Size(52, 22)
        Me.Cadena_Activacion3.TabIndex = 21
        '
        'Digito_Final_Activacion3
        '
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorDisabled = System.Drawing.Color.White
        Appearance22.FontData.BoldAsString = "False"
        Appearance22.FontData.Name = "Arial"
        Appearance22.FontData.SizeInPoints = 8.0!
        Me.Digito_Final_Activacion3.Appearance = Appearance22
        Me.Digito_Final_Activacion3.AutoSize = False
        Me.Digito_Final_Activacion3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Final_Activacion3", True))
        Me.Digito_Final_Activacion3.Location = New System.Drawing.Point(102, 56)
        Me.Digito_Final_Activacion3.Name = "Digito_Final_Activacion3"
        Me.Digito_Final_Activacion3.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Final_Activacion3.TabIndex = 22
        Me.Digito_Final_Activacion3.Value = Nothing
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(7, 87)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 15)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Cadena Actv."
        '
        'Digito_Inicial_Activacion3
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColorDisabled = System.Drawing.Color.White
        Appearance23.FontData.BoldAsString = "False"
        Appearance23.FontData.Name = "Arial"
        Appearance23.FontData.SizeInPoints = 8.0!
        Me.Digito_Inicial_Activacion3.Appearance = Appearance23
        Me.Digito_Inicial_Activacion3.AutoSize = False
        Me.Digito_Inicial_Activacion3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Inicial_Activacion3", True))
        Me.Digito_Inicial_Activacion3.Location = New System.Drawing.Point(102, 27)
        Me.Digito_Inicial_Activacion3.Name = "Digito_Inicial_Activacion3"
        Me.Digito_Inicial_Activacion3.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Inicial_Activacion3.TabIndex = 21
        Me.Digito_Inicial_Activacion3.Value = Nothing
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(7, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 15)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "N.Dígito Final"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(6, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(86, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "N.Dígito Inicial"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.White
        Me.GroupBox14.Controls.Add(Me.Digito_Final_Importe3)
        Me.GroupBox14.Controls.Add(Me.Label19)
        Me.GroupBox14.Controls.Add(Me.Digito_Inicial_Importe3)
        Me.GroupBox14.Controls.Add(Me.Label20)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(531, 352)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(157, 123)
        Me.GroupBox14.TabIndex = 14
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Importe Total"
        '
        'Digito_Final_Importe3
        '
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BackColorDisabled = System.Drawing.Color.White
        Appearance24.FontData.BoldAsString = "False"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 8.0!
        Me.Digito_Final_Importe3.Appearance = Appearance24
        Me.Digito_Final_Importe3.AutoSize = False
        Me.Digito_Final_Importe3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Final_Importe3", True))
        Me.Digito_Final_Importe3.Location = New System.Drawing.Point(99, 70)
        Me.Digito_Final_Importe3.Name = "Digito_Final_Importe3"
        Me.Digito_Final_Importe3.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Final_Importe3.TabIndex = 22
        Me.Digito_Final_Importe3.Value = Nothing
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(4, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(79, 15)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "N.Dígito Final"
        '
        'Digito_Inicial_Importe3
        '
        Appearance25.BackColor = System.Drawing.Color.White
        Appearance25.BackColorDisabled = System.Drawing.Color.White
        Appearance25.FontData.BoldAsString = "False"
        Appearance25.FontData.Name = "Arial"
        Appearance25.FontData.SizeInPoints = 8.0!
        Me.Digito_Inicial_Importe3.Appearance = Appearance25
        Me.Digito_Inicial_Importe3.AutoSize = False
        Me.Digito_Inicial_Importe3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Inicial_Importe3", True))
        Me.Digito_Inicial_Importe3.Location = New System.Drawing.Point(99, 40)
        Me.Digito_Inicial_Importe3.Name = "Digito_Inicial_Importe3"
        Me.Digito_Inicial_Importe3.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Inicial_Importe3.TabIndex = 21
        Me.Digito_Inicial_Importe3.Value = Nothing
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(4, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(86, 15)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "N.Dígito Inicial"
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.White
        Me.GroupBox15.Controls.Add(Me.Gramos_kilos3)
        Me.GroupBox15.Controls.Add(Me.Digito_Final_Unidades3)
        Me.GroupBox15.Controls.Add(Me.Digito_Inicial_Unidades3)
        Me.GroupBox15.Controls.Add(Me.Label21)
        Me.GroupBox15.Controls.Add(Me.Label22)
        Me.GroupBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(200, 352)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(159, 123)
        Me.GroupBox15.TabIndex = 12
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Unidades / Peso"
        '
        'Gramos_kilos3
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Gramos_kilos3.Appearance = Appearance15
        Me.Gramos_kilos3.BackColor = System.Drawing.Color.Transparent
        Me.Gramos_kilos3.BloquearEdicion = False
        Me.Gramos_kilos3.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Gramos_kilos3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Gramos_kilos3", True))
        Me.Gramos_kilos3.ItemAppearance = Appearance26
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Recibe en Gramos"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Recibe en Kilos"
        Me.Gramos_kilos3.Items.Add(ValueListItem1)
        Me.Gramos_kilos3.Items.Add(ValueListItem2)
        Me.Gramos_kilos3.Location = New System.Drawing.Point(6, 79)
        Me.Gramos_kilos3.Name = "Gramos_kilos3"
        Me.Gramos_kilos3.Size = New System.Drawing.Size(141, 32)
        Me.Gramos_kilos3.TabIndex = 23
        '
        'Digito_Final_Unidades3
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorDisabled = System.Drawing.Color.White
        Appearance17.FontData.BoldAsString = "False"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 8.0!
        Me.Digito_Final_Unidades3.Appearance = Appearance17
        Me.Digito_Final_Unidades3.AutoSize = False
        Me.Digito_Final_Unidades3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Final_Unidades3", True))
        Me.Digito_Final_Unidades3.Location = New System.Drawing.Point(98, 51)
        Me.Digito_Final_Unidades3.Name = "Digito_Final_Unidades3"
        Me.Digito_Final_Unidades3.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Final_Unidades3.TabIndex = 22
        Me.Digito_Final_Unidades3.Value = Nothing
        '
        'Digito_Inicial_Unidades3
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorDisabled = System.Drawing.Color.White
        Appearance18.FontData.BoldAsString = "False"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 8.0!
        Me.Digito_Inicial_Unidades3.Appearance = Appearance18
        Me.Digito_Inicial_Unidades3.AutoSize = False
        Me.Digito_Inicial_Unidades3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Inicial_Unidades3", True))
        Me.Digito_Inicial_Unidades3.Location = New System.Drawing.Point(98, 22)
        Me.Digito_Inicial_Unidades3.Name = "Digito_Inicial_Unidades3"
        Me.Digito_Inicial_Unidades3.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Inicial_Unidades3.TabIndex = 21
        Me.Digito_Inicial_Unidades3.Value = Nothing
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(3, 54)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(79, 15)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "N.Dígito Final"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(3, 25)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "N.Dígito Inicial"
        '
        'ItemGroup
        '
        Me.ItemGroup.BackColor = System.Drawing.Color.White
        Me.ItemGroup.Controls.Add(Me.Digito_Final_Articulo3)
        Me.ItemGroup.Controls.Add(Me.Label23)
        Me.ItemGroup.Controls.Add(Me.Digito_Inicial_Articulo3)
        Me.ItemGroup.Controls.Add(Me.Label24)
        Me.ItemGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemGroup.Location = New System.Drawing.Point(365, 352)
        Me.ItemGroup.Name = "GroupBox16"
        Me.ItemGroup.Size = New System.Drawing.Size(159, 123)
        Me.ItemGroup.TabIndex = 13
        Me.ItemGroup.TabStop = False
        Me.ItemGroup.Text = "N. Artículo"
        '
        'Digito_Final_Articulo3
        '
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColorDisabled = System.Drawing.Color.White
        Appearance19.FontData.BoldAsString = "False"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 8.0!
        Me.Digito_Final_Articulo3.Appearance = Appearance19
        Me.Digito_Final_Articulo3.AutoSize = False
        Me.Digito_Final_Articulo3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Final_Articulo3", True))
        Me.Digito_Final_Articulo3.Location = New System.Drawing.Point(98, 70)
        Me.Digito_Final_Articulo3.Name = "Digito_Final_Articulo3"
        Me.Digito_Final_Articulo3.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Final_Articulo3.TabIndex = 22
        Me.Digito_Final_Articulo3.Value = Nothing
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(3, 73)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(79, 15)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "N.Dígito Final"
        '
        'Digito_Inicial_Articulo3
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColorDisabled = System.Drawing.Color.White
        Appearance20.FontData.BoldAsString = "False"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 8.0!
        Me.Digito_Inicial_Articulo3.Appearance = Appearance20
        Me.Digito_Inicial_Articulo3.AutoSize = False
        Me.Digito_Inicial_Articulo3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Inicial_Articulo3", True))
        Me.Digito_Inicial_Articulo3.Location = New System.Drawing.Point(98, 40)
        Me.Digito_Inicial_Articulo3.Name = "Digito_Inicial_Articulo3"
        Me.Digito_Inicial_Articulo3.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Inicial_Articulo3.TabIndex = 21
        Me.Digito_Inicial_Articulo3.Value = Nothing
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(3, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(86, 15)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "N.Dígito Inicial"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(26, 171)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(180, 15)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Balanza de Código de Barras 2"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Digito_Final_Activacion2)
        Me.GroupBox1.Controls.Add(Me.Cadena_Activacion2)
        Me.GroupBox1.Controls.Add(Me.Digito_Inicial_Activacion2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(27, 191)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(167, 123)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Activación de la Lectura"
        '
        'Digito_Final_Activacion2
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "False"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 8.0!
        Me.Digito_Final_Activacion2.Appearance = Appearance3
        Me.Digito_Final_Activacion2.AutoSize = False
        Me.Digito_Final_Activacion2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Final_Activacion2", True))
        Me.Digito_Final_Activacion2.Location = New System.Drawing.Point(102, 56)
        Me.Digito_Final_Activacion2.Name = "Digito_Final_Activacion2"
        Me.Digito_Final_Activacion2.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Final_Activacion2.TabIndex = 22
        Me.Digito_Final_Activacion2.Value = Nothing
        '
        'Cadena_Activacion2
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.FontData.BoldAsString = "False"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 8.0!
        Me.Cadena_Activacion2.Appearance = Appearance4
        Me.Cadena_Activacion2.AutoSize = False
        Me.Cadena_Activacion2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Cadena_Activacion2", True))
        Me.Cadena_Activacion2.Location = New System.Drawing.Point(102, 85)
        Me.Cadena_Activacion2.Name = "Cadena_Activacion2"
        Me.Cadena_Activacion2.Size = New System.Drawing.Size(52, 22)
        Me.Cadena_Activacion2.TabIndex = 23
        '
        'Digito_Inicial_Activacion2
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "False"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 8.0!
        Me.Digito_Inicial_Activacion2.Appearance = Appearance5
        Me.Digito_Inicial_Activacion2.AutoSize = False
        Me.Digito_Inicial_Activacion2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Inicial_Activacion2", True))
        Me.Digito_Inicial_Activacion2.Location = New System.Drawing.Point(102, 27)
        Me.Digito_Inicial_Activacion2.Name = "Digito_Inicial_Activacion2"
        Me.Digito_Inicial_Activacion2.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Inicial_Activacion2.TabIndex = 21
        Me.Digito_Inicial_Activacion2.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(7, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Cadena Actv."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(7, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 15)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "N.Dígito Final"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(6, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "N.Dígito Inicial"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.White
        Me.GroupBox10.Controls.Add(Me.Digito_Final_Importe2)
        Me.GroupBox10.Controls.Add(Me.Label8)
        Me.GroupBox10.Controls.Add(Me.Digito_Inicial_Importe2)
        Me.GroupBox10.Controls.Add(Me.Label9)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(531, 191)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(158, 123)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Importe Total"
        '
        'Digito_Final_Importe2
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Appearance9.FontData.BoldAsString = "False"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 8.0!
        Me.Digito_Final_Importe2.Appearance = Appearance9
        Me.Digito_Final_Importe2.AutoSize = False
        Me.Digito_Final_Importe2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Final_Importe2", True))
        Me.Digito_Final_Importe2.Location = New System.Drawing.Point(99, 70)
        Me.Digito_Final_Importe2.Name = "Digito_Final_Importe2"
        Me.Digito_Final_Importe2.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Final_Importe2.TabIndex = 22
        Me.Digito_Final_Importe2.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(4, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 15)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "N.Dígito Final"
        '
        'Digito_Inicial_Importe2
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Appearance10.FontData.BoldAsString = "False"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 8.0!
        Me.Digito_Inicial_Importe2.Appearance = Appearance10
        Me.Digito_Inicial_Importe2.AutoSize = False
        Me.Digito_Inicial_Importe2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Inicial_Importe2", True))
        Me.Digito_Inicial_Importe2.Location = New System.Drawing.Point(99, 40)
        Me.Digito_Inicial_Importe2.Name = "Digito_Inicial_Importe2"
        Me.Digito_Inicial_Importe2.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Inicial_Importe2.TabIndex = 21
        Me.Digito_Inicial_Importe2.Value = Nothing
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(4, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "N.Dígito Inicial"
        '
        'CodeGroup
        '
        Me.CodeGroup.BackColor = System.Drawing.Color.White
        Me.CodeGroup.Controls.Add(Me.Gramos_kilos2)
        Me.CodeGroup.Controls.Add(Me.Digito_Final_Unidades2)
        Me.CodeGroup.Controls.Add(Me.Digito_Inicial_Unidades2)
        Me.CodeGroup.Controls.Add(Me.Label10)
        Me.CodeGroup.Controls.Add(Me.Label11)
        Me.CodeGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeGroup.Location = New System.Drawing.Point(200, 191)
        Me.CodeGroup.Name = "GroupBox11"
        Me.CodeGroup.Size = New System.Drawing.Size(159, 123)
        Me.CodeGroup.TabIndex = 7
        Me.CodeGroup.TabStop = False
        Me.CodeGroup.Text = "Unidades / Peso"
        '
        'Gramos_kilos2
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Gramos_kilos2.Appearance = Appearance11
        Me.Gramos_kilos2.BackColor = System.Drawing.Color.Transparent
        Me.Gramos_kilos2.BloquearEdicion = False
        Me.Gramos_kilos2.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Gramos_kilos2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Gramos_kilos2", True))
        Me.Gramos_kilos2.ItemAppearance = Appearance13
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "Recibe en Gramos"
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "Recibe en Kios"
        Me.Gramos_kilos2.Items.Add(ValueListItem4)
        Me.Gramos_kilos2.Items.Add(ValueListItem5)
        Me.Gramos_kilos2.Location = New System.Drawing.Point(6, 79)
        Me.Gramos_kilos2.Name = "Gramos_kilos2"
        Me.Gramos_kilos2.Size = New System.Drawing.Size(141, 32)
        Me.Gramos_kilos2.TabIndex = 23
        '
        'Digito_Final_Unidades2
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Appearance6.FontData.BoldAsString = "False"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 8.0!
        Me.Digito_Final_Unidades2.Appearance = Appearance6
        Me.Digito_Final_Unidades2.AutoSize = False
        Me.Digito_Final_Unidades2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Final_Unidades2", True))
        Me.Digito_Final_Unidades2.Location = New System.Drawing.Point(98, 52)
        Me.Digito_Final_Unidades2.Name = "Digito_Final_Unidades2"
        Me.Digito_Final_Unidades2.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Final_Unidades2.TabIndex = 22
        Me.Digito_Final_Unidades2.Value = Nothing
        '
        'Digito_Inicial_Unidades2
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Appearance7.FontData.BoldAsString = "False"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 8.0!
        Me.Digito_Inicial_Unidades2.Appearance = Appearance7
        Me.Digito_Inicial_Unidades2.AutoSize = False
        Me.Digito_Inicial_Unidades2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Inicial_Unidades2", True))
        Me.Digito_Inicial_Unidades2.Location = New System.Drawing.Point(98, 22)
        Me.Digito_Inicial_Unidades2.Name = "Digito_Inicial_Unidades2"
        Me.Digito_Inicial_Unidades2.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Inicial_Unidades2.TabIndex = 21
        Me.Digito_Inicial_Unidades2.Value = Nothing
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(3, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 15)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "N.Dígito Final"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(3, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 15)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "N.Dígito Inicial"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.White
        Me.GroupBox12.Controls.Add(Me.Digito_Final_Articulo2)
        Me.GroupBox12.Controls.Add(Me.Label12)
        Me.GroupBox12.Controls.Add(Me.Digito_Inicial_Articulo2)
        Me.GroupBox12.Controls.Add(Me.Label13)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(365, 191)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(160, 123)
        Me.GroupBox12.TabIndex = 8
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "N. Artículo"
        '
        'Digito_Final_Articulo2
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "False"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 8.0!
        Me.Digito_Final_Articulo2.Appearance = Appearance2
        Me.Digito_Final_Articulo2.AutoSize = False
        Me.Digito_Final_Articulo2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Final_Articulo2", True))
        Me.Digito_Final_Articulo2.Location = New System.Drawing.Point(98, 69)
        Me.Digito_Final_Articulo2.Name = "Digito_Final_Articulo2"
        Me.Digito_Final_Articulo2.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Final_Articulo2.TabIndex = 22
        Me.Digito_Final_Articulo2.Value = Nothing
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(3, 73)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 15)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "N.Dígito Final"
        '
        'Digito_Inicial_Articulo2
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "False"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 8.0!
        Me.Digito_Inicial_Articulo2.Appearance = Appearance1
        Me.Digito_Inicial_Articulo2.AutoSize = False
        Me.Digito_Inicial_Articulo2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digito_Inicial_Articulo2", True))
        Me.Digito_Inicial_Articulo2.Location = New System.Drawing.Point(98, 41)
        Me.Digito_Inicial_Articulo2.Name = "Digito_Inicial_Articulo2"
        Me.Digito_Inicial_Articulo2.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Inicial_Articulo2.TabIndex = 21
        Me.Digito_Inicial_Articulo2.Value = Nothing
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(3, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 15)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "N.Dígito Inicial"
        '
        'ReceiverTabPage
        '
        Me.ReceiverTabPage.Controls.Add(Me.ReceiverGroup)
        Me.ReceiverTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ReceiverTabPage.Name = "UltraTabPageControl4"
        Me.ReceiverTabPage.Size = New System.Drawing.Size(716, 510)
        '
        'ReceiverGroup
        '
        Me.ReceiverGroup.Controls.Add(Me.RemoveEntryButton)
        Me.ReceiverGroup.Controls.Add(Me.Fichero_CadenaActivacion_EmisorLabel)
        Me.ReceiverGroup.Controls.Add(Me.Fichero_CadenaActivacion_Emisor)
        Me.ReceiverGroup.Controls.Add(Me.Fichero_Ruta_EmisorLabel)
        Me.ReceiverGroup.Controls.Add(Me.Fichero_Ruta_Emisor)
        Me.ReceiverGroup.Controls.Add(Me.Fichero_Tipo_Balanza_EmisorLabel)
        Me.ReceiverGroup.Controls.Add(Me.Fichero_Tipo_Balanza_Emisor)
        Me.ReceiverGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReceiverGroup.ForeColor = System.Drawing.Color.Maroon
        Me.ReceiverGroup.Location = New System.Drawing.Point(18, 83)
        Me.ReceiverGroup.Name = "GroupBox17"
        Me.ReceiverGroup.Size = New System.Drawing.Size(681, 313)
        Me.ReceiverGroup.TabIndex = 0
        Me.ReceiverGroup.TabStop = False
        Me.ReceiverGroup.Text = "Balanzas Fichero (Emisor)"
        '
        'RemoveEntryButton
        '
        Me.RemoveEntryButton.CausesValidation = False
        Me.RemoveEntryButton.Cfg01_ControlEnlace = Nothing
        Me.RemoveEntryButton.Cfg02_FormMto = Nothing
        Me.RemoveEntryButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveEntryButton.ForeColor = System.Drawing.Color.Black
        Me.RemoveEntryButton.Location = New System.Drawing.Point(627, 150)
        Me.RemoveEntryButton.Name = "BtnFicheroRutaEmisor"
        Me.RemoveEntryButton.Size = New System.Drawing.Size(35, 20)
        Me.RemoveEntryButton.TabIndex = 451
        Me.RemoveEntryButton.TabStop = False
        Me.RemoveEntryButton.Text = "..."
        Me.RemoveEntryButton.UseVisualStyleBackColor = True
        '
        'Fichero_CadenaActivacion_EmisorLabel
        '
        Me.Fichero_CadenaActivacion_EmisorLabel.AutoSize = True
        Me.Fichero_CadenaActivacion_EmisorLabel.ForeColor = System.Drawing.Color.Black
        Me.Fichero_CadenaActivacion_EmisorLabel.Location = New System.Drawing.Point(23, 204)
        Me.Fichero_CadenaActivacion_EmisorLabel.Name = "Fichero_CadenaActivacion_EmisorLabel"
        Me.Fichero_CadenaActivacion_EmisorLabel.Size = New System.Drawing.Size(112, 15)
        Me.Fichero_CadenaActivacion_EmisorLabel.TabIndex = 4
        Me.Fichero_CadenaActivacion_EmisorLabel.Text = "Cadena Activación"
        '
        'Fichero_CadenaActivacion_Emisor
        '
        Me.Fichero_CadenaActivacion_Emisor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Fichero_CadenaActivacion_Emisor", True))
        Me.Fichero_CadenaActivacion_Emisor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Fichero_CadenaActivacion_Emisor.Location = New System.Drawing.Point(160, 200)
        Me.Fichero_CadenaActivacion_Emisor.Name = "Fichero_CadenaActivacion_Emisor"
        Me.Fichero_CadenaActivacion_Emisor.Size = New System.Drawing.Size(41, 22)
        Me.Fichero_CadenaActivacion_Emisor.TabIndex = 5
        Me.Fichero_CadenaActivacion_Emisor.Value = Nothing
        '
        'Fichero_Ruta_EmisorLabel
        '
        Me.Fichero_Ruta_EmisorLabel.AutoSize = True
        Me.Fichero_Ruta_EmisorLabel.ForeColor = System.Drawing.Color.Black
        Me.Fichero_Ruta_EmisorLabel.Location = New System.Drawing.Point(23, 153)
        Me.Fichero_Ruta_EmisorLabel.Name = "Fichero_Ruta_EmisorLabel"
        Me.Fichero_Ruta_EmisorLabel.Size = New System.Drawing.Size(78, 15)
        Me.Fichero_Ruta_EmisorLabel.TabIndex = 2
        Me.Fichero_Ruta_EmisorLabel.Text = "Ruta Fichero"
        '
        'Fichero_Ruta_Emisor
        '
        Me.Fichero_Ruta_Emisor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Fichero_Ruta_Emisor", True))
        Me.Fichero_Ruta_Emisor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Fichero_Ruta_Emisor.Location = New System.Drawing.Point(160, 149)
        Me.Fichero_Ruta_Emisor.Name = "Fichero_Ruta_Emisor"
        Me.Fichero_Ruta_Emisor.Size = New System.Drawing.Size(461, 22)
        Me.Fichero_Ruta_Emisor.TabIndex = 3
        '
        'Fichero_Tipo_Balanza_EmisorLabel
        '
        Me.Fichero_Tipo_Balanza_EmisorLabel.AutoSize = True
        Me.Fichero_Tipo_Balanza_EmisorLabel.ForeColor = System.Drawing.Color.Black
        Me.Fichero_Tipo_Balanza_EmisorLabel.Location = New System.Drawing.Point(23, 93)
        Me.Fichero_Tipo_Balanza_EmisorLabel.Name = "Fichero_Tipo_Balanza_EmisorLabel"
        Me.Fichero_Tipo_Balanza_EmisorLabel.Size = New System.Drawing.Size(62, 15)
        Me.Fichero_Tipo_Balanza_EmisorLabel.TabIndex = 0
        Me.Fichero_Tipo_Balanza_EmisorLabel.Text = "Protocolo"
        '
        'Fichero_Tipo_Balanza_Emisor
        '
        Appearance79.BackColor = System.Drawing.Color.White
        Appearance79.BackColorDisabled = System.Drawing.Color.White
        Me.Fichero_Tipo_Balanza_Emisor.Appearance = Appearance79
        Me.Fichero_Tipo_Balanza_Emisor.BackColor = System.Drawing.Color.White
        Me.Fichero_Tipo_Balanza_Emisor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Fichero_Tipo_Balanza_Emisor", True))
        Me.Fichero_Tipo_Balanza_Emisor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Fichero_Tipo_Balanza_Emisor.Location = New System.Drawing.Point(160, 90)
        Me.Fichero_Tipo_Balanza_Emisor.Name = "Fichero_Tipo_Balanza_Emisor"
        Me.Fichero_Tipo_Balanza_Emisor.Size = New System.Drawing.Size(336, 22)
        Me.Fichero_Tipo_Balanza_Emisor.TabIndex = 1
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox9)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(716, 510)
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.Digitos_Plu_FicheroDibal)
        Me.GroupBox9.Controls.Add(Me.AddEntryButton)
        Me.GroupBox9.Controls.Add(Me.Fichero_BorrarDespuesdeLeer_Receptor)
        Me.GroupBox9.Controls.Add(Me.Fichero_CadenaActivacion_ReceptorLabel)
        Me.GroupBox9.Controls.Add(Me.Fichero_CadenaActivacion_Receptor)
        Me.GroupBox9.Controls.Add(Me.AddButton)
        Me.GroupBox9.Controls.Add(Me.DeleteButton)
        Me.GroupBox9.Controls.Add(Me.Label4)
        Me.GroupBox9.Controls.Add(Me.Label3)
        Me.GroupBox9.Controls.Add(Me.SerialLabel)
        Me.GroupBox9.Controls.Add(Me.SearchTerminalButton)
        Me.GroupBox9.Controls.Add(Me.DeviceLabel)
        Me.GroupBox9.Controls.Add(Me.SearchDeviceButton)
        Me.GroupBox9.Controls.Add(Me.Fichero_PLU_Generico)
        Me.GroupBox9.Controls.Add(Me.Fichero_PLU_Comentario)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Controls.Add(Me.Fichero_Ruta)
        Me.GroupBox9.Controls.Add(Me.Fichero_Tipo_Balanza)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox9.Location = New System.Drawing.Point(18, 83)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(681, 313)
        Me.GroupBox9.TabIndex = 6
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Balanzas Fichero (Receptor)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(220, 144)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(135, 15)
        Me.Label30.TabIndex = 451
        Me.Label30.Text = "Dígitos Código Artículo"
        '
        'Digitos_Plu_FicheroDibal
        '
        Me.Digitos_Plu_FicheroDibal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Digitos_Plu_FicheroDibal", True))
        Me.Digitos_Plu_FicheroDibal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digitos_Plu_FicheroDibal.Location = New System.Drawing.Point(366, 140)
        Me.Digitos_Plu_FicheroDibal.Name = "Digitos_Plu_FicheroDibal"
        Me.Digitos_Plu_FicheroDibal.Size = New System.Drawing.Size(41, 22)
        Me.Digitos_Plu_FicheroDibal.TabIndex = 452
        Me.Digitos_Plu_FicheroDibal.Value = Nothing
        '
        'AddEntryButton
        '
        Me.AddEntryButton.CausesValidation = False
        Me.AddEntryButton.Cfg01_ControlEnlace = Nothing
        Me.AddEntryButton.Cfg02_FormMto = Nothing
        Me.AddEntryButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddEntryButton.ForeColor = System.Drawing.Color.Black
        Me.AddEntryButton.Location = New System.Drawing.Point(617, 100)
        Me.AddEntryButton.Name = "BtnFicheroRuta"
        Me.AddEntryButton.Size = New System.Drawing.Size(35, 20)
        Me.AddEntryButton.TabIndex = 450
        Me.AddEntryButton.TabStop = False
        Me.AddEntryButton.Text = "..."
        Me.AddEntryButton.UseVisualStyleBackColor = True
        '
        'Fichero_BorrarDespuesdeLeer_Receptor
        '
        Appearance46.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance46.ForeColor = System.Drawing.Color.Black
        Me.Fichero_BorrarDespuesdeLeer_Receptor.Appearance = Appearance46
        Me.Fichero_BorrarDespuesdeLeer_Receptor.BackColor = System.Drawing.Color.Transparent
        Me.Fichero_BorrarDespuesdeLeer_Receptor.BitAsociado = 0
        Me.Fichero_BorrarDespuesdeLeer_Receptor.BloquearEdicion = False
        Me.Fichero_BorrarDespuesdeLeer_Receptor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Fichero_BorrarDespuesdeLeer_Receptor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ScaleBindingSource, "Fichero_BorrarDespuesdeLeer_Receptor", True))
        Me.Fichero_BorrarDespuesdeLeer_Receptor.Location = New System.Drawing.Point(442, 142)
        Me.Fichero_BorrarDespuesdeLeer_Receptor.Name = "Fichero_BorrarDespuesdeLeer_Receptor"
        Me.Fichero_BorrarDespuesdeLeer_Receptor.Size = New System.Drawing.Size(206, 20)
        Me.Fichero_BorrarDespuesdeLeer_Receptor.TabIndex = 449
        Me.Fichero_BorrarDespuesdeLeer_Receptor.Text = "Borrar fichero después de leer"
        '
        'Fichero_CadenaActivacion_ReceptorLabel
        '
        Me.Fichero_CadenaActivacion_ReceptorLabel.AutoSize = True
        Me.Fichero_CadenaActivacion_ReceptorLabel.ForeColor = System.Drawing.Color.Black
        Me.Fichero_CadenaActivacion_ReceptorLabel.Location = New System.Drawing.Point(32, 144)
        Me.Fichero_CadenaActivacion_ReceptorLabel.Name = "Fichero_CadenaActivacion_ReceptorLabel"
        Me.Fichero_CadenaActivacion_ReceptorLabel.Size = New System.Drawing.Size(112, 15)
        Me.Fichero_CadenaActivacion_ReceptorLabel.TabIndex = 447
        Me.Fichero_CadenaActivacion_ReceptorLabel.Text = "Cadena Activación"
        '
        'Fichero_CadenaActivacion_Receptor
        '
        Me.Fichero_CadenaActivacion_Receptor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Fichero_CadenaActivacion_Receptor", True))
        Me.Fichero_CadenaActivacion_Receptor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fichero_CadenaActivacion_Receptor.Location = New System.Drawing.Point(150, 140)
        Me.Fichero_CadenaActivacion_Receptor.Name = "Fichero_CadenaActivacion_Receptor"
        Me.Fichero_CadenaActivacion_Receptor.Size = New System.Drawing.Size(41, 22)
        Me.Fichero_CadenaActivacion_Receptor.TabIndex = 448
        Me.Fichero_CadenaActivacion_Receptor.Value = Nothing
        '
        'AddButton
        '
        Me.AddButton.CausesValidation = False
        Me.AddButton.Cfg01_ControlEnlace = Nothing
        Me.AddButton.Cfg02_FormMto = Nothing
        Me.AddButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.ForeColor = System.Drawing.Color.Black
        Me.AddButton.Location = New System.Drawing.Point(291, 189)
        Me.AddButton.Name = "MtoPluComent"
        Me.AddButton.Size = New System.Drawing.Size(35, 20)
        Me.AddButton.TabIndex = 447
        Me.AddButton.TabStop = False
        Me.AddButton.Text = ">>"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'DeleteButton
        '
        Me.DeleteButton.CausesValidation = False
        Me.DeleteButton.Cfg01_ControlEnlace = Nothing
        Me.DeleteButton.Cfg02_FormMto = Nothing
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.ForeColor = System.Drawing.Color.Black
        Me.DeleteButton.Location = New System.Drawing.Point(291, 233)
        Me.DeleteButton.Name = "MtoPluGenerico"
        Me.DeleteButton.Size = New System.Drawing.Size(35, 20)
        Me.DeleteButton.TabIndex = 446
        Me.DeleteButton.TabStop = False
        Me.DeleteButton.Text = ">>"
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(32, 236)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 15)
        Me.Label4.TabIndex = 445
        Me.Label4.Text = "PLU Genérico"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(32, 193)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "PLU Comentarios"
        '
        'SerialLabel
        '
        Me.SerialLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SerialLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerialLabel.Cfg01_ControlEnlace = Nothing
        Me.SerialLabel.cfg02_TablaLectura = Nothing
        Me.SerialLabel.cfg03_ColumnaLectura = Nothing
        Me.SerialLabel.cfg04_ColumnaMostrar = Nothing
        Me.SerialLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialLabel.ForeColor = System.Drawing.Color.Black
        Me.SerialLabel.Location = New System.Drawing.Point(332, 233)
        Me.SerialLabel.Name = "CaPluGenerico"
        Me.SerialLabel.Size = New System.Drawing.Size(316, 20)
        Me.SerialLabel.TabIndex = 443
        Me.SerialLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SerialLabel.UseMnemonic = False
        '
        'SearchTerminalButton
        '
        Me.SearchTerminalButton.CausesValidation = False
        Me.SearchTerminalButton.Cfg01_ControlEnlace = Nothing
        Me.SearchTerminalButton.Cfg02_TablaSQL = Nothing
        Me.SearchTerminalButton.Cfg03_ColumnasSQL = "*"
        Me.SearchTerminalButton.Cfg04_WhereSQL = ""
        Me.SearchTerminalButton.Cfg05_OrderBySQL = ""
        Me.SearchTerminalButton.Cfg06_Enlazado_A_Clave = False
        Me.SearchTerminalButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTerminalButton.ForeColor = System.Drawing.Color.Black
        Me.SearchTerminalButton.Location = New System.Drawing.Point(256, 232)
        Me.SearchTerminalButton.Name = "BuscarPluGenerico"
        Me.SearchTerminalButton.Size = New System.Drawing.Size(29, 21)
        Me.SearchTerminalButton.TabIndex = 442
        Me.SearchTerminalButton.TabStop = False
        Me.SearchTerminalButton.Text = "..."
        Me.SearchTerminalButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchTerminalButton.UseVisualStyleBackColor = True
        '
        'DeviceLabel
        '
        Me.DeviceLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeviceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviceLabel.Cfg01_ControlEnlace = Nothing
        Me.DeviceLabel.cfg02_TablaLectura = Nothing
        Me.DeviceLabel.cfg03_ColumnaLectura = Nothing
        Me.DeviceLabel.cfg04_ColumnaMostrar = Nothing
        Me.DeviceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceLabel.ForeColor = System.Drawing.Color.Black
        Me.DeviceLabel.Location = New System.Drawing.Point(332, 190)
        Me.DeviceLabel.Name = "CaPluComentario"
        Me.DeviceLabel.Size = New System.Drawing.Size(316, 20)
        Me.DeviceLabel.TabIndex = 441
        Me.DeviceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeviceLabel.UseMnemonic = False
        '
        'SearchDeviceButton
        '
        Me.SearchDeviceButton.CausesValidation = False
        Me.SearchDeviceButton.Cfg01_ControlEnlace = Nothing
        Me.SearchDeviceButton.Cfg02_TablaSQL = Nothing
        Me.SearchDeviceButton.Cfg03_ColumnasSQL = "*"
        Me.SearchDeviceButton.Cfg04_WhereSQL = ""
        Me.SearchDeviceButton.Cfg05_OrderBySQL = ""
        Me.SearchDeviceButton.Cfg06_Enlazado_A_Clave = False
        Me.SearchDeviceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDeviceButton.ForeColor = System.Drawing.Color.Black
        Me.SearchDeviceButton.Location = New System.Drawing.Point(256, 189)
        Me.SearchDeviceButton.Name = "BuscarPluComent"
        Me.SearchDeviceButton.Size = New System.Drawing.Size(29, 21)
        Me.SearchDeviceButton.TabIndex = 440
        Me.SearchDeviceButton.TabStop = False
        Me.SearchDeviceButton.Text = "..."
        Me.SearchDeviceButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchDeviceButton.UseVisualStyleBackColor = True
        '
        'Fichero_PLU_Generico
        '
        Appearance172.BackColor = System.Drawing.Color.White
        Appearance172.BackColorDisabled = System.Drawing.Color.White
        Appearance172.FontData.BoldAsString = "False"
        Me.Fichero_PLU_Generico.Appearance = Appearance172
        Me.Fichero_PLU_Generico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Fichero_PLU_Generico", True))
        Me.Fichero_PLU_Generico.Location = New System.Drawing.Point(150, 232)
        Me.Fichero_PLU_Generico.Name = "Fichero_PLU_Generico"
        Me.Fichero_PLU_Generico.Size = New System.Drawing.Size(100, 22)
        Me.Fichero_PLU_Generico.TabIndex = 92
        Me.Fichero_PLU_Generico.Value = Nothing
        '
        'Fichero_PLU_Comentario
        '
        Me.Fichero_PLU_Comentario.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Fichero_PLU_Comentario", True))
        Me.Fichero_PLU_Comentario.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fichero_PLU_Comentario.Location = New System.Drawing.Point(150, 189)
        Me.Fichero_PLU_Comentario.Name = "Fichero_PLU_Comentario"
        Me.Fichero_PLU_Comentario.Size = New System.Drawing.Size(100, 22)
        Me.Fichero_PLU_Comentario.TabIndex = 91
        Me.Fichero_PLU_Comentario.Value = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(32, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 15)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "Ruta Fichero"
        '
        'Fichero_Ruta
        '
        Appearance68.BackColor = System.Drawing.Color.White
        Appearance68.BackColorDisabled = System.Drawing.Color.White
        Appearance68.FontData.BoldAsString = "False"
        Me.Fichero_Ruta.Appearance = Appearance68
        Me.Fichero_Ruta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Fichero_Ruta", True))
        Me.Fichero_Ruta.Location = New System.Drawing.Point(150, 99)
        Me.Fichero_Ruta.Name = "Fichero_Ruta"
        Me.Fichero_Ruta.Size = New System.Drawing.Size(461, 22)
        Me.Fichero_Ruta.TabIndex = 88
        '
        'Fichero_Tipo_Balanza
        '
        Appearance275.BackColor = System.Drawing.Color.White
        Appearance275.BackColorDisabled = System.Drawing.Color.White
        Appearance275.FontData.BoldAsString = "False"
        Me.Fichero_Tipo_Balanza.Appearance = Appearance275
        Me.Fichero_Tipo_Balanza.BackColor = System.Drawing.Color.White
        Me.Fichero_Tipo_Balanza.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Fichero_Tipo_Balanza", True))
        Me.Fichero_Tipo_Balanza.Location = New System.Drawing.Point(150, 58)
        Me.Fichero_Tipo_Balanza.Name = "Fichero_Tipo_Balanza"
        Me.Fichero_Tipo_Balanza.Size = New System.Drawing.Size(336, 22)
        Me.Fichero_Tipo_Balanza.TabIndex = 87
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(32, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 15)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Protocolo"
        '
        'MainTabs
        '
        Appearance211.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance211
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance65.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance65.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance65.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance65.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance65.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance65
        Appearance66.BackColor = System.Drawing.Color.White
        Appearance66.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance66.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance66.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance66.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance66.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance66
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabs.Controls.Add(Me.ReceiverTabPage)
        Me.MainTabs.Controls.Add(Me.EmitterTabPage)
        Me.MainTabs.Location = New System.Drawing.Point(14, 59)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(720, 536)
        Me.MainTabs.TabIndex = 30
        UltraTab22.Key = "Enlazadas"
        UltraTab22.TabPage = Me.UltraTabPageControl1
        UltraTab22.Text = "Balanzas Enlazadas"
        UltraTab23.Key = "Enlazadas-HOS"
        UltraTab23.TabPage = Me.EmitterTabPage
        UltraTab23.Text = "Balanzas Enlazadas"
        UltraTab24.Key = "NoEnlazadas"
        UltraTab24.TabPage = Me.UltraTabPageControl2
        UltraTab24.Text = "Balanzas No Enlazadas"
        UltraTab25.Key = "FicheroEmisor"
        UltraTab25.TabPage = Me.ReceiverTabPage
        UltraTab25.Text = "Balanzas Fichero (Emisor)"
        UltraTab5.Key = "Fichero"
        UltraTab5.TabPage = Me.UltraTabPageControl3
        UltraTab5.Text = "Balanzas Fichero (Receptor)"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab22, UltraTab23, UltraTab24, UltraTab25, UltraTab5})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(716, 510)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PathLabel)
        Me.Panel1.Controls.Add(Me.MainTabs)
        Me.Panel1.Controls.Add(Me.BuscarTerminal)
        Me.Panel1.Controls.Add(Me.LblTerminal)
        Me.Panel1.Controls.Add(Me.Terminal)
        Me.Panel1.Location = New System.Drawing.Point(12, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(754, 611)
        Me.Panel1.TabIndex = 33
        '
        'PathLabel
        '
        Me.PathLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathLabel.Cfg01_ControlEnlace = Nothing
        Me.PathLabel.cfg02_TablaLectura = Nothing
        Me.PathLabel.cfg03_ColumnaLectura = Nothing
        Me.PathLabel.cfg04_ColumnaMostrar = Nothing
        Me.PathLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.Location = New System.Drawing.Point(265, 19)
        Me.PathLabel.Name = "LAsociadoTerminal"
        Me.PathLabel.Size = New System.Drawing.Size(431, 20)
        Me.PathLabel.TabIndex = 90
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PathLabel.UseMnemonic = False
        '
        'BuscarTerminal
        '
        Me.BuscarTerminal.CausesValidation = False
        Me.BuscarTerminal.Cfg01_ControlEnlace = Nothing
        Me.BuscarTerminal.Cfg02_TablaSQL = Nothing
        Me.BuscarTerminal.Cfg03_ColumnasSQL = "*"
        Me.BuscarTerminal.Cfg04_WhereSQL = ""
        Me.BuscarTerminal.Cfg05_OrderBySQL = ""
        Me.BuscarTerminal.Cfg06_Enlazado_A_Clave = False
        Me.BuscarTerminal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTerminal.Location = New System.Drawing.Point(224, 19)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 20)
        Me.BuscarTerminal.TabIndex = 89
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'LblTerminal
        '
        Me.LblTerminal.AutoSize = True
        Me.LblTerminal.BackColor = System.Drawing.Color.Transparent
        Me.LblTerminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTerminal.Location = New System.Drawing.Point(12, 22)
        Me.LblTerminal.Name = "LblTerminal"
        Me.LblTerminal.Size = New System.Drawing.Size(104, 15)
        Me.LblTerminal.TabIndex = 87
        Me.LblTerminal.Text = "Número Terminal"
        '
        'Terminal
        '
        Appearance64.BackColor = System.Drawing.Color.White
        Appearance64.BackColorDisabled = System.Drawing.Color.White
        Appearance64.FontData.BoldAsString = "False"
        Appearance64.FontData.Name = "Arial"
        Appearance64.FontData.SizeInPoints = 8.0!
        Me.Terminal.Appearance = Appearance64
        Me.Terminal.AutoSize = False
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScaleBindingSource, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(153, 19)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(65, 20)
        Me.Terminal.TabIndex = 88
        Me.Terminal.Value = Nothing
        '
        'ScaleSettingsForm
        '
        Me.ClientSize = New System.Drawing.Size(780, 679)
        Me.Name = "FormConfigBalanzas"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        Me.DibalFileGroup.ResumeLayout(False)
        Me.DibalFileGroup.PerformLayout()
        CType(Me.DibalPathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScaleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScaleConfigData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_BalanzaPCIpesa.ResumeLayout(False)
        Me.GroupBox_BalanzaPCIpesa.PerformLayout()
        CType(Me.Tiempo_Espera_Display, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ruta_Ipesa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ActivationGroup2.ResumeLayout(False)
        Me.ActivationGroup2.PerformLayout()
        CType(Me.Puerto_Epelsa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ActivationGroup.ResumeLayout(False)
        Me.ActivationGroup.PerformLayout()
        CType(Me.PFN_Identificador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DibalGroup.ResumeLayout(False)
        Me.DibalGroup.PerformLayout()
        Me.EpelsaGroup.ResumeLayout(False)
        Me.EpelsaGroup.PerformLayout()
        CType(Me.Homolog_Ext_Tara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Homolog_Ext_Escalon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Homolog_Ext_Escalon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Homolog_Ext_PesoMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Homolog_Ext_PesoMax2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Homolog_Ext_PesoMax1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Homolog_COM_Velocidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Homolog_COM_Numero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Homolog_TipoBalanza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Balanza_Enlazada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScaleGroup.ResumeLayout(False)
        Me.ScaleGroup.PerformLayout()
        CType(Me.Num_Balanza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Puerto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EmitterTabPage.ResumeLayout(False)
        Me.EmitterTabPage.PerformLayout()
        Me.EmitterGroup.ResumeLayout(False)
        Me.EmitterGroup.PerformLayout()
        CType(Me.ScaleTypeCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScaleCountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Cadena_Activacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Final_Activacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Activacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Digito_Final_Importe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Importe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Gramos_kilos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Final_Unidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Unidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Digito_Final_Articulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Articulo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.Cadena_Activacion3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Final_Activacion3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Activacion3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.Digito_Final_Importe3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Importe3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.Gramos_kilos3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Final_Unidades3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Unidades3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemGroup.ResumeLayout(False)
        Me.ItemGroup.PerformLayout()
        CType(Me.Digito_Final_Articulo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Articulo3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Digito_Final_Activacion2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cadena_Activacion2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Activacion2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.Digito_Final_Importe2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Importe2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CodeGroup.ResumeLayout(False)
        Me.CodeGroup.PerformLayout()
        CType(Me.Gramos_kilos2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Final_Unidades2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Unidades2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.Digito_Final_Articulo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Articulo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReceiverTabPage.ResumeLayout(False)
        Me.ReceiverGroup.ResumeLayout(False)
        Me.ReceiverGroup.PerformLayout()
        CType(Me.Fichero_CadenaActivacion_Emisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fichero_Ruta_Emisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fichero_Tipo_Balanza_Emisor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.Digitos_Plu_FicheroDibal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fichero_CadenaActivacion_Receptor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fichero_PLU_Generico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fichero_PLU_Comentario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fichero_Ruta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fichero_Tipo_Balanza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
