<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecurringTemplatesForm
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloquear")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicial")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo1")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo2")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion2")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo3")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion3")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoFacturacion")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaUltimaFacturacion")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaVto")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion1")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ObservacionesLabel = New System.Windows.Forms.Label()
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TemplatesDataSet = New CapaDatos_Gestion.DsPlantillasRecurrentes()
        Me.E_Mail = New CapaUtil.TellaNoLabelAsociado()
        Me.Fax = New CapaUtil.TellaNoLabelAsociado()
        Me.TelefonoMovil = New CapaUtil.TellaNoLabelAsociado()
        Me.Telefono2 = New CapaUtil.TellaNoLabelAsociado()
        Me.Telefono1 = New CapaUtil.TellaNoLabelAsociado()
        Me.Provincia_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Poblacion_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.CP_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion2_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion1_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Nombre_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.CustomerMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.CustomerSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Codigo_ClienteLabel = New System.Windows.Forms.Label()
        Me.CodigoCliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Num_AlbaranLabel = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.RecurringTemplatesPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GridPlantillas_Lineas = New CapaUtil.TellaNoGrid()
        Me.LinesRelationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesNoteTabControl = New CapaUtil.TellaNoPestanya()
        Me.SalesNoteSharedPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GeneralTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ActionToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.TransferToSalesNoteButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintOrderButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemplatesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RecurringTemplatesPage.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GridPlantillas_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesRelationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesNoteTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SalesNoteTabControl.SuspendLayout()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GeneralTabControl.SuspendLayout()
        Me.ActionToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ActionToolStrip)
        Me.PanelPpal.Controls.Add(Me.GeneralTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 701)
        Me.PanelPpal.Controls.SetChildIndex(Me.GeneralTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionToolStrip, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.Label2)
        Me.UltraTabPageControl3.Controls.Add(Me.Label1)
        Me.UltraTabPageControl3.Controls.Add(Me.ObservacionesLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Observaciones)
        Me.UltraTabPageControl3.Controls.Add(Me.E_Mail)
        Me.UltraTabPageControl3.Controls.Add(Me.Fax)
        Me.UltraTabPageControl3.Controls.Add(Me.TelefonoMovil)
        Me.UltraTabPageControl3.Controls.Add(Me.Telefono2)
        Me.UltraTabPageControl3.Controls.Add(Me.Telefono1)
        Me.UltraTabPageControl3.Controls.Add(Me.Provincia_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Poblacion_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.CP_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Direccion2_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Direccion1_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Nombre_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.CustomerMaintenanceButton)
        Me.UltraTabPageControl3.Controls.Add(Me.CustomerSearchButton)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoBuscar)
        Me.UltraTabPageControl3.Controls.Add(Me.Codigo_ClienteLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoCliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Num_AlbaranLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(966, 231)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(18, 194)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(503, 14)
        Me.Label2.TabIndex = 451
        Me.Label2.Text = "Si en la descripción utiliza el caracter '?F' se incluirá en los albaranes la fec" & _
    "ha del próximo vencimiento."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(18, 169)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(462, 14)
        Me.Label1.TabIndex = 450
        Me.Label1.Text = "Si en la descripción utiliza el caracter '?R' se incluirá en los albaranes el n" & _
    "úmero de referencia."
        '
        'ObservacionesLabel
        '
        Me.ObservacionesLabel.AutoSize = True
        Me.ObservacionesLabel.Location = New System.Drawing.Point(18, 64)
        Me.ObservacionesLabel.Name = "ObservacionesLabel"
        Me.ObservacionesLabel.Size = New System.Drawing.Size(93, 15)
        Me.ObservacionesLabel.TabIndex = 448
        Me.ObservacionesLabel.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Observaciones", True))
        Me.Observaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Observaciones.Location = New System.Drawing.Point(125, 63)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Size = New System.Drawing.Size(384, 93)
        Me.Observaciones.TabIndex = 449
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "PlantillasRecurrentes_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.TemplatesDataSet
        '
        'TemplatesDataSet
        '
        Me.TemplatesDataSet.DataSetName = "DsPlantillasRecurrentes"
        Me.TemplatesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'E_Mail
        '
        Me.E_Mail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.E_Mail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E_Mail.Cfg01_ControlEnlace = Nothing
        Me.E_Mail.cfg02_TablaLectura = Nothing
        Me.E_Mail.cfg03_ColumnaLectura = Nothing
        Me.E_Mail.cfg04_ColumnaMostrar = Nothing
        Me.E_Mail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.E_Mail.Location = New System.Drawing.Point(556, 194)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(385, 20)
        Me.E_Mail.TabIndex = 447
        Me.E_Mail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.E_Mail.UseMnemonic = False
        '
        'Fax
        '
        Me.Fax.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fax.Cfg01_ControlEnlace = Nothing
        Me.Fax.cfg02_TablaLectura = Nothing
        Me.Fax.cfg03_ColumnaLectura = Nothing
        Me.Fax.cfg04_ColumnaMostrar = Nothing
        Me.Fax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fax.Location = New System.Drawing.Point(816, 169)
        Me.Fax.Name = "Fax"
        Me.Fax.Size = New System.Drawing.Size(125, 20)
        Me.Fax.TabIndex = 446
        Me.Fax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Fax.UseMnemonic = False
        '
        'TelefonoMovil
        '
        Me.TelefonoMovil.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TelefonoMovil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TelefonoMovil.Cfg01_ControlEnlace = Nothing
        Me.TelefonoMovil.cfg02_TablaLectura = Nothing
        Me.TelefonoMovil.cfg03_ColumnaLectura = Nothing
        Me.TelefonoMovil.cfg04_ColumnaMostrar = Nothing
        Me.TelefonoMovil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TelefonoMovil.Location = New System.Drawing.Point(687, 169)
        Me.TelefonoMovil.Name = "TelefonoMovil"
        Me.TelefonoMovil.Size = New System.Drawing.Size(125, 20)
        Me.TelefonoMovil.TabIndex = 445
        Me.TelefonoMovil.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TelefonoMovil.UseMnemonic = False
        '
        'Telefono2
        '
        Me.Telefono2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Telefono2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telefono2.Cfg01_ControlEnlace = Nothing
        Me.Telefono2.cfg02_TablaLectura = Nothing
        Me.Telefono2.cfg03_ColumnaLectura = Nothing
        Me.Telefono2.cfg04_ColumnaMostrar = Nothing
        Me.Telefono2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono2.Location = New System.Drawing.Point(556, 169)
        Me.Telefono2.Name = "Telefono2"
        Me.Telefono2.Size = New System.Drawing.Size(125, 20)
        Me.Telefono2.TabIndex = 444
        Me.Telefono2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Telefono2.UseMnemonic = False
        '
        'Telefono1
        '
        Me.Telefono1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Telefono1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telefono1.Cfg01_ControlEnlace = Nothing
        Me.Telefono1.cfg02_TablaLectura = Nothing
        Me.Telefono1.cfg03_ColumnaLectura = Nothing
        Me.Telefono1.cfg04_ColumnaMostrar = Nothing
        Me.Telefono1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono1.Location = New System.Drawing.Point(816, 143)
        Me.Telefono1.Name = "Telefono1"
        Me.Telefono1.Size = New System.Drawing.Size(125, 20)
        Me.Telefono1.TabIndex = 443
        Me.Telefono1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Telefono1.UseMnemonic = False
        '
        'Provincia_Cliente
        '
        Me.Provincia_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Provincia_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Provincia_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Provincia_Cliente.cfg02_TablaLectura = Nothing
        Me.Provincia_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Provincia_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Provincia_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Provincia_Cliente.Location = New System.Drawing.Point(556, 143)
        Me.Provincia_Cliente.Name = "Provincia_Cliente"
        Me.Provincia_Cliente.Size = New System.Drawing.Size(254, 20)
        Me.Provincia_Cliente.TabIndex = 435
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
        Me.Poblacion_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_Cliente.Location = New System.Drawing.Point(670, 117)
        Me.Poblacion_Cliente.Name = "Poblacion_Cliente"
        Me.Poblacion_Cliente.Size = New System.Drawing.Size(271, 20)
        Me.Poblacion_Cliente.TabIndex = 434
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
        Me.CP_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CP_Cliente.Location = New System.Drawing.Point(556, 117)
        Me.CP_Cliente.Name = "CP_Cliente"
        Me.CP_Cliente.Size = New System.Drawing.Size(108, 20)
        Me.CP_Cliente.TabIndex = 433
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
        Me.Direccion2_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion2_Cliente.Location = New System.Drawing.Point(556, 93)
        Me.Direccion2_Cliente.Name = "Direccion2_Cliente"
        Me.Direccion2_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Direccion2_Cliente.TabIndex = 432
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
        Me.Direccion1_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion1_Cliente.Location = New System.Drawing.Point(556, 67)
        Me.Direccion1_Cliente.Name = "Direccion1_Cliente"
        Me.Direccion1_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Direccion1_Cliente.TabIndex = 431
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
        Me.Nombre_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Cliente.Location = New System.Drawing.Point(556, 42)
        Me.Nombre_Cliente.Name = "Nombre_Cliente"
        Me.Nombre_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Nombre_Cliente.TabIndex = 430
        Me.Nombre_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nombre_Cliente.UseMnemonic = False
        '
        'CustomerMaintenanceButton
        '
        Me.CustomerMaintenanceButton.CausesValidation = False
        Me.CustomerMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.CustomerMaintenanceButton.Cfg02_FormMto = Nothing
        Me.CustomerMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerMaintenanceButton.Location = New System.Drawing.Point(670, 15)
        Me.CustomerMaintenanceButton.Name = "MtoCliente"
        Me.CustomerMaintenanceButton.Size = New System.Drawing.Size(35, 20)
        Me.CustomerMaintenanceButton.TabIndex = 427
        Me.CustomerMaintenanceButton.TabStop = False
        Me.CustomerMaintenanceButton.Text = ">>"
        Me.CustomerMaintenanceButton.UseVisualStyleBackColor = True
        '
        'CustomerSearchButton
        '
        Me.CustomerSearchButton.CausesValidation = False
        Me.CustomerSearchButton.Cfg01_ControlEnlace = Nothing
        Me.CustomerSearchButton.Cfg02_TablaSQL = Nothing
        Me.CustomerSearchButton.Cfg03_ColumnasSQL = "*"
        Me.CustomerSearchButton.Cfg04_WhereSQL = ""
        Me.CustomerSearchButton.Cfg05_OrderBySQL = ""
        Me.CustomerSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CustomerSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerSearchButton.Location = New System.Drawing.Point(629, 15)
        Me.CustomerSearchButton.Name = "BuscarCliente"
        Me.CustomerSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.CustomerSearchButton.TabIndex = 418
        Me.CustomerSearchButton.TabStop = False
        Me.CustomerSearchButton.Text = "..."
        Me.CustomerSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CustomerSearchButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(196, 16)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 411
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Codigo_ClienteLabel
        '
        Me.Codigo_ClienteLabel.AutoSize = True
        Me.Codigo_ClienteLabel.ForeColor = System.Drawing.Color.Black
        Me.Codigo_ClienteLabel.Location = New System.Drawing.Point(503, 18)
        Me.Codigo_ClienteLabel.Name = "Codigo_ClienteLabel"
        Me.Codigo_ClienteLabel.Size = New System.Drawing.Size(46, 15)
        Me.Codigo_ClienteLabel.TabIndex = 12
        Me.Codigo_ClienteLabel.Text = "Cliente"
        '
        'CodigoCliente
        '
        Me.CodigoCliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "CodigoCliente", True))
        Me.CodigoCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CodigoCliente.Location = New System.Drawing.Point(556, 14)
        Me.CodigoCliente.Name = "CodigoCliente"
        Me.CodigoCliente.Size = New System.Drawing.Size(67, 21)
        Me.CodigoCliente.TabIndex = 13
        Me.CodigoCliente.Value = Nothing
        '
        'Num_AlbaranLabel
        '
        Me.Num_AlbaranLabel.AutoSize = True
        Me.Num_AlbaranLabel.Location = New System.Drawing.Point(18, 20)
        Me.Num_AlbaranLabel.Name = "Num_AlbaranLabel"
        Me.Num_AlbaranLabel.Size = New System.Drawing.Size(67, 15)
        Me.Num_AlbaranLabel.TabIndex = 2
        Me.Num_AlbaranLabel.Text = "Nº Plantilla"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.Codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo.Location = New System.Drawing.Point(125, 15)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(65, 21)
        Me.Codigo.TabIndex = 3
        Me.Codigo.Value = Nothing
        '
        'RecurringTemplatesPage
        '
        Me.RecurringTemplatesPage.Controls.Add(Me.Panel1)
        Me.RecurringTemplatesPage.Controls.Add(Me.SalesNoteTabControl)
        Me.RecurringTemplatesPage.Location = New System.Drawing.Point(1, 23)
        Me.RecurringTemplatesPage.Name = "UltraTabPageControl1"
        Me.RecurringTemplatesPage.Size = New System.Drawing.Size(978, 592)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GridPlantillas_Lineas)
        Me.Panel1.Location = New System.Drawing.Point(3, 255)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(976, 334)
        Me.Panel1.TabIndex = 32
        '
        'GridPlantillas_Lineas
        '
        Me.GridPlantillas_Lineas.ArribaAbajo = False
        Me.GridPlantillas_Lineas.AsignarLayoutEdicion = True
        Me.GridPlantillas_Lineas.AsignarLayoutLectura = False
        Me.GridPlantillas_Lineas.BloquearEdicion = False
        Me.GridPlantillas_Lineas.DataSource = Me.LinesRelationBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridPlantillas_Lineas.DisplayLayout.Appearance = Appearance1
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
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        Me.GridPlantillas_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridPlantillas_Lineas.DisplayLayout.MaxColScrollRegions = 1
        Me.GridPlantillas_Lineas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.GridPlantillas_Lineas.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.GridPlantillas_Lineas.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance4.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.GridPlantillas_Lineas.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridPlantillas_Lineas.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridPlantillas_Lineas.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridPlantillas_Lineas.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.GridPlantillas_Lineas.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridPlantillas_Lineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridPlantillas_Lineas.Location = New System.Drawing.Point(1, 1)
        Me.GridPlantillas_Lineas.Name = "GridPlantillas_Lineas"
        Me.GridPlantillas_Lineas.Size = New System.Drawing.Size(970, 328)
        Me.GridPlantillas_Lineas.TabIndex = 0
        '
        'LinesRelationBindingSource
        '
        Me.LinesRelationBindingSource.DataMember = "FK_PlantillasRecurrentes_Lineas_PlantillasRecurrentes_Cabecera"
        Me.LinesRelationBindingSource.DataSource = Me.HeaderBindingSource
        '
        'SalesNoteTabControl
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Me.SalesNoteTabControl.ActiveTabAppearance = Appearance11
        Me.SalesNoteTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[On]
        Appearance12.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance12.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance12.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance12.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance12.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.SalesNoteTabControl.Appearance = Appearance12
        Me.SalesNoteTabControl.BackColor = System.Drawing.Color.Transparent
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance13.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance13.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance13.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance13.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.SalesNoteTabControl.ClientAreaAppearance = Appearance13
        Me.SalesNoteTabControl.Controls.Add(Me.SalesNoteSharedPage)
        Me.SalesNoteTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.SalesNoteTabControl.Location = New System.Drawing.Point(3, 3)
        Me.SalesNoteTabControl.Name = "MarcoAlbaran"
        Me.SalesNoteTabControl.SharedControlsPage = Me.SalesNoteSharedPage
        Me.SalesNoteTabControl.Size = New System.Drawing.Size(970, 257)
        Me.SalesNoteTabControl.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Datos Generales"
        Me.SalesNoteTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.SalesNoteTabControl.TabStop = False
        Me.SalesNoteTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.ClearTypeGridFit
        '
        'SalesNoteSharedPage
        '
        Me.SalesNoteSharedPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SalesNoteSharedPage.Name = "UltraTabSharedControlsPage2"
        Me.SalesNoteSharedPage.Size = New System.Drawing.Size(966, 231)
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "PlantillasRecurrentes_Lineas"
        Me.LinesBindingSource.DataSource = Me.TemplatesDataSet
        '
        'GeneralTabControl
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Me.GeneralTabControl.ActiveTabAppearance = Appearance14
        Me.GeneralTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[On]
        Appearance15.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance15.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance15.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance15.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance15.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.GeneralTabControl.Appearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance16.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance16.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance16.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance16.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.GeneralTabControl.ClientAreaAppearance = Appearance16
        Me.GeneralTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.GeneralTabControl.Controls.Add(Me.RecurringTemplatesPage)
        Me.GeneralTabControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralTabControl.Location = New System.Drawing.Point(4, 55)
        Me.GeneralTabControl.Name = "MarcoGeneral"
        Me.GeneralTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.GeneralTabControl.Size = New System.Drawing.Size(982, 618)
        Me.GeneralTabControl.TabIndex = 36
        Appearance17.Image = My.Resources.Resources.ImageResource06
        UltraTab2.Appearance = Appearance17
        UltraTab2.TabPage = Me.RecurringTemplatesPage
        UltraTab2.Text = "Plantillas Recurrentes"
        Me.GeneralTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2})
        Me.GeneralTabControl.TabStop = False
        Me.GeneralTabControl.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.VerticalLeftFacing180
        Me.GeneralTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.ClearTypeGridFit
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(978, 592)
        '
        'ActionToolStrip
        '
        Me.ActionToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ActionToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActionToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ActionToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintOrderButton, Me.TransferToSalesNoteButton})
        Me.ActionToolStrip.Location = New System.Drawing.Point(0, 676)
        Me.ActionToolStrip.Name = "ToolStrip1"
        Me.ActionToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ActionToolStrip.Size = New System.Drawing.Size(988, 25)
        Me.ActionToolStrip.TabIndex = 41
        Me.ActionToolStrip.Text = "ToolStrip1"
        '
        'TransferToSalesNoteButton
        '
        Me.TransferToSalesNoteButton.Image = My.Resources.Resources.ImageResource22
        Me.TransferToSalesNoteButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TransferToSalesNoteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TransferToSalesNoteButton.Name = "TraspasoAlbaran"
        Me.TransferToSalesNoteButton.Size = New System.Drawing.Size(243, 22)
        Me.TransferToSalesNoteButton.Text = "Traspasar Plantillas Recurrentes a Albarán"
        '
        'PrintOrderButton
        '
        Me.PrintOrderButton.Image = My.Resources.Resources.ImageResource05
        Me.PrintOrderButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintOrderButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintOrderButton.Name = "ImpirmirPedido"
        Me.PrintOrderButton.Size = New System.Drawing.Size(113, 22)
        Me.PrintOrderButton.Text = "Imprimir Pedido"
        Me.PrintOrderButton.Visible = False
        '
        'RecurringTemplatesForm
        '
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(988, 701)
        Me.Name = "FormPlantillasRecurrentes"
        Me.Text = "ALBARANES DE VENTA"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemplatesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RecurringTemplatesPage.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.GridPlantillas_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesRelationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesNoteTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SalesNoteTabControl.ResumeLayout(False)
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GeneralTabControl.ResumeLayout(False)
        Me.ActionToolStrip.ResumeLayout(False)
        Me.ActionToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GeneralTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents RecurringTemplatesPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SalesNoteTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents SalesNoteSharedPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoCliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CustomerSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CustomerMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents Nombre_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Provincia_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Poblacion_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CP_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion2_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion1_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents E_Mail As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Fax As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TelefonoMovil As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Telefono2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Telefono1 As CapaUtil.TellaNoLabelAsociado
    Private Codigo_ClienteLabel As System.Windows.Forms.Label
    Private Num_AlbaranLabel As System.Windows.Forms.Label
    Private WithEvents ObservacionesLabel As System.Windows.Forms.Label
    Friend WithEvents Observaciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TemplatesDataSet As CapaDatos_Gestion.DsPlantillasRecurrentes
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinesRelationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridPlantillas_Lineas As CapaUtil.TellaNoGrid
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ActionToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents TransferToSalesNoteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintOrderButton As System.Windows.Forms.ToolStripButton
End Class
