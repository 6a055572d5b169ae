<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormExportacionInstantaneaTickets
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBoxFicheroTexto = New System.Windows.Forms.GroupBox()
        Me.Txt_DirectorioTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.ExportacionInstantaneaTicketsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsExportacionInstantaneaTickets = New CapaDatos.DsExportacionInstantaneaTickets()
        Me.TellaNoBotonDirectorioDestino = New CapaUtil.TellaNoBotonBuscador()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSetTipoNombreFichero = New CapaUtil.TellaNoEditorOption()
        Me.Txt_NombreFicheroLabel = New System.Windows.Forms.Label()
        Me.Txt_NombreFicheroTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Txt_DirectorioLabel = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LAsociadoPlantillaExportacion = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarPlantillaExportacion = New CapaUtil.TellaNoBotonBuscador()
        Me.UltraOptionSetTipoExportacion = New CapaUtil.TellaNoEditorOption()
        Me.LAsociadoTerminal = New CapaUtil.TellaNoLabelAsociado()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.Plantilla_ExportacionLabel = New System.Windows.Forms.Label()
        Me.Plantilla_ExportacionTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBoxPuertoSerie = New System.Windows.Forms.GroupBox()
        Me.CadenaInicioTransmisionLabel = New System.Windows.Forms.Label()
        Me.CadenaInicioTransmisionTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Num_Bits_ParoLabel = New System.Windows.Forms.Label()
        Me.CadenaFinTransmisionLabel = New System.Windows.Forms.Label()
        Me.Num_Bits_Paro = New CapaUtil.TellaNoEditorCombo()
        Me.CadenaFinTransmisionTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Num_BitsLabel = New System.Windows.Forms.Label()
        Me.Num_Bits = New CapaUtil.TellaNoEditorCombo()
        Me.ParidadLabel = New System.Windows.Forms.Label()
        Me.Paridad = New CapaUtil.TellaNoEditorCombo()
        Me.Velocidad_TransmisionLabel = New System.Windows.Forms.Label()
        Me.Velocidad_Transmision = New CapaUtil.TellaNoEditorCombo()
        Me.LblPuertos = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarBalanza = New CapaUtil.TellaNoBotonClick()
        Me.LblNum_Puerto = New System.Windows.Forms.Label()
        Me.Num_Puerto = New CapaUtil.TellaNoEditorNumerico()
        Me.TellaNoPestanya1 = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBoxFicheroTexto.SuspendLayout()
        CType(Me.Txt_DirectorioTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExportacionInstantaneaTicketsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsExportacionInstantaneaTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.UltraOptionSetTipoNombreFichero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_NombreFicheroTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.UltraOptionSetTipoExportacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Plantilla_ExportacionTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPuertoSerie.SuspendLayout()
        CType(Me.CadenaInicioTransmisionTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Bits_Paro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CadenaFinTransmisionTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Bits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paridad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Velocidad_Transmision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Puerto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TellaNoPestanya1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TellaNoPestanya1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TellaNoPestanya1)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 584)
        Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoPestanya1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBoxFicheroTexto)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBoxPuertoSerie)
        Me.UltraTabPageControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(733, 488)
        '
        'GroupBoxFicheroTexto
        '
        Me.GroupBoxFicheroTexto.BackColor = System.Drawing.Color.White
        Me.GroupBoxFicheroTexto.Controls.Add(Me.Txt_DirectorioTellaNoEditorTexto)
        Me.GroupBoxFicheroTexto.Controls.Add(Me.TellaNoBotonDirectorioDestino)
        Me.GroupBoxFicheroTexto.Controls.Add(Me.GroupBox4)
        Me.GroupBoxFicheroTexto.Controls.Add(Me.Txt_DirectorioLabel)
        Me.GroupBoxFicheroTexto.Location = New System.Drawing.Point(20, 328)
        Me.GroupBoxFicheroTexto.Name = "GroupBoxFicheroTexto"
        Me.GroupBoxFicheroTexto.Size = New System.Drawing.Size(709, 161)
        Me.GroupBoxFicheroTexto.TabIndex = 5
        Me.GroupBoxFicheroTexto.TabStop = False
        Me.GroupBoxFicheroTexto.Text = "Configuración de Fichero"
        '
        'Txt_DirectorioTellaNoEditorTexto
        '
        Me.Txt_DirectorioTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "Txt_Directorio", True))
        Me.Txt_DirectorioTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DirectorioTellaNoEditorTexto.Location = New System.Drawing.Point(209, 21)
        Me.Txt_DirectorioTellaNoEditorTexto.Name = "Txt_DirectorioTellaNoEditorTexto"
        Me.Txt_DirectorioTellaNoEditorTexto.Size = New System.Drawing.Size(346, 21)
        Me.Txt_DirectorioTellaNoEditorTexto.TabIndex = 93
        '
        'ExportacionInstantaneaTicketsBindingSource
        '
        Me.ExportacionInstantaneaTicketsBindingSource.DataMember = "ExportacionInstantaneaTickets"
        Me.ExportacionInstantaneaTicketsBindingSource.DataSource = Me.DsExportacionInstantaneaTickets
        '
        'DsExportacionInstantaneaTickets
        '
        Me.DsExportacionInstantaneaTickets.DataSetName = "DsExportacionInstantaneaTickets"
        Me.DsExportacionInstantaneaTickets.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TellaNoBotonDirectorioDestino
        '
        Me.TellaNoBotonDirectorioDestino.CausesValidation = False
        Me.TellaNoBotonDirectorioDestino.Cfg01_ControlEnlace = Nothing
        Me.TellaNoBotonDirectorioDestino.Cfg02_TablaSQL = Nothing
        Me.TellaNoBotonDirectorioDestino.Cfg03_ColumnasSQL = "*"
        Me.TellaNoBotonDirectorioDestino.Cfg04_WhereSQL = ""
        Me.TellaNoBotonDirectorioDestino.Cfg05_OrderBySQL = ""
        Me.TellaNoBotonDirectorioDestino.Cfg06_Enlazado_A_Clave = False
        Me.TellaNoBotonDirectorioDestino.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonDirectorioDestino.Location = New System.Drawing.Point(561, 21)
        Me.TellaNoBotonDirectorioDestino.Name = "TellaNoBotonDirectorioDestino"
        Me.TellaNoBotonDirectorioDestino.Size = New System.Drawing.Size(50, 22)
        Me.TellaNoBotonDirectorioDestino.TabIndex = 92
        Me.TellaNoBotonDirectorioDestino.TabStop = False
        Me.TellaNoBotonDirectorioDestino.Text = "..."
        Me.TellaNoBotonDirectorioDestino.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TellaNoBotonDirectorioDestino.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.UltraOptionSetTipoNombreFichero)
        Me.GroupBox4.Controls.Add(Me.Txt_NombreFicheroLabel)
        Me.GroupBox4.Controls.Add(Me.Txt_NombreFicheroTellaNoEditorTexto)
        Me.GroupBox4.Location = New System.Drawing.Point(18, 56)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(671, 85)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Nombre del Fichero"
        '
        'UltraOptionSetTipoNombreFichero
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Me.UltraOptionSetTipoNombreFichero.Appearance = Appearance1
        Me.UltraOptionSetTipoNombreFichero.BackColor = System.Drawing.Color.Transparent
        Me.UltraOptionSetTipoNombreFichero.BloquearEdicion = False
        Me.UltraOptionSetTipoNombreFichero.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetTipoNombreFichero.CheckedIndex = 0
        Me.UltraOptionSetTipoNombreFichero.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "Txt_TipoNombreFichero", True))
        Me.UltraOptionSetTipoNombreFichero.ItemAppearance = Appearance2
        Me.UltraOptionSetTipoNombreFichero.ItemOrigin = New System.Drawing.Point(5, 0)
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Según número de ticket"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Nombre Fijo"
        Me.UltraOptionSetTipoNombreFichero.Items.Add(ValueListItem1)
        Me.UltraOptionSetTipoNombreFichero.Items.Add(ValueListItem2)
        Me.UltraOptionSetTipoNombreFichero.ItemSpacingVertical = 5
        Me.UltraOptionSetTipoNombreFichero.Location = New System.Drawing.Point(12, 28)
        Me.UltraOptionSetTipoNombreFichero.Name = "UltraOptionSetTipoNombreFichero"
        Me.UltraOptionSetTipoNombreFichero.Size = New System.Drawing.Size(181, 52)
        Me.UltraOptionSetTipoNombreFichero.TabIndex = 92
        Me.UltraOptionSetTipoNombreFichero.Text = "Según número de ticket"
        Me.UltraOptionSetTipoNombreFichero.TextIndentation = 3
        '
        'Txt_NombreFicheroLabel
        '
        Me.Txt_NombreFicheroLabel.AutoSize = True
        Me.Txt_NombreFicheroLabel.Location = New System.Drawing.Point(209, 53)
        Me.Txt_NombreFicheroLabel.Name = "Txt_NombreFicheroLabel"
        Me.Txt_NombreFicheroLabel.Size = New System.Drawing.Size(138, 15)
        Me.Txt_NombreFicheroLabel.TabIndex = 54
        Me.Txt_NombreFicheroLabel.Text = "Nombre del  fichero fijo"
        '
        'Txt_NombreFicheroTellaNoEditorTexto
        '
        Me.Txt_NombreFicheroTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "Txt_NombreFichero", True))
        Me.Txt_NombreFicheroTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_NombreFicheroTellaNoEditorTexto.Location = New System.Drawing.Point(354, 50)
        Me.Txt_NombreFicheroTellaNoEditorTexto.Name = "Txt_NombreFicheroTellaNoEditorTexto"
        Me.Txt_NombreFicheroTellaNoEditorTexto.Size = New System.Drawing.Size(306, 21)
        Me.Txt_NombreFicheroTellaNoEditorTexto.TabIndex = 55
        '
        'Txt_DirectorioLabel
        '
        Me.Txt_DirectorioLabel.AutoSize = True
        Me.Txt_DirectorioLabel.Location = New System.Drawing.Point(15, 28)
        Me.Txt_DirectorioLabel.Name = "Txt_DirectorioLabel"
        Me.Txt_DirectorioLabel.Size = New System.Drawing.Size(109, 15)
        Me.Txt_DirectorioLabel.TabIndex = 50
        Me.Txt_DirectorioLabel.Text = "Directorio Destino"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.LAsociadoPlantillaExportacion)
        Me.GroupBox2.Controls.Add(Me.BuscarPlantillaExportacion)
        Me.GroupBox2.Controls.Add(Me.UltraOptionSetTipoExportacion)
        Me.GroupBox2.Controls.Add(Me.LAsociadoTerminal)
        Me.GroupBox2.Controls.Add(Me.Terminal)
        Me.GroupBox2.Controls.Add(Me.LblTerminal)
        Me.GroupBox2.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox2.Controls.Add(Me.Plantilla_ExportacionLabel)
        Me.GroupBox2.Controls.Add(Me.Plantilla_ExportacionTellaNoEditorNumerico)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(695, 147)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 106)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 15)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "Tipo de Exportación"
        '
        'LAsociadoPlantillaExportacion
        '
        Me.LAsociadoPlantillaExportacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LAsociadoPlantillaExportacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LAsociadoPlantillaExportacion.Cfg01_ControlEnlace = Nothing
        Me.LAsociadoPlantillaExportacion.cfg02_TablaLectura = Nothing
        Me.LAsociadoPlantillaExportacion.cfg03_ColumnaLectura = Nothing
        Me.LAsociadoPlantillaExportacion.cfg04_ColumnaMostrar = Nothing
        Me.LAsociadoPlantillaExportacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAsociadoPlantillaExportacion.Location = New System.Drawing.Point(331, 68)
        Me.LAsociadoPlantillaExportacion.Name = "LAsociadoPlantillaExportacion"
        Me.LAsociadoPlantillaExportacion.Size = New System.Drawing.Size(334, 20)
        Me.LAsociadoPlantillaExportacion.TabIndex = 90
        Me.LAsociadoPlantillaExportacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LAsociadoPlantillaExportacion.UseMnemonic = False
        '
        'BuscarPlantillaExportacion
        '
        Me.BuscarPlantillaExportacion.CausesValidation = False
        Me.BuscarPlantillaExportacion.Cfg01_ControlEnlace = Nothing
        Me.BuscarPlantillaExportacion.Cfg02_TablaSQL = Nothing
        Me.BuscarPlantillaExportacion.Cfg03_ColumnasSQL = "*"
        Me.BuscarPlantillaExportacion.Cfg04_WhereSQL = ""
        Me.BuscarPlantillaExportacion.Cfg05_OrderBySQL = ""
        Me.BuscarPlantillaExportacion.Cfg06_Enlazado_A_Clave = False
        Me.BuscarPlantillaExportacion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarPlantillaExportacion.Location = New System.Drawing.Point(290, 66)
        Me.BuscarPlantillaExportacion.Name = "BuscarPlantillaExportacion"
        Me.BuscarPlantillaExportacion.Size = New System.Drawing.Size(35, 22)
        Me.BuscarPlantillaExportacion.TabIndex = 89
        Me.BuscarPlantillaExportacion.TabStop = False
        Me.BuscarPlantillaExportacion.Text = "..."
        Me.BuscarPlantillaExportacion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarPlantillaExportacion.UseVisualStyleBackColor = True
        '
        'UltraOptionSetTipoExportacion
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Me.UltraOptionSetTipoExportacion.Appearance = Appearance3
        Me.UltraOptionSetTipoExportacion.BackColor = System.Drawing.Color.Transparent
        Me.UltraOptionSetTipoExportacion.BloquearEdicion = False
        Me.UltraOptionSetTipoExportacion.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetTipoExportacion.CheckedIndex = 0
        Me.UltraOptionSetTipoExportacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "Tipo_Exportacion", True))
        Me.UltraOptionSetTipoExportacion.ItemAppearance = Appearance4
        Me.UltraOptionSetTipoExportacion.ItemOrigin = New System.Drawing.Point(5, 0)
        ValueListItem3.DataValue = 0
        ValueListItem3.DisplayText = "Puerto COM"
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "Fichero"
        Me.UltraOptionSetTipoExportacion.Items.Add(ValueListItem3)
        Me.UltraOptionSetTipoExportacion.Items.Add(ValueListItem4)
        Me.UltraOptionSetTipoExportacion.ItemSpacingVertical = 5
        Me.UltraOptionSetTipoExportacion.Location = New System.Drawing.Point(209, 104)
        Me.UltraOptionSetTipoExportacion.Name = "UltraOptionSetTipoExportacion"
        Me.UltraOptionSetTipoExportacion.Size = New System.Drawing.Size(218, 23)
        Me.UltraOptionSetTipoExportacion.TabIndex = 88
        Me.UltraOptionSetTipoExportacion.Text = "Puerto COM"
        Me.UltraOptionSetTipoExportacion.TextIndentation = 3
        '
        'LAsociadoTerminal
        '
        Me.LAsociadoTerminal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LAsociadoTerminal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LAsociadoTerminal.Cfg01_ControlEnlace = Nothing
        Me.LAsociadoTerminal.cfg02_TablaLectura = Nothing
        Me.LAsociadoTerminal.cfg03_ColumnaLectura = Nothing
        Me.LAsociadoTerminal.cfg04_ColumnaMostrar = Nothing
        Me.LAsociadoTerminal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAsociadoTerminal.Location = New System.Drawing.Point(331, 17)
        Me.LAsociadoTerminal.Name = "LAsociadoTerminal"
        Me.LAsociadoTerminal.Size = New System.Drawing.Size(334, 20)
        Me.LAsociadoTerminal.TabIndex = 87
        Me.LAsociadoTerminal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LAsociadoTerminal.UseMnemonic = False
        '
        'Terminal
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "False"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 8.0!
        Me.Terminal.Appearance = Appearance5
        Me.Terminal.AutoSize = False
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "Terminal", True))
        Me.Terminal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terminal.Location = New System.Drawing.Point(209, 17)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(75, 20)
        Me.Terminal.TabIndex = 1
        Me.Terminal.Value = Nothing
        '
        'LblTerminal
        '
        Me.LblTerminal.AutoSize = True
        Me.LblTerminal.BackColor = System.Drawing.Color.Transparent
        Me.LblTerminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTerminal.Location = New System.Drawing.Point(15, 20)
        Me.LblTerminal.Name = "LblTerminal"
        Me.LblTerminal.Size = New System.Drawing.Size(104, 15)
        Me.LblTerminal.TabIndex = 0
        Me.LblTerminal.Text = "Número Terminal"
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
        Me.BuscarTerminal.Location = New System.Drawing.Point(290, 17)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 20)
        Me.BuscarTerminal.TabIndex = 85
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'Plantilla_ExportacionLabel
        '
        Me.Plantilla_ExportacionLabel.AutoSize = True
        Me.Plantilla_ExportacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plantilla_ExportacionLabel.Location = New System.Drawing.Point(15, 70)
        Me.Plantilla_ExportacionLabel.Name = "Plantilla_ExportacionLabel"
        Me.Plantilla_ExportacionLabel.Size = New System.Drawing.Size(163, 15)
        Me.Plantilla_ExportacionLabel.TabIndex = 56
        Me.Plantilla_ExportacionLabel.Text = "Parámetros de Exportación"
        '
        'Plantilla_ExportacionTellaNoEditorNumerico
        '
        Me.Plantilla_ExportacionTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "Plantilla_Exportacion", True))
        Me.Plantilla_ExportacionTellaNoEditorNumerico.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plantilla_ExportacionTellaNoEditorNumerico.Location = New System.Drawing.Point(209, 66)
        Me.Plantilla_ExportacionTellaNoEditorNumerico.Name = "Plantilla_ExportacionTellaNoEditorNumerico"
        Me.Plantilla_ExportacionTellaNoEditorNumerico.Size = New System.Drawing.Size(77, 21)
        Me.Plantilla_ExportacionTellaNoEditorNumerico.TabIndex = 57
        Me.Plantilla_ExportacionTellaNoEditorNumerico.Value = Nothing
        '
        'GroupBoxPuertoSerie
        '
        Me.GroupBoxPuertoSerie.BackColor = System.Drawing.Color.White
        Me.GroupBoxPuertoSerie.Controls.Add(Me.CadenaInicioTransmisionLabel)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.CadenaInicioTransmisionTellaNoEditorTexto)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.Num_Bits_ParoLabel)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.CadenaFinTransmisionLabel)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.Num_Bits_Paro)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.CadenaFinTransmisionTellaNoEditorTexto)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.Num_BitsLabel)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.Num_Bits)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.ParidadLabel)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.Paridad)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.Velocidad_TransmisionLabel)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.Velocidad_Transmision)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.LblPuertos)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.BuscarBalanza)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.LblNum_Puerto)
        Me.GroupBoxPuertoSerie.Controls.Add(Me.Num_Puerto)
        Me.GroupBoxPuertoSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPuertoSerie.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxPuertoSerie.Location = New System.Drawing.Point(20, 162)
        Me.GroupBoxPuertoSerie.Name = "GroupBoxPuertoSerie"
        Me.GroupBoxPuertoSerie.Size = New System.Drawing.Size(695, 159)
        Me.GroupBoxPuertoSerie.TabIndex = 0
        Me.GroupBoxPuertoSerie.TabStop = False
        Me.GroupBoxPuertoSerie.Text = "Configuración del puerto serie"
        '
        'CadenaInicioTransmisionLabel
        '
        Me.CadenaInicioTransmisionLabel.AutoSize = True
        Me.CadenaInicioTransmisionLabel.Location = New System.Drawing.Point(15, 32)
        Me.CadenaInicioTransmisionLabel.Name = "CadenaInicioTransmisionLabel"
        Me.CadenaInicioTransmisionLabel.Size = New System.Drawing.Size(110, 15)
        Me.CadenaInicioTransmisionLabel.TabIndex = 46
        Me.CadenaInicioTransmisionLabel.Text = "Inicio Transmisión"
        '
        'CadenaInicioTransmisionTellaNoEditorTexto
        '
        Me.CadenaInicioTransmisionTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "CadenaInicioTransmision", True))
        Me.CadenaInicioTransmisionTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CadenaInicioTransmisionTellaNoEditorTexto.Location = New System.Drawing.Point(209, 29)
        Me.CadenaInicioTransmisionTellaNoEditorTexto.Name = "CadenaInicioTransmisionTellaNoEditorTexto"
        Me.CadenaInicioTransmisionTellaNoEditorTexto.Size = New System.Drawing.Size(156, 21)
        Me.CadenaInicioTransmisionTellaNoEditorTexto.TabIndex = 47
        '
        'Num_Bits_ParoLabel
        '
        Me.Num_Bits_ParoLabel.AutoSize = True
        Me.Num_Bits_ParoLabel.BackColor = System.Drawing.Color.Transparent
        Me.Num_Bits_ParoLabel.ForeColor = System.Drawing.Color.Black
        Me.Num_Bits_ParoLabel.Location = New System.Drawing.Point(361, 133)
        Me.Num_Bits_ParoLabel.Name = "Num_Bits_ParoLabel"
        Me.Num_Bits_ParoLabel.Size = New System.Drawing.Size(141, 15)
        Me.Num_Bits_ParoLabel.TabIndex = 96
        Me.Num_Bits_ParoLabel.Text = "Número de Bits de Paro"
        '
        'CadenaFinTransmisionLabel
        '
        Me.CadenaFinTransmisionLabel.AutoSize = True
        Me.CadenaFinTransmisionLabel.Location = New System.Drawing.Point(380, 32)
        Me.CadenaFinTransmisionLabel.Name = "CadenaFinTransmisionLabel"
        Me.CadenaFinTransmisionLabel.Size = New System.Drawing.Size(96, 15)
        Me.CadenaFinTransmisionLabel.TabIndex = 48
        Me.CadenaFinTransmisionLabel.Text = "Fin Transmisión"
        '
        'Num_Bits_Paro
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Appearance6.FontData.BoldAsString = "False"
        Me.Num_Bits_Paro.Appearance = Appearance6
        Me.Num_Bits_Paro.AutoSize = False
        Me.Num_Bits_Paro.BackColor = System.Drawing.Color.White
        Me.Num_Bits_Paro.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "Num_Bits_Paro", True))
        Me.Num_Bits_Paro.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.Num_Bits_Paro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_Bits_Paro.Location = New System.Drawing.Point(521, 131)
        Me.Num_Bits_Paro.Name = "Num_Bits_Paro"
        Me.Num_Bits_Paro.Size = New System.Drawing.Size(144, 20)
        Me.Num_Bits_Paro.TabIndex = 97
        '
        'CadenaFinTransmisionTellaNoEditorTexto
        '
        Me.CadenaFinTransmisionTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "CadenaFinTransmision", True))
        Me.CadenaFinTransmisionTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CadenaFinTransmisionTellaNoEditorTexto.Location = New System.Drawing.Point(500, 29)
        Me.CadenaFinTransmisionTellaNoEditorTexto.Name = "CadenaFinTransmisionTellaNoEditorTexto"
        Me.CadenaFinTransmisionTellaNoEditorTexto.Size = New System.Drawing.Size(165, 21)
        Me.CadenaFinTransmisionTellaNoEditorTexto.TabIndex = 49
        '
        'Num_BitsLabel
        '
        Me.Num_BitsLabel.AutoSize = True
        Me.Num_BitsLabel.BackColor = System.Drawing.Color.Transparent
        Me.Num_BitsLabel.ForeColor = System.Drawing.Color.Black
        Me.Num_BitsLabel.Location = New System.Drawing.Point(15, 129)
        Me.Num_BitsLabel.Name = "Num_BitsLabel"
        Me.Num_BitsLabel.Size = New System.Drawing.Size(94, 15)
        Me.Num_BitsLabel.TabIndex = 95
        Me.Num_BitsLabel.Text = "Número de Bits"
        '
        'Num_Bits
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Appearance7.FontData.BoldAsString = "False"
        Me.Num_Bits.Appearance = Appearance7
        Me.Num_Bits.AutoSize = False
        Me.Num_Bits.BackColor = System.Drawing.Color.White
        Me.Num_Bits.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "Num_Bits", True))
        Me.Num_Bits.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.Num_Bits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_Bits.Location = New System.Drawing.Point(209, 131)
        Me.Num_Bits.Name = "Num_Bits"
        Me.Num_Bits.Size = New System.Drawing.Size(144, 20)
        Me.Num_Bits.TabIndex = 96
        '
        'ParidadLabel
        '
        Me.ParidadLabel.AutoSize = True
        Me.ParidadLabel.BackColor = System.Drawing.Color.Transparent
        Me.ParidadLabel.ForeColor = System.Drawing.Color.Black
        Me.ParidadLabel.Location = New System.Drawing.Point(439, 102)
        Me.ParidadLabel.Name = "ParidadLabel"
        Me.ParidadLabel.Size = New System.Drawing.Size(51, 15)
        Me.ParidadLabel.TabIndex = 94
        Me.ParidadLabel.Text = "Paridad"
        '
        'Paridad
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorDisabled = System.Drawing.Color.White
        Appearance8.FontData.BoldAsString = "False"
        Me.Paridad.Appearance = Appearance8
        Me.Paridad.AutoSize = False
        Me.Paridad.BackColor = System.Drawing.Color.White
        Me.Paridad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "Paridad", True))
        Me.Paridad.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.Paridad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paridad.Location = New System.Drawing.Point(521, 100)
        Me.Paridad.Name = "Paridad"
        Me.Paridad.Size = New System.Drawing.Size(144, 20)
        Me.Paridad.TabIndex = 95
        '
        'Velocidad_TransmisionLabel
        '
        Me.Velocidad_TransmisionLabel.AutoSize = True
        Me.Velocidad_TransmisionLabel.BackColor = System.Drawing.Color.Transparent
        Me.Velocidad_TransmisionLabel.ForeColor = System.Drawing.Color.Black
        Me.Velocidad_TransmisionLabel.Location = New System.Drawing.Point(15, 98)
        Me.Velocidad_TransmisionLabel.Name = "Velocidad_TransmisionLabel"
        Me.Velocidad_TransmisionLabel.Size = New System.Drawing.Size(152, 15)
        Me.Velocidad_TransmisionLabel.TabIndex = 93
        Me.Velocidad_TransmisionLabel.Text = "Velocidad de Transmisión"
        '
        'Velocidad_Transmision
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Appearance9.FontData.BoldAsString = "False"
        Me.Velocidad_Transmision.Appearance = Appearance9
        Me.Velocidad_Transmision.AutoSize = False
        Me.Velocidad_Transmision.BackColor = System.Drawing.Color.White
        Me.Velocidad_Transmision.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "Velocidad_Transmision", True))
        Me.Velocidad_Transmision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velocidad_Transmision.Location = New System.Drawing.Point(209, 100)
        Me.Velocidad_Transmision.Name = "Velocidad_Transmision"
        Me.Velocidad_Transmision.Size = New System.Drawing.Size(144, 20)
        Me.Velocidad_Transmision.TabIndex = 94
        '
        'LblPuertos
        '
        Me.LblPuertos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblPuertos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPuertos.Cfg01_ControlEnlace = Nothing
        Me.LblPuertos.cfg02_TablaLectura = Nothing
        Me.LblPuertos.cfg03_ColumnaLectura = Nothing
        Me.LblPuertos.cfg04_ColumnaMostrar = Nothing
        Me.LblPuertos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPuertos.Location = New System.Drawing.Point(323, 69)
        Me.LblPuertos.Name = "LblPuertos"
        Me.LblPuertos.Size = New System.Drawing.Size(342, 20)
        Me.LblPuertos.TabIndex = 93
        Me.LblPuertos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblPuertos.UseMnemonic = False
        '
        'BuscarBalanza
        '
        Me.BuscarBalanza.CausesValidation = False
        Me.BuscarBalanza.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarBalanza.Location = New System.Drawing.Point(282, 69)
        Me.BuscarBalanza.Name = "BuscarBalanza"
        Me.BuscarBalanza.Size = New System.Drawing.Size(35, 20)
        Me.BuscarBalanza.TabIndex = 86
        Me.BuscarBalanza.TabStop = False
        Me.BuscarBalanza.Text = "..."
        Me.BuscarBalanza.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarBalanza.UseVisualStyleBackColor = True
        '
        'LblNum_Puerto
        '
        Me.LblNum_Puerto.AutoSize = True
        Me.LblNum_Puerto.BackColor = System.Drawing.Color.Transparent
        Me.LblNum_Puerto.ForeColor = System.Drawing.Color.Black
        Me.LblNum_Puerto.Location = New System.Drawing.Point(15, 68)
        Me.LblNum_Puerto.Name = "LblNum_Puerto"
        Me.LblNum_Puerto.Size = New System.Drawing.Size(148, 15)
        Me.LblNum_Puerto.TabIndex = 2
        Me.LblNum_Puerto.Text = "Número de Puerto (COM)"
        '
        'Num_Puerto
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Appearance10.FontData.BoldAsString = "False"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 8.0!
        Me.Num_Puerto.Appearance = Appearance10
        Me.Num_Puerto.AutoSize = False
        Me.Num_Puerto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExportacionInstantaneaTicketsBindingSource, "Num_Puerto", True))
        Me.Num_Puerto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_Puerto.Location = New System.Drawing.Point(209, 69)
        Me.Num_Puerto.Name = "Num_Puerto"
        Me.Num_Puerto.Size = New System.Drawing.Size(67, 20)
        Me.Num_Puerto.TabIndex = 3
        Me.Num_Puerto.Value = Nothing
        '
        'TellaNoPestanya1
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Me.TellaNoPestanya1.ActiveTabAppearance = Appearance11
        Me.TellaNoPestanya1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance12.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance12.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance12.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance12.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TellaNoPestanya1.Appearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TellaNoPestanya1.ClientAreaAppearance = Appearance13
        Me.TellaNoPestanya1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TellaNoPestanya1.Controls.Add(Me.UltraTabPageControl1)
        Me.TellaNoPestanya1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoPestanya1.Location = New System.Drawing.Point(14, 55)
        Me.TellaNoPestanya1.Name = "TellaNoPestanya1"
        Me.TellaNoPestanya1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TellaNoPestanya1.Size = New System.Drawing.Size(737, 514)
        Me.TellaNoPestanya1.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.TellaNoPestanya1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TellaNoPestanya1.TabStop = False
        Me.TellaNoPestanya1.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(733, 488)
        '
        'FormExportacionInstantaneaTickets
        '
        Me.ClientSize = New System.Drawing.Size(774, 584)
        Me.Name = "FormExportacionInstantaneaTickets"
        Me.Text = "Exportación Instantánea de Documentos"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBoxFicheroTexto.ResumeLayout(False)
        Me.GroupBoxFicheroTexto.PerformLayout()
        CType(Me.Txt_DirectorioTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExportacionInstantaneaTicketsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsExportacionInstantaneaTickets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.UltraOptionSetTipoNombreFichero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_NombreFicheroTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.UltraOptionSetTipoExportacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Plantilla_ExportacionTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxPuertoSerie.ResumeLayout(False)
        Me.GroupBoxPuertoSerie.PerformLayout()
        CType(Me.CadenaInicioTransmisionTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Bits_Paro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CadenaFinTransmisionTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Bits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paridad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Velocidad_Transmision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Puerto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TellaNoPestanya1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TellaNoPestanya1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TellaNoPestanya1 As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LAsociadoTerminal As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblTerminal As System.Windows.Forms.Label
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBoxPuertoSerie As System.Windows.Forms.GroupBox
    Friend WithEvents Num_Bits_ParoLabel As System.Windows.Forms.Label
    Friend WithEvents Num_Bits_Paro As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Num_BitsLabel As System.Windows.Forms.Label
    Friend WithEvents Num_Bits As CapaUtil.TellaNoEditorCombo
    Friend WithEvents ParidadLabel As System.Windows.Forms.Label
    Friend WithEvents Paridad As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Velocidad_TransmisionLabel As System.Windows.Forms.Label
    Friend WithEvents Velocidad_Transmision As CapaUtil.TellaNoEditorCombo
    Friend WithEvents LblPuertos As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarBalanza As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblNum_Puerto As System.Windows.Forms.Label
    Friend WithEvents Num_Puerto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ExportacionInstantaneaTicketsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsExportacionInstantaneaTickets As CapaDatos.DsExportacionInstantaneaTickets
    Friend WithEvents CadenaInicioTransmisionTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CadenaFinTransmisionTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Txt_NombreFicheroTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Plantilla_ExportacionTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents UltraOptionSetTipoExportacion As CapaUtil.TellaNoEditorOption
    Friend WithEvents LAsociadoPlantillaExportacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarPlantillaExportacion As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBoxFicheroTexto As System.Windows.Forms.GroupBox
    Friend WithEvents UltraOptionSetTipoNombreFichero As CapaUtil.TellaNoEditorOption
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_DirectorioLabel As System.Windows.Forms.Label
    Friend WithEvents CadenaInicioTransmisionLabel As System.Windows.Forms.Label
    Friend WithEvents CadenaFinTransmisionLabel As System.Windows.Forms.Label
    Friend WithEvents Txt_NombreFicheroLabel As System.Windows.Forms.Label
    Friend WithEvents Plantilla_ExportacionLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents TellaNoBotonDirectorioDestino As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Txt_DirectorioTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
End Class
