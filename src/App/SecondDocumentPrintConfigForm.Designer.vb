<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SecondDocumentPrintConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ImporteLabel As System.Windows.Forms.Label
        Dim HoraIniLabel As System.Windows.Forms.Label
        Dim HoraFinLabel As System.Windows.Forms.Label
        Dim Comentario_1Label As System.Windows.Forms.Label
        Dim Comentario_2Label As System.Windows.Forms.Label
        Dim Comentario_3Label As System.Windows.Forms.Label
        Dim Comentario_4Label As System.Windows.Forms.Label
        Dim Diseno_TB_Label As System.Windows.Forms.Label
        Dim Diseno_TM_Label As System.Windows.Forms.Label
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim HoraFinDateTimePicker_Filtro As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim HoraIniDateTimePicker_Filtro As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab23 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DeleteMesaButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchMesaButton = New CapaUtil.TellaNoBotonClick()
        Me.MesaDesignLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SecondDocumentPrintData = New CapaDatos.DsImpresionSegundoDocumento()
        Me.DeleteBarraButton = New CapaUtil.TellaNoBotonClick()
        Me.BarraDesignLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SearchBarraButton = New CapaUtil.TellaNoBotonClick()
        Me.HoraFinDateTimePicker = New CapaUtil.TellaNoEditorFecha()
        Me.HoraIniDateTimePicker = New CapaUtil.TellaNoEditorFecha()
        Me.ActivarTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ImporteTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.Comentario_1TellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Comentario_2TellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Comentario_3TellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Comentario_4TellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        ImporteLabel = New System.Windows.Forms.Label()
        HoraIniLabel = New System.Windows.Forms.Label()
        HoraFinLabel = New System.Windows.Forms.Label()
        Comentario_1Label = New System.Windows.Forms.Label()
        Comentario_2Label = New System.Windows.Forms.Label()
        Comentario_3Label = New System.Windows.Forms.Label()
        Comentario_4Label = New System.Windows.Forms.Label()
        Diseno_TB_Label = New System.Windows.Forms.Label()
        Diseno_TM_Label = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondDocumentPrintData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoraFinDateTimePicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoraIniDateTimePicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImporteTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comentario_1TellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comentario_2TellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comentario_3TellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comentario_4TellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 428)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'ImporteLabel
        '
        ImporteLabel.AutoSize = True
        ImporteLabel.Location = New System.Drawing.Point(361, 22)
        ImporteLabel.Name = "ImporteLabel"
        ImporteLabel.Size = New System.Drawing.Size(136, 15)
        ImporteLabel.TabIndex = 4
        ImporteLabel.Text = "Importe de Documento"
        '
        'HoraIniLabel
        '
        HoraIniLabel.AutoSize = True
        HoraIniLabel.Location = New System.Drawing.Point(20, 62)
        HoraIniLabel.Name = "HoraIniLabel"
        HoraIniLabel.Size = New System.Drawing.Size(70, 15)
        HoraIniLabel.TabIndex = 6
        HoraIniLabel.Text = "Hora Inicial"
        '
        'HoraFinLabel
        '
        HoraFinLabel.AutoSize = True
        HoraFinLabel.Location = New System.Drawing.Point(361, 62)
        HoraFinLabel.Name = "HoraFinLabel"
        HoraFinLabel.Size = New System.Drawing.Size(63, 15)
        HoraFinLabel.TabIndex = 8
        HoraFinLabel.Text = "Hora Final"
        '
        'Comentario_1Label
        '
        Comentario_1Label.AutoSize = True
        Comentario_1Label.Location = New System.Drawing.Point(20, 165)
        Comentario_1Label.Name = "Comentario_1Label"
        Comentario_1Label.Size = New System.Drawing.Size(83, 15)
        Comentario_1Label.TabIndex = 10
        Comentario_1Label.Text = "Comentario 1"
        '
        'Comentario_2Label
        '
        Comentario_2Label.AutoSize = True
        Comentario_2Label.Location = New System.Drawing.Point(20, 193)
        Comentario_2Label.Name = "Comentario_2Label"
        Comentario_2Label.Size = New System.Drawing.Size(83, 15)
        Comentario_2Label.TabIndex = 12
        Comentario_2Label.Text = "Comentario 2"
        '
        'Comentario_3Label
        '
        Comentario_3Label.AutoSize = True
        Comentario_3Label.Location = New System.Drawing.Point(20, 221)
        Comentario_3Label.Name = "Comentario_3Label"
        Comentario_3Label.Size = New System.Drawing.Size(83, 15)
        Comentario_3Label.TabIndex = 14
        Comentario_3Label.Text = "Comentario 3"
        '
        'Comentario_4Label
        '
        Comentario_4Label.AutoSize = True
        Comentario_4Label.Location = New System.Drawing.Point(20, 249)
        Comentario_4Label.Name = "Comentario_4Label"
        Comentario_4Label.Size = New System.Drawing.Size(83, 15)
        Comentario_4Label.TabIndex = 16
        Comentario_4Label.Text = "Comentario 4"
        '
        'Diseno_TB_Label
        '
        Diseno_TB_Label.AutoSize = True
        Diseno_TB_Label.Location = New System.Drawing.Point(20, 96)
        Diseno_TB_Label.Name = "Diseno_TBLabel"
        Diseno_TB_Label.Size = New System.Drawing.Size(127, 15)
        Diseno_TB_Label.TabIndex = 18
        Diseno_TB_Label.Text = "Diseño Fra Sim Barra"
        '
        'Diseno_TM_Label
        '
        Diseno_TM_Label.AutoSize = True
        Diseno_TM_Label.Location = New System.Drawing.Point(20, 129)
        Diseno_TM_Label.Name = "Diseno_TMLabel"
        Diseno_TM_Label.Size = New System.Drawing.Size(132, 15)
        Diseno_TM_Label.TabIndex = 20
        Diseno_TM_Label.Text = "Diseño Fra. Sim. Mesa"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(733, 339)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.DeleteMesaButton)
        Me.GroupBox1.Controls.Add(Me.SearchMesaButton)
        Me.GroupBox1.Controls.Add(Me.MesaDesignLabel)
        Me.GroupBox1.Controls.Add(Me.DeleteBarraButton)
        Me.GroupBox1.Controls.Add(Me.BarraDesignLabel)
        Me.GroupBox1.Controls.Add(Me.SearchBarraButton)
        Me.GroupBox1.Controls.Add(Me.HoraFinDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.HoraIniDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.ActivarTellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(ImporteLabel)
        Me.GroupBox1.Controls.Add(Me.ImporteTellaNoEditorNumerico)
        Me.GroupBox1.Controls.Add(HoraIniLabel)
        Me.GroupBox1.Controls.Add(HoraFinLabel)
        Me.GroupBox1.Controls.Add(Comentario_1Label)
        Me.GroupBox1.Controls.Add(Me.Comentario_1TellaNoEditorTexto)
        Me.GroupBox1.Controls.Add(Comentario_2Label)
        Me.GroupBox1.Controls.Add(Me.Comentario_2TellaNoEditorTexto)
        Me.GroupBox1.Controls.Add(Comentario_3Label)
        Me.GroupBox1.Controls.Add(Me.Comentario_3TellaNoEditorTexto)
        Me.GroupBox1.Controls.Add(Comentario_4Label)
        Me.GroupBox1.Controls.Add(Me.Comentario_4TellaNoEditorTexto)
        Me.GroupBox1.Controls.Add(Diseno_TB_Label)
        Me.GroupBox1.Controls.Add(Diseno_TM_Label)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(705, 289)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        '
        'DeleteMesaButton
        '
        Me.DeleteMesaButton.CausesValidation = False
        Me.DeleteMesaButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteMesaButton.Image = My.Resources.Image52
        Me.DeleteMesaButton.Location = New System.Drawing.Point(371, 127)
        Me.DeleteMesaButton.Name = "DisTMBorrar"
        Me.DeleteMesaButton.Size = New System.Drawing.Size(35, 21)
        Me.DeleteMesaButton.TabIndex = 432
        Me.DeleteMesaButton.TabStop = False
        Me.DeleteMesaButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeleteMesaButton.UseVisualStyleBackColor = True
        '
        'SearchMesaButton
        '
        Me.SearchMesaButton.CausesValidation = False
        Me.SearchMesaButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchMesaButton.Location = New System.Drawing.Point(332, 127)
        Me.SearchMesaButton.Name = "DisTMBuscar"
        Me.SearchMesaButton.Size = New System.Drawing.Size(35, 21)
        Me.SearchMesaButton.TabIndex = 431
        Me.SearchMesaButton.TabStop = False
        Me.SearchMesaButton.Text = "..."
        Me.SearchMesaButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchMesaButton.UseVisualStyleBackColor = True
        '
        'MesaDesignLabel
        '
        Me.MesaDesignLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MesaDesignLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MesaDesignLabel.Cfg01_ControlEnlace = Nothing
        Me.MesaDesignLabel.cfg02_TablaLectura = Nothing
        Me.MesaDesignLabel.cfg03_ColumnaLectura = Nothing
        Me.MesaDesignLabel.cfg04_ColumnaMostrar = Nothing
        Me.MesaDesignLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "Diseno_TM", True))
        Me.MesaDesignLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesaDesignLabel.Location = New System.Drawing.Point(156, 127)
        Me.MesaDesignLabel.Name = "Diseno_Tickets_Mesa"
        Me.MesaDesignLabel.Size = New System.Drawing.Size(170, 21)
        Me.MesaDesignLabel.TabIndex = 429
        Me.MesaDesignLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MesaDesignLabel.UseMnemonic = False
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Configuracion"
        Me.ConfigBindingSource.DataSource = Me.SecondDocumentPrintData
        '
        'SecondDocumentPrintData
        '
        Me.SecondDocumentPrintData.DataSetName = "DsImpresionOfertasPostDocumento"
        Me.SecondDocumentPrintData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DeleteBarraButton
        '
        Me.DeleteBarraButton.CausesValidation = False
        Me.DeleteBarraButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteBarraButton.Image = My.Resources.Image52
        Me.DeleteBarraButton.Location = New System.Drawing.Point(371, 93)
        Me.DeleteBarraButton.Name = "DisTBBorrar"
        Me.DeleteBarraButton.Size = New System.Drawing.Size(35, 21)
        Me.DeleteBarraButton.TabIndex = 428
        Me.DeleteBarraButton.TabStop = False
        Me.DeleteBarraButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeleteBarraButton.UseVisualStyleBackColor = True
        '
        'BarraDesignLabel
        '
        Me.BarraDesignLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BarraDesignLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BarraDesignLabel.Cfg01_ControlEnlace = Nothing
        Me.BarraDesignLabel.cfg02_TablaLectura = Nothing
        Me.BarraDesignLabel.cfg03_ColumnaLectura = Nothing
        Me.BarraDesignLabel.cfg04_ColumnaMostrar = Nothing
        Me.BarraDesignLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "Diseno_TB", True))
        Me.BarraDesignLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarraDesignLabel.Location = New System.Drawing.Point(156, 94)
        Me.BarraDesignLabel.Name = "Diseno_Tickets_Barra"
        Me.BarraDesignLabel.Size = New System.Drawing.Size(170, 21)
        Me.BarraDesignLabel.TabIndex = 427
        Me.BarraDesignLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BarraDesignLabel.UseMnemonic = False
        '
        'SearchBarraButton
        '
        Me.SearchBarraButton.CausesValidation = False
        Me.SearchBarraButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchBarraButton.Location = New System.Drawing.Point(332, 93)
        Me.SearchBarraButton.Name = "DisTBBuscar"
        Me.SearchBarraButton.Size = New System.Drawing.Size(35, 21)
        Me.SearchBarraButton.TabIndex = 426
        Me.SearchBarraButton.TabStop = False
        Me.SearchBarraButton.Text = "..."
        Me.SearchBarraButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchBarraButton.UseVisualStyleBackColor = True
        '
        'HoraFinDateTimePicker
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.HoraFinDateTimePicker.Appearance = Appearance1
        Me.HoraFinDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "HoraFin", True))
        Me.HoraFinDateTimePicker.DataFilter = HoraFinDateTimePicker_Filtro
        Me.HoraFinDateTimePicker.Location = New System.Drawing.Point(602, 59)
        Me.HoraFinDateTimePicker.MaskInput = "{LOC}hh:mm"
        Me.HoraFinDateTimePicker.Name = "HoraFinDateTimePicker"
        Me.HoraFinDateTimePicker.Size = New System.Drawing.Size(74, 22)
        Me.HoraFinDateTimePicker.TabIndex = 23
        '
        'HoraIniDateTimePicker
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.HoraIniDateTimePicker.Appearance = Appearance2
        Me.HoraIniDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "HoraIni", True))
        Me.HoraIniDateTimePicker.DataFilter = HoraIniDateTimePicker_Filtro
        Me.HoraIniDateTimePicker.Location = New System.Drawing.Point(156, 59)
        Me.HoraIniDateTimePicker.MaskInput = "{LOC}hh:mm"
        Me.HoraIniDateTimePicker.Name = "HoraIniDateTimePicker"
        Me.HoraIniDateTimePicker.Size = New System.Drawing.Size(75, 22)
        Me.HoraIniDateTimePicker.TabIndex = 22
        '
        'ActivarTellaNoEditorCheck
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ActivarTellaNoEditorCheck.Appearance = Appearance4
        Me.ActivarTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ActivarTellaNoEditorCheck.BitAsociado = CType(0, Short)
        Me.ActivarTellaNoEditorCheck.BloquearEdicion = False
        Me.ActivarTellaNoEditorCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActivarTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activar", True))
        Me.ActivarTellaNoEditorCheck.Location = New System.Drawing.Point(26, 20)
        Me.ActivarTellaNoEditorCheck.Name = "ActivarTellaNoEditorCheck"
        Me.ActivarTellaNoEditorCheck.Size = New System.Drawing.Size(149, 20)
        Me.ActivarTellaNoEditorCheck.TabIndex = 3
        Me.ActivarTellaNoEditorCheck.Text = "Activar"
        '
        'ImporteTellaNoEditorNumerico
        '
        Me.ImporteTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Importe", True))
        Me.ImporteTellaNoEditorNumerico.Location = New System.Drawing.Point(601, 18)
        Me.ImporteTellaNoEditorNumerico.Name = "ImporteTellaNoEditorNumerico"
        Me.ImporteTellaNoEditorNumerico.Size = New System.Drawing.Size(75, 22)
        Me.ImporteTellaNoEditorNumerico.TabIndex = 5
        Me.ImporteTellaNoEditorNumerico.Value = Nothing
        '
        'Comentario_1TellaNoEditorTexto
        '
        Me.Comentario_1TellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Comentario_1", True))
        Me.Comentario_1TellaNoEditorTexto.Location = New System.Drawing.Point(156, 162)
        Me.Comentario_1TellaNoEditorTexto.Name = "Comentario_1TellaNoEditorTexto"
        Me.Comentario_1TellaNoEditorTexto.Size = New System.Drawing.Size(520, 22)
        Me.Comentario_1TellaNoEditorTexto.TabIndex = 11
        '
        'Comentario_2TellaNoEditorTexto
        '
        Me.Comentario_2TellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Comentario_2", True))
        Me.Comentario_2TellaNoEditorTexto.Location = New System.Drawing.Point(156, 190)
        Me.Comentario_2TellaNoEditorTexto.Name = "Comentario_2TellaNoEditorTexto"
        Me.Comentario_2TellaNoEditorTexto.Size = New System.Drawing.Size(520, 22)
        Me.Comentario_2TellaNoEditorTexto.TabIndex = 13
        '
        'Comentario_3TellaNoEditorTexto
        '
        Me.Comentario_3TellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Comentario_3", True))
        Me.Comentario_3TellaNoEditorTexto.Location = New System.Drawing.Point(156, 218)
        Me.Comentario_3TellaNoEditorTexto.Name = "Comentario_3TellaNoEditorTexto"
        Me.Comentario_3TellaNoEditorTexto.Size = New System.Drawing.Size(520, 22)
        Me.Comentario_3TellaNoEditorTexto.TabIndex = 15
        '
        'Comentario_4TellaNoEditorTexto
        '
        Me.Comentario_4TellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Comentario_4", True))
        Me.Comentario_4TellaNoEditorTexto.Location = New System.Drawing.Point(156, 246)
        Me.Comentario_4TellaNoEditorTexto.Name = "Comentario_4TellaNoEditorTexto"
        Me.Comentario_4TellaNoEditorTexto.Size = New System.Drawing.Size(520, 22)
        Me.Comentario_4TellaNoEditorTexto.TabIndex = 17
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(11, 4)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(148, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 1
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        Me.CodigoTellaNoEditorNumerico.Visible = False
        '
        'MainTabControl
        '
        Appearance39.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance39
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance40.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance40.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance40.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance40.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance40.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance40
        Appearance41.BackColor = System.Drawing.Color.White
        Appearance41.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance41.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance41.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance41.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance41.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance41
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabControl.Location = New System.Drawing.Point(17, 51)
        Me.MainTabControl.Name = "UltraTabControl2"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.MainTabControl.Size = New System.Drawing.Size(737, 365)
        Me.MainTabControl.TabIndex = 37
        Appearance42.BackColor = System.Drawing.Color.White
        UltraTab23.ActiveAppearance = Appearance42
        UltraTab23.TabPage = Me.UltraTabPageControl3
        UltraTab23.Text = "General"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab23})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(733, 339)
        '
        'SecondDocumentPrintConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(774, 428)
        Me.Name = "FormConfigImpresionSegundoDocumento"
        Me.Text = "Configuración Impresión Segundo Ticket"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondDocumentPrintData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoraFinDateTimePicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoraIniDateTimePicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImporteTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comentario_1TellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comentario_2TellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comentario_3TellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comentario_4TellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ActivarTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SecondDocumentPrintData As CapaDatos.DsImpresionSegundoDocumento
    Friend WithEvents ImporteTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Comentario_1TellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Comentario_2TellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Comentario_3TellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Comentario_4TellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents HoraFinDateTimePicker As CapaUtil.TellaNoEditorFecha
    Friend WithEvents HoraIniDateTimePicker As CapaUtil.TellaNoEditorFecha
    Friend WithEvents DeleteMesaButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchMesaButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MesaDesignLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DeleteBarraButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BarraDesignLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchBarraButton As CapaUtil.TellaNoBotonClick
End Class
