<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PerfilEmpaquetadoForm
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
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.EAN_13 = New CapaUtil.TellaNoEditorCheck
        Me.ProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProfileDataSet = New CapaDatos.DsPerfilDeEmpaquetado
        Me.BuscarEtiquetas = New CapaUtil.TellaNoBotonBuscador
        Me.Diseno_Etiquetas = New CapaUtil.TellaNoLabelAsociado
        Me.MtoImpresora = New CapaUtil.TellaNoBotonMto
        Me.DescImpresora = New CapaUtil.TellaNoLabelAsociado
        Me.BuscarImpresora = New CapaUtil.TellaNoBotonBuscador
        Me.Label2 = New System.Windows.Forms.Label
        Me.Impresora = New CapaUtil.TellaNoEditorNumerico
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Cadena_Activacion = New CapaUtil.TellaNoEditorTexto
        Me.Digito_Final_Activacion = New CapaUtil.TellaNoEditorNumerico
        Me.Digito_Inicial_Activacion = New CapaUtil.TellaNoEditorNumerico
        Me.CadenaActivacionLabel = New System.Windows.Forms.Label
        Me.DigitoFinalActivacionLabel = New System.Windows.Forms.Label
        Me.DigitoInicialActivacionLabel = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.UsarImporteUnitarioEnTotalCheckBox = New System.Windows.Forms.CheckBox
        Me.Digito_Final_Importe = New CapaUtil.TellaNoEditorNumerico
        Me.Digito_Inicial_Importe = New CapaUtil.TellaNoEditorNumerico
        Me.DigitoFinalImporteLabel = New System.Windows.Forms.Label
        Me.DigitoInicialImporteLabel = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Digito_Final_Unidades = New CapaUtil.TellaNoEditorNumerico
        Me.Digito_Inicial_Unidades = New CapaUtil.TellaNoEditorNumerico
        Me.DigitoFinalUnidadesLabel = New System.Windows.Forms.Label
        Me.DigitoInicialUnidadesLabel = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Digito_Final_Articulos = New CapaUtil.TellaNoEditorNumerico
        Me.Digito_Inicial_Articulo = New CapaUtil.TellaNoEditorNumerico
        Me.DigitoFinalArticulosLabel = New System.Windows.Forms.Label
        Me.DigitoInicialArticuloLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TipoPrecio = New CapaUtil.TellaNoEditorNumerico
        Me.Descripcion_Pregunta5 = New CapaUtil.TellaNoEditorTexto
        Me.Pregunta5 = New CapaUtil.TellaNoEditorCheck
        Me.Descripcion_Pregunta4 = New CapaUtil.TellaNoEditorTexto
        Me.Pregunta4 = New CapaUtil.TellaNoEditorCheck
        Me.Descripcion_Pregunta3 = New CapaUtil.TellaNoEditorTexto
        Me.Pregunta3 = New CapaUtil.TellaNoEditorCheck
        Me.Descripcion_Pregunta2 = New CapaUtil.TellaNoEditorTexto
        Me.Pregunta2 = New CapaUtil.TellaNoEditorCheck
        Me.Descripcion_Pregunta1 = New CapaUtil.TellaNoEditorTexto
        Me.Pregunta1 = New CapaUtil.TellaNoEditorCheck
        Me.Lote = New CapaUtil.TellaNoEditorCheck
        Me.Ruta = New CapaUtil.TellaNoEditorCheck
        Me.Lugar_Despiece = New CapaUtil.TellaNoEditorCheck
        Me.Fecha_Produccion = New CapaUtil.TellaNoEditorCheck
        Me.Fecha_Envasado = New CapaUtil.TellaNoEditorCheck
        Me.Consumo_Pref = New CapaUtil.TellaNoEditorCheck
        Me.Fecha_Consumo_Pref = New CapaUtil.TellaNoEditorCheck
        Me.Caducidad = New CapaUtil.TellaNoEditorCheck
        Me.Fecha_Caducidad = New CapaUtil.TellaNoEditorCheck
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto
        Me.Perfil = New CapaUtil.TellaNoEditorNumerico
        Me.DescripcionLabel = New System.Windows.Forms.Label
        Me.CodigoLabel = New System.Windows.Forms.Label
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.EtiquetaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtiquetaDataSet = New Etiquetas.DsDisenyoEtiqueta
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.ToolStripPrincipal = New CapaUtil.TellaNoToolStrip
        Me.HistoricoButton = New System.Windows.Forms.ToolStripButton
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Impresora, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Cadena_Activacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Final_Activacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Activacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Digito_Final_Importe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Importe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Digito_Final_Unidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Unidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Digito_Final_Articulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Articulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Pregunta5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Pregunta4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Pregunta3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Pregunta2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Pregunta1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perfil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtiquetaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtiquetaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.ToolStripPrincipal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ToolStripPrincipal)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(773, 703)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ToolStripPrincipal, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(744, 599)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.EAN_13)
        Me.GroupBox1.Controls.Add(Me.BuscarEtiquetas)
        Me.GroupBox1.Controls.Add(Me.Diseno_Etiquetas)
        Me.GroupBox1.Controls.Add(Me.MtoImpresora)
        Me.GroupBox1.Controls.Add(Me.DescImpresora)
        Me.GroupBox1.Controls.Add(Me.BuscarImpresora)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Impresora)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TipoPrecio)
        Me.GroupBox1.Controls.Add(Me.Descripcion_Pregunta5)
        Me.GroupBox1.Controls.Add(Me.Pregunta5)
        Me.GroupBox1.Controls.Add(Me.Descripcion_Pregunta4)
        Me.GroupBox1.Controls.Add(Me.Pregunta4)
        Me.GroupBox1.Controls.Add(Me.Descripcion_Pregunta3)
        Me.GroupBox1.Controls.Add(Me.Pregunta3)
        Me.GroupBox1.Controls.Add(Me.Descripcion_Pregunta2)
        Me.GroupBox1.Controls.Add(Me.Pregunta2)
        Me.GroupBox1.Controls.Add(Me.Descripcion_Pregunta1)
        Me.GroupBox1.Controls.Add(Me.Pregunta1)
        Me.GroupBox1.Controls.Add(Me.Lote)
        Me.GroupBox1.Controls.Add(Me.Ruta)
        Me.GroupBox1.Controls.Add(Me.Lugar_Despiece)
        Me.GroupBox1.Controls.Add(Me.Fecha_Produccion)
        Me.GroupBox1.Controls.Add(Me.Fecha_Envasado)
        Me.GroupBox1.Controls.Add(Me.Consumo_Pref)
        Me.GroupBox1.Controls.Add(Me.Fecha_Consumo_Pref)
        Me.GroupBox1.Controls.Add(Me.Caducidad)
        Me.GroupBox1.Controls.Add(Me.Fecha_Caducidad)
        Me.GroupBox1.Controls.Add(Me.Descripcion)
        Me.GroupBox1.Controls.Add(Me.Perfil)
        Me.GroupBox1.Controls.Add(Me.DescripcionLabel)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(723, 584)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'EAN_13
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.EAN_13.Appearance = Appearance1
        Me.EAN_13.BackColor = System.Drawing.Color.Transparent
        Me.EAN_13.BitAsociado = CType(0, Short)
        Me.EAN_13.BloquearEdicion = False
        Me.EAN_13.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "EAN_13", True))
        Me.EAN_13.Location = New System.Drawing.Point(188, 410)
        Me.EAN_13.Name = "EAN_13"
        Me.EAN_13.Size = New System.Drawing.Size(264, 20)
        Me.EAN_13.TabIndex = 408
        Me.EAN_13.Text = "Código de Barras en Formato EAN 13"
        '
        'ProfileBindingSource
        '
        Me.ProfileBindingSource.DataMember = "Perfil_DeEmpaquetado"
        Me.ProfileBindingSource.DataSource = Me.ProfileDataSet
        '
        'ProfileDataSet
        '
        Me.ProfileDataSet.DataSetName = "DsPerfilDeEmpaquetado"
        Me.ProfileDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BuscarEtiquetas
        '
        Me.BuscarEtiquetas.CausesValidation = False
        Me.BuscarEtiquetas.Cfg01_ControlEnlace = Nothing
        Me.BuscarEtiquetas.Cfg02_TablaSQL = Nothing
        Me.BuscarEtiquetas.Cfg03_ColumnasSQL = "*"
        Me.BuscarEtiquetas.Cfg04_WhereSQL = ""
        Me.BuscarEtiquetas.Cfg05_OrderBySQL = ""
        Me.BuscarEtiquetas.Cfg06_Enlazado_A_Clave = False
        Me.BuscarEtiquetas.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarEtiquetas.Location = New System.Drawing.Point(653, 335)
        Me.BuscarEtiquetas.Name = "BuscarEtiquetas"
        Me.BuscarEtiquetas.Size = New System.Drawing.Size(35, 20)
        Me.BuscarEtiquetas.TabIndex = 407
        Me.BuscarEtiquetas.TabStop = False
        Me.BuscarEtiquetas.Text = "..."
        Me.BuscarEtiquetas.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarEtiquetas.UseVisualStyleBackColor = True
        '
        'Diseno_Etiquetas
        '
        Me.Diseno_Etiquetas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Diseno_Etiquetas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Diseno_Etiquetas.Cfg01_ControlEnlace = Nothing
        Me.Diseno_Etiquetas.cfg02_TablaLectura = Nothing
        Me.Diseno_Etiquetas.cfg03_ColumnaLectura = Nothing
        Me.Diseno_Etiquetas.cfg04_ColumnaMostrar = Nothing
        Me.Diseno_Etiquetas.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProfileBindingSource, "Diseno_Etiquetas", True))
        Me.Diseno_Etiquetas.Location = New System.Drawing.Point(436, 335)
        Me.Diseno_Etiquetas.Name = "Diseno_Etiquetas"
        Me.Diseno_Etiquetas.Size = New System.Drawing.Size(211, 20)
        Me.Diseno_Etiquetas.TabIndex = 406
        Me.Diseno_Etiquetas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Diseno_Etiquetas.UseMnemonic = False
        '
        'MtoImpresora
        '
        Me.MtoImpresora.CausesValidation = False
        Me.MtoImpresora.Cfg01_ControlEnlace = Nothing
        Me.MtoImpresora.Cfg02_FormMto = Nothing
        Me.MtoImpresora.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoImpresora.Location = New System.Drawing.Point(205, 335)
        Me.MtoImpresora.Name = "MtoImpresora"
        Me.MtoImpresora.Size = New System.Drawing.Size(35, 20)
        Me.MtoImpresora.TabIndex = 405
        Me.MtoImpresora.TabStop = False
        Me.MtoImpresora.Text = ">>"
        Me.MtoImpresora.UseVisualStyleBackColor = True
        '
        'DescImpresora
        '
        Me.DescImpresora.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescImpresora.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescImpresora.Cfg01_ControlEnlace = Nothing
        Me.DescImpresora.cfg02_TablaLectura = Nothing
        Me.DescImpresora.cfg03_ColumnaLectura = Nothing
        Me.DescImpresora.cfg04_ColumnaMostrar = Nothing
        Me.DescImpresora.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescImpresora.Location = New System.Drawing.Point(40, 364)
        Me.DescImpresora.Name = "DescImpresora"
        Me.DescImpresora.Size = New System.Drawing.Size(200, 20)
        Me.DescImpresora.TabIndex = 404
        Me.DescImpresora.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescImpresora.UseMnemonic = False
        '
        'BuscarImpresora
        '
        Me.BuscarImpresora.CausesValidation = False
        Me.BuscarImpresora.Cfg01_ControlEnlace = Nothing
        Me.BuscarImpresora.Cfg02_TablaSQL = Nothing
        Me.BuscarImpresora.Cfg03_ColumnasSQL = "*"
        Me.BuscarImpresora.Cfg04_WhereSQL = ""
        Me.BuscarImpresora.Cfg05_OrderBySQL = ""
        Me.BuscarImpresora.Cfg06_Enlazado_A_Clave = False
        Me.BuscarImpresora.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarImpresora.Location = New System.Drawing.Point(165, 335)
        Me.BuscarImpresora.Name = "BtnImpresora"
        Me.BuscarImpresora.Size = New System.Drawing.Size(35, 20)
        Me.BuscarImpresora.TabIndex = 112
        Me.BuscarImpresora.TabStop = False
        Me.BuscarImpresora.Text = "..."
        Me.BuscarImpresora.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarImpresora.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(37, 338)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 15)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "Impresora"
        '
        'Impresora
        '
        Me.Impresora.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Impresora", True))
        Me.Impresora.Location = New System.Drawing.Point(109, 335)
        Me.Impresora.Name = "Impresora"
        Me.Impresora.Size = New System.Drawing.Size(50, 22)
        Me.Impresora.TabIndex = 110
        Me.Impresora.Value = Nothing
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(11, 412)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(105, 15)
        Me.Label25.TabIndex = 109
        Me.Label25.Text = "Código de Barras"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Cadena_Activacion)
        Me.GroupBox3.Controls.Add(Me.Digito_Final_Activacion)
        Me.GroupBox3.Controls.Add(Me.Digito_Inicial_Activacion)
        Me.GroupBox3.Controls.Add(Me.CadenaActivacionLabel)
        Me.GroupBox3.Controls.Add(Me.DigitoFinalActivacionLabel)
        Me.GroupBox3.Controls.Add(Me.DigitoInicialActivacionLabel)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 446)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(167, 126)
        Me.GroupBox3.TabIndex = 105
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Activación de la Lectura"
        '
        'Cadena_Activacion
        '
        Me.Cadena_Activacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Cadena_Activacion", True))
        Me.Cadena_Activacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Cadena_Activacion.Location = New System.Drawing.Point(102, 86)
        Me.Cadena_Activacion.Name = "Cadena_Activacion"
        Me.Cadena_Activacion.Size = New System.Drawing.Size(52, 21)
        Me.Cadena_Activacion.TabIndex = 110
        '
        'Digito_Final_Activacion
        '
        Me.Digito_Final_Activacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Digito_Final_Activacion", True))
        Me.Digito_Final_Activacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Digito_Final_Activacion.Location = New System.Drawing.Point(102, 57)
        Me.Digito_Final_Activacion.Name = "Digito_Final_Activacion"
        Me.Digito_Final_Activacion.Size = New System.Drawing.Size(52, 21)
        Me.Digito_Final_Activacion.TabIndex = 110
        Me.Digito_Final_Activacion.Value = Nothing
        '
        'Digito_Inicial_Activacion
        '
        Me.Digito_Inicial_Activacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Digito_Inicial_Activacion", True))
        Me.Digito_Inicial_Activacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Digito_Inicial_Activacion.Location = New System.Drawing.Point(102, 28)
        Me.Digito_Inicial_Activacion.Name = "Digito_Inicial_Activacion"
        Me.Digito_Inicial_Activacion.Size = New System.Drawing.Size(52, 21)
        Me.Digito_Inicial_Activacion.TabIndex = 110
        Me.Digito_Inicial_Activacion.Value = Nothing
        '
        'CadenaActivacionLabel
        '
        Me.CadenaActivacionLabel.AutoSize = True
        Me.CadenaActivacionLabel.BackColor = System.Drawing.Color.Transparent
        Me.CadenaActivacionLabel.ForeColor = System.Drawing.Color.Black
        Me.CadenaActivacionLabel.Location = New System.Drawing.Point(5, 88)
        Me.CadenaActivacionLabel.Name = "LblCadena_Activacion"
        Me.CadenaActivacionLabel.Size = New System.Drawing.Size(80, 15)
        Me.CadenaActivacionLabel.TabIndex = 4
        Me.CadenaActivacionLabel.Text = "Cadena Actv."
        '
        'DigitoFinalActivacionLabel
        '
        Me.DigitoFinalActivacionLabel.AutoSize = True
        Me.DigitoFinalActivacionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DigitoFinalActivacionLabel.ForeColor = System.Drawing.Color.Black
        Me.DigitoFinalActivacionLabel.Location = New System.Drawing.Point(5, 60)
        Me.DigitoFinalActivacionLabel.Name = "LblDigito_Final_Activacion"
        Me.DigitoFinalActivacionLabel.Size = New System.Drawing.Size(79, 15)
        Me.DigitoFinalActivacionLabel.TabIndex = 2
        Me.DigitoFinalActivacionLabel.Text = "N.Dígito Final"
        '
        'DigitoInicialActivacionLabel
        '
        Me.DigitoInicialActivacionLabel.AutoSize = True
        Me.DigitoInicialActivacionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DigitoInicialActivacionLabel.ForeColor = System.Drawing.Color.Black
        Me.DigitoInicialActivacionLabel.Location = New System.Drawing.Point(5, 31)
        Me.DigitoInicialActivacionLabel.Name = "LblDigito_Inicial_Activacion"
        Me.DigitoInicialActivacionLabel.Size = New System.Drawing.Size(86, 15)
        Me.DigitoInicialActivacionLabel.TabIndex = 0
        Me.DigitoInicialActivacionLabel.Text = "N.Dígito Inicial"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.UsarImporteUnitarioEnTotalCheckBox)
        Me.GroupBox6.Controls.Add(Me.Digito_Final_Importe)
        Me.GroupBox6.Controls.Add(Me.Digito_Inicial_Importe)
        Me.GroupBox6.Controls.Add(Me.DigitoFinalImporteLabel)
        Me.GroupBox6.Controls.Add(Me.DigitoInicialImporteLabel)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(539, 446)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(178, 126)
        Me.GroupBox6.TabIndex = 108
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Importe Total"
        '
        'UsarImporteUnitarioEnTotalCheckBox
        '
        Me.UsarImporteUnitarioEnTotalCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UsarImporteUnitarioEnTotalCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProfileBindingSource, "UsarImporteUnitarioEnTotal", True))
        Me.UsarImporteUnitarioEnTotalCheckBox.Location = New System.Drawing.Point(13, 85)
        Me.UsarImporteUnitarioEnTotalCheckBox.Name = "UsarImporteUnitarioEnTotalCheckBox"
        Me.UsarImporteUnitarioEnTotalCheckBox.Size = New System.Drawing.Size(146, 37)
        Me.UsarImporteUnitarioEnTotalCheckBox.TabIndex = 409
        Me.UsarImporteUnitarioEnTotalCheckBox.Text = "Usar Precio Unitario"
        Me.UsarImporteUnitarioEnTotalCheckBox.UseVisualStyleBackColor = True
        '
        'Digito_Final_Importe
        '
        Me.Digito_Final_Importe.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Digito_Final_Importe", True))
        Me.Digito_Final_Importe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Digito_Final_Importe.Location = New System.Drawing.Point(107, 58)
        Me.Digito_Final_Importe.Name = "Digito_Final_Importe"
        Me.Digito_Final_Importe.Size = New System.Drawing.Size(52, 21)
        Me.Digito_Final_Importe.TabIndex = 110
        Me.Digito_Final_Importe.Value = Nothing
        '
        'Digito_Inicial_Importe
        '
        Me.Digito_Inicial_Importe.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Digito_Inicial_Importe", True))
        Me.Digito_Inicial_Importe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Digito_Inicial_Importe.Location = New System.Drawing.Point(107, 29)
        Me.Digito_Inicial_Importe.Name = "Digito_Inicial_Importe"
        Me.Digito_Inicial_Importe.Size = New System.Drawing.Size(52, 21)
        Me.Digito_Inicial_Importe.TabIndex = 110
        Me.Digito_Inicial_Importe.Value = Nothing
        '
        'DigitoFinalImporteLabel
        '
        Me.DigitoFinalImporteLabel.AutoSize = True
        Me.DigitoFinalImporteLabel.BackColor = System.Drawing.Color.Transparent
        Me.DigitoFinalImporteLabel.ForeColor = System.Drawing.Color.Black
        Me.DigitoFinalImporteLabel.Location = New System.Drawing.Point(10, 60)
        Me.DigitoFinalImporteLabel.Name = "LblDigito_Final_Importe"
        Me.DigitoFinalImporteLabel.Size = New System.Drawing.Size(79, 15)
        Me.DigitoFinalImporteLabel.TabIndex = 2
        Me.DigitoFinalImporteLabel.Text = "N.Dígito Final"
        '
        'DigitoInicialImporteLabel
        '
        Me.DigitoInicialImporteLabel.AutoSize = True
        Me.DigitoInicialImporteLabel.BackColor = System.Drawing.Color.Transparent
        Me.DigitoInicialImporteLabel.ForeColor = System.Drawing.Color.Black
        Me.DigitoInicialImporteLabel.Location = New System.Drawing.Point(10, 31)
        Me.DigitoInicialImporteLabel.Name = "LblDigito_Inicial_Importe"
        Me.DigitoInicialImporteLabel.Size = New System.Drawing.Size(86, 15)
        Me.DigitoInicialImporteLabel.TabIndex = 0
        Me.DigitoInicialImporteLabel.Text = "N.Dígito Inicial"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.Digito_Final_Unidades)
        Me.GroupBox4.Controls.Add(Me.Digito_Inicial_Unidades)
        Me.GroupBox4.Controls.Add(Me.DigitoFinalUnidadesLabel)
        Me.GroupBox4.Controls.Add(Me.DigitoInicialUnidadesLabel)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(188, 446)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(167, 126)
        Me.GroupBox4.TabIndex = 106
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Unidades / Peso"
        '
        'Digito_Final_Unidades
        '
        Me.Digito_Final_Unidades.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Digito_Final_Unidades", True))
        Me.Digito_Final_Unidades.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Digito_Final_Unidades.Location = New System.Drawing.Point(111, 57)
        Me.Digito_Final_Unidades.Name = "Digito_Final_Unidades"
        Me.Digito_Final_Unidades.Size = New System.Drawing.Size(52, 21)
        Me.Digito_Final_Unidades.TabIndex = 110
        Me.Digito_Final_Unidades.Value = Nothing
        '
        'Digito_Inicial_Unidades
        '
        Me.Digito_Inicial_Unidades.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Digito_Inicial_Unidades", True))
        Me.Digito_Inicial_Unidades.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Digito_Inicial_Unidades.Location = New System.Drawing.Point(111, 28)
        Me.Digito_Inicial_Unidades.Name = "Digito_Inicial_Unidades"
        Me.Digito_Inicial_Unidades.Size = New System.Drawing.Size(52, 21)
        Me.Digito_Inicial_Unidades.TabIndex = 110
        Me.Digito_Inicial_Unidades.Value = Nothing
        '
        'DigitoFinalUnidadesLabel
        '
        Me.DigitoFinalUnidadesLabel.AutoSize = True
        Me.DigitoFinalUnidadesLabel.BackColor = System.Drawing.Color.Transparent
        Me.DigitoFinalUnidadesLabel.ForeColor = System.Drawing.Color.Black
        Me.DigitoFinalUnidadesLabel.Location = New System.Drawing.Point(14, 60)
        Me.DigitoFinalUnidadesLabel.Name = "LblDigito_Final_Unidades"
        Me.DigitoFinalUnidadesLabel.Size = New System.Drawing.Size(79, 15)
        Me.DigitoFinalUnidadesLabel.TabIndex = 2
        Me.DigitoFinalUnidadesLabel.Text = "N.Dígito Final"
        '
        'DigitoInicialUnidadesLabel
        '
        Me.DigitoInicialUnidadesLabel.AutoSize = True
        Me.DigitoInicialUnidadesLabel.BackColor = System.Drawing.Color.Transparent
        Me.DigitoInicialUnidadesLabel.ForeColor = System.Drawing.Color.Black
        Me.DigitoInicialUnidadesLabel.Location = New System.Drawing.Point(14, 31)
        Me.DigitoInicialUnidadesLabel.Name = "LblDigito_Inicial_Unidades"
        Me.DigitoInicialUnidadesLabel.Size = New System.Drawing.Size(86, 15)
        Me.DigitoInicialUnidadesLabel.TabIndex = 0
        Me.DigitoInicialUnidadesLabel.Text = "N.Dígito Inicial"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.Digito_Final_Articulos)
        Me.GroupBox5.Controls.Add(Me.Digito_Inicial_Articulo)
        Me.GroupBox5.Controls.Add(Me.DigitoFinalArticulosLabel)
        Me.GroupBox5.Controls.Add(Me.DigitoInicialArticuloLabel)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(364, 446)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(166, 126)
        Me.GroupBox5.TabIndex = 107
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "N. Artículo"
        '
        'Digito_Final_Articulos
        '
        Me.Digito_Final_Articulos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Digito_Final_Articulos", True))
        Me.Digito_Final_Articulos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Digito_Final_Articulos.Location = New System.Drawing.Point(103, 57)
        Me.Digito_Final_Articulos.Name = "Digito_Final_Articulos"
        Me.Digito_Final_Articulos.Size = New System.Drawing.Size(52, 21)
        Me.Digito_Final_Articulos.TabIndex = 110
        Me.Digito_Final_Articulos.Value = Nothing
        '
        'Digito_Inicial_Articulo
        '
        Me.Digito_Inicial_Articulo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Digito_Inicial_Articulo", True))
        Me.Digito_Inicial_Articulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Digito_Inicial_Articulo.Location = New System.Drawing.Point(103, 28)
        Me.Digito_Inicial_Articulo.Name = "Digito_Inicial_Articulo"
        Me.Digito_Inicial_Articulo.Size = New System.Drawing.Size(52, 21)
        Me.Digito_Inicial_Articulo.TabIndex = 110
        Me.Digito_Inicial_Articulo.Value = Nothing
        '
        'DigitoFinalArticulosLabel
        '
        Me.DigitoFinalArticulosLabel.AutoSize = True
        Me.DigitoFinalArticulosLabel.BackColor = System.Drawing.Color.Transparent
        Me.DigitoFinalArticulosLabel.ForeColor = System.Drawing.Color.Black
        Me.DigitoFinalArticulosLabel.Location = New System.Drawing.Point(6, 60)
        Me.DigitoFinalArticulosLabel.Name = "LblDigito_Final_Articulos"
        Me.DigitoFinalArticulosLabel.Size = New System.Drawing.Size(79, 15)
        Me.DigitoFinalArticulosLabel.TabIndex = 2
        Me.DigitoFinalArticulosLabel.Text = "N.Dígito Final"
        '
        'DigitoInicialArticuloLabel
        '
        Me.DigitoInicialArticuloLabel.AutoSize = True
        Me.DigitoInicialArticuloLabel.BackColor = System.Drawing.Color.Transparent
        Me.DigitoInicialArticuloLabel.ForeColor = System.Drawing.Color.Black
        Me.DigitoInicialArticuloLabel.Location = New System.Drawing.Point(6, 31)
        Me.DigitoInicialArticuloLabel.Name = "LblDigito_Inicial_Articulo"
        Me.DigitoInicialArticuloLabel.Size = New System.Drawing.Size(86, 15)
        Me.DigitoInicialArticuloLabel.TabIndex = 0
        Me.DigitoInicialArticuloLabel.Text = "N.Dígito Inicial"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(328, 337)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 15)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "Diseño Etiquetas"
        '
        'TipoPrecio
        '
        Me.TipoPrecio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "TipoPrecio", True))
        Me.TipoPrecio.Location = New System.Drawing.Point(109, 300)
        Me.TipoPrecio.Name = "TipoPrecio"
        Me.TipoPrecio.Size = New System.Drawing.Size(50, 22)
        Me.TipoPrecio.TabIndex = 102
        Me.TipoPrecio.Value = Nothing
        '
        'Descripcion_Pregunta5
        '
        Me.Descripcion_Pregunta5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta5", True))
        Me.Descripcion_Pregunta5.Location = New System.Drawing.Point(331, 297)
        Me.Descripcion_Pregunta5.Name = "Descripcion_Pregunta5"
        Me.Descripcion_Pregunta5.Size = New System.Drawing.Size(357, 22)
        Me.Descripcion_Pregunta5.TabIndex = 101
        '
        'Pregunta5
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Pregunta5.Appearance = Appearance2
        Me.Pregunta5.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta5.BitAsociado = CType(0, Short)
        Me.Pregunta5.BloquearEdicion = False
        Me.Pregunta5.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta5", True))
        Me.Pregunta5.Location = New System.Drawing.Point(331, 271)
        Me.Pregunta5.Name = "Pregunta5"
        Me.Pregunta5.Size = New System.Drawing.Size(226, 20)
        Me.Pregunta5.TabIndex = 100
        Me.Pregunta5.Text = "Descripción Libre 5"
        '
        'Descripcion_Pregunta4
        '
        Me.Descripcion_Pregunta4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta4", True))
        Me.Descripcion_Pregunta4.Location = New System.Drawing.Point(331, 244)
        Me.Descripcion_Pregunta4.Name = "Descripcion_Pregunta4"
        Me.Descripcion_Pregunta4.Size = New System.Drawing.Size(357, 22)
        Me.Descripcion_Pregunta4.TabIndex = 99
        '
        'Pregunta4
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Pregunta4.Appearance = Appearance3
        Me.Pregunta4.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta4.BitAsociado = CType(0, Short)
        Me.Pregunta4.BloquearEdicion = False
        Me.Pregunta4.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta4", True))
        Me.Pregunta4.Location = New System.Drawing.Point(331, 218)
        Me.Pregunta4.Name = "Pregunta4"
        Me.Pregunta4.Size = New System.Drawing.Size(203, 20)
        Me.Pregunta4.TabIndex = 98
        Me.Pregunta4.Text = "Descripción Libre 4"
        '
        'Descripcion_Pregunta3
        '
        Me.Descripcion_Pregunta3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta3", True))
        Me.Descripcion_Pregunta3.Location = New System.Drawing.Point(331, 191)
        Me.Descripcion_Pregunta3.Name = "Descripcion_Pregunta3"
        Me.Descripcion_Pregunta3.Size = New System.Drawing.Size(357, 22)
        Me.Descripcion_Pregunta3.TabIndex = 97
        '
        'Pregunta3
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Pregunta3.Appearance = Appearance4
        Me.Pregunta3.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta3.BitAsociado = CType(0, Short)
        Me.Pregunta3.BloquearEdicion = False
        Me.Pregunta3.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta3", True))
        Me.Pregunta3.Location = New System.Drawing.Point(331, 165)
        Me.Pregunta3.Name = "Pregunta3"
        Me.Pregunta3.Size = New System.Drawing.Size(176, 20)
        Me.Pregunta3.TabIndex = 96
        Me.Pregunta3.Text = "Descripción Libre 3"
        '
        'Descripcion_Pregunta2
        '
        Me.Descripcion_Pregunta2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta2", True))
        Me.Descripcion_Pregunta2.Location = New System.Drawing.Point(331, 138)
        Me.Descripcion_Pregunta2.Name = "Descripcion_Pregunta2"
        Me.Descripcion_Pregunta2.Size = New System.Drawing.Size(357, 22)
        Me.Descripcion_Pregunta2.TabIndex = 95
        '
        'Pregunta2
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.Pregunta2.Appearance = Appearance5
        Me.Pregunta2.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta2.BitAsociado = CType(0, Short)
        Me.Pregunta2.BloquearEdicion = False
        Me.Pregunta2.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta2", True))
        Me.Pregunta2.Location = New System.Drawing.Point(331, 113)
        Me.Pregunta2.Name = "Pregunta2"
        Me.Pregunta2.Size = New System.Drawing.Size(185, 20)
        Me.Pregunta2.TabIndex = 94
        Me.Pregunta2.Text = "Descripción Libre 2"
        '
        'Descripcion_Pregunta1
        '
        Me.Descripcion_Pregunta1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta1", True))
        Me.Descripcion_Pregunta1.Location = New System.Drawing.Point(331, 86)
        Me.Descripcion_Pregunta1.Name = "Descripcion_Pregunta1"
        Me.Descripcion_Pregunta1.Size = New System.Drawing.Size(357, 22)
        Me.Descripcion_Pregunta1.TabIndex = 93
        '
        'Pregunta1
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.Pregunta1.Appearance = Appearance6
        Me.Pregunta1.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta1.BitAsociado = CType(0, Short)
        Me.Pregunta1.BloquearEdicion = False
        Me.Pregunta1.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta1", True))
        Me.Pregunta1.Location = New System.Drawing.Point(331, 61)
        Me.Pregunta1.Name = "Pregunta1"
        Me.Pregunta1.Size = New System.Drawing.Size(177, 20)
        Me.Pregunta1.TabIndex = 92
        Me.Pregunta1.Text = "Descripción Libre 1"
        '
        'Lote
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.Lote.Appearance = Appearance7
        Me.Lote.BackColor = System.Drawing.Color.Transparent
        Me.Lote.BitAsociado = CType(0, Short)
        Me.Lote.BloquearEdicion = False
        Me.Lote.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Lote", True))
        Me.Lote.Location = New System.Drawing.Point(40, 269)
        Me.Lote.Name = "Lote"
        Me.Lote.Size = New System.Drawing.Size(120, 20)
        Me.Lote.TabIndex = 91
        Me.Lote.Text = "Lote"
        '
        'Ruta
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.Ruta.Appearance = Appearance8
        Me.Ruta.BackColor = System.Drawing.Color.Transparent
        Me.Ruta.BitAsociado = CType(0, Short)
        Me.Ruta.BloquearEdicion = False
        Me.Ruta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Ruta", True))
        Me.Ruta.Location = New System.Drawing.Point(40, 243)
        Me.Ruta.Name = "Ruta"
        Me.Ruta.Size = New System.Drawing.Size(120, 20)
        Me.Ruta.TabIndex = 90
        Me.Ruta.Text = "Ruta"
        '
        'Lugar_Despiece
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.Lugar_Despiece.Appearance = Appearance9
        Me.Lugar_Despiece.BackColor = System.Drawing.Color.Transparent
        Me.Lugar_Despiece.BitAsociado = CType(0, Short)
        Me.Lugar_Despiece.BloquearEdicion = False
        Me.Lugar_Despiece.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Lugar_Despiece", True))
        Me.Lugar_Despiece.Location = New System.Drawing.Point(40, 217)
        Me.Lugar_Despiece.Name = "Lugar_Despiece"
        Me.Lugar_Despiece.Size = New System.Drawing.Size(213, 20)
        Me.Lugar_Despiece.TabIndex = 89
        Me.Lugar_Despiece.Text = "Lugar de Despiece"
        '
        'Fecha_Produccion
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.Fecha_Produccion.Appearance = Appearance10
        Me.Fecha_Produccion.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_Produccion.BitAsociado = CType(0, Short)
        Me.Fecha_Produccion.BloquearEdicion = False
        Me.Fecha_Produccion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Fecha_Produccion", True))
        Me.Fecha_Produccion.Location = New System.Drawing.Point(40, 191)
        Me.Fecha_Produccion.Name = "Fecha_Produccion"
        Me.Fecha_Produccion.Size = New System.Drawing.Size(212, 20)
        Me.Fecha_Produccion.TabIndex = 88
        Me.Fecha_Produccion.Text = "Fecha Producción"
        '
        'Fecha_Envasado
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.Fecha_Envasado.Appearance = Appearance11
        Me.Fecha_Envasado.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_Envasado.BitAsociado = CType(0, Short)
        Me.Fecha_Envasado.BloquearEdicion = False
        Me.Fecha_Envasado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Fecha_Envasado", True))
        Me.Fecha_Envasado.Location = New System.Drawing.Point(40, 165)
        Me.Fecha_Envasado.Name = "Fecha_Envasado"
        Me.Fecha_Envasado.Size = New System.Drawing.Size(120, 20)
        Me.Fecha_Envasado.TabIndex = 87
        Me.Fecha_Envasado.Text = "Fecha Envasado"
        '
        'Consumo_Pref
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.Consumo_Pref.Appearance = Appearance12
        Me.Consumo_Pref.BackColor = System.Drawing.Color.Transparent
        Me.Consumo_Pref.BitAsociado = CType(0, Short)
        Me.Consumo_Pref.BloquearEdicion = False
        Me.Consumo_Pref.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Consumo_Pref", True))
        Me.Consumo_Pref.Location = New System.Drawing.Point(40, 139)
        Me.Consumo_Pref.Name = "Consumo_Pref"
        Me.Consumo_Pref.Size = New System.Drawing.Size(195, 20)
        Me.Consumo_Pref.TabIndex = 86
        Me.Consumo_Pref.Text = "Consumo Preferente"
        '
        'Fecha_Consumo_Pref
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.Fecha_Consumo_Pref.Appearance = Appearance13
        Me.Fecha_Consumo_Pref.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_Consumo_Pref.BitAsociado = CType(0, Short)
        Me.Fecha_Consumo_Pref.BloquearEdicion = False
        Me.Fecha_Consumo_Pref.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Fecha_Consumo_Pref", True))
        Me.Fecha_Consumo_Pref.Location = New System.Drawing.Point(40, 113)
        Me.Fecha_Consumo_Pref.Name = "Fecha_Consumo_Pref"
        Me.Fecha_Consumo_Pref.Size = New System.Drawing.Size(200, 20)
        Me.Fecha_Consumo_Pref.TabIndex = 85
        Me.Fecha_Consumo_Pref.Text = "Fecha Consumo Preferente"
        '
        'Caducidad
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.Caducidad.Appearance = Appearance14
        Me.Caducidad.BackColor = System.Drawing.Color.Transparent
        Me.Caducidad.BitAsociado = CType(0, Short)
        Me.Caducidad.BloquearEdicion = False
        Me.Caducidad.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Caducidad", True))
        Me.Caducidad.Location = New System.Drawing.Point(40, 87)
        Me.Caducidad.Name = "Caducidad"
        Me.Caducidad.Size = New System.Drawing.Size(120, 20)
        Me.Caducidad.TabIndex = 84
        Me.Caducidad.Text = "Caducidad"
        '
        'Fecha_Caducidad
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9.0!
        Me.Fecha_Caducidad.Appearance = Appearance15
        Me.Fecha_Caducidad.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_Caducidad.BitAsociado = CType(0, Short)
        Me.Fecha_Caducidad.BloquearEdicion = False
        Me.Fecha_Caducidad.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Fecha_Caducidad", True))
        Me.Fecha_Caducidad.Location = New System.Drawing.Point(40, 61)
        Me.Fecha_Caducidad.Name = "Fecha_Caducidad"
        Me.Fecha_Caducidad.Size = New System.Drawing.Size(161, 20)
        Me.Fecha_Caducidad.TabIndex = 83
        Me.Fecha_Caducidad.Text = "Fecha Caducidad"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(241, 23)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(447, 22)
        Me.Descripcion.TabIndex = 82
        '
        'Perfil
        '
        Me.Perfil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Perfil", True))
        Me.Perfil.Location = New System.Drawing.Point(138, 22)
        Me.Perfil.Name = "Perfil"
        Me.Perfil.Size = New System.Drawing.Size(55, 22)
        Me.Perfil.TabIndex = 81
        Me.Perfil.Value = Nothing
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(37, 303)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(64, 15)
        Me.DescripcionLabel.TabIndex = 80
        Me.DescripcionLabel.Text = "Precio 1/5"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(37, 25)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(79, 15)
        Me.CodigoLabel.TabIndex = 79
        Me.CodigoLabel.Text = "Código Perfil"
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(199, 22)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 79
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'EtiquetaBindingSource
        '
        Me.EtiquetaBindingSource.DataMember = "Etiqueta"
        Me.EtiquetaBindingSource.DataSource = Me.EtiquetaDataSet
        '
        'EtiquetaDataSet
        '
        Me.EtiquetaDataSet.DataSetName = "DsDisenyoEtiqueta"
        Me.EtiquetaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainTabControl
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance16
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Me.MainTabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance17.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance17.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance17.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance17.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance18.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance18.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance18.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance18
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 44)
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(748, 625)
        Me.MainTabControl.TabIndex = 33
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(744, 599)
        '
        'ToolStripPrincipal
        '
        Me.ToolStripPrincipal.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripPrincipal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripPrincipal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStripPrincipal.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HistoricoButton})
        Me.ToolStripPrincipal.Location = New System.Drawing.Point(0, 678)
        Me.ToolStripPrincipal.Name = "ToolStrip1"
        Me.ToolStripPrincipal.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ToolStripPrincipal.Size = New System.Drawing.Size(773, 25)
        Me.ToolStripPrincipal.TabIndex = 35
        Me.ToolStripPrincipal.Text = "ToolStrip1"
        '
        'HistoricoButton
        '
        Me.HistoricoButton.Image = My.Resources.Resources.Image42
        Me.HistoricoButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HistoricoButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HistoricoButton.Name = "Historico"
        Me.HistoricoButton.Size = New System.Drawing.Size(126, 22)
        Me.HistoricoButton.Text = "Consultar Histórico"
        '
        'PerfilEmpaquetadoForm
        '
        Me.ClientSize = New System.Drawing.Size(773, 703)
        Me.Name = "FormPerfilDeEmpaquetado"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Impresora, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Digito_Final_Unidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Unidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Digito_Final_Articulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Articulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Pregunta5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Pregunta4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Pregunta3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Pregunta2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Pregunta1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perfil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtiquetaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtiquetaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ToolStripPrincipal.ResumeLayout(False)
        Me.ToolStripPrincipal.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Perfil As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProfileDataSet As CapaDatos.DsPerfilDeEmpaquetado
    Friend WithEvents Lote As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Ruta As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Lugar_Despiece As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Fecha_Produccion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Fecha_Envasado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Consumo_Pref As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Fecha_Consumo_Pref As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Caducidad As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Fecha_Caducidad As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Pregunta5 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta5 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Descripcion_Pregunta4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta4 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Descripcion_Pregunta3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta3 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Descripcion_Pregunta2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta2 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Descripcion_Pregunta1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta1 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TipoPrecio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CadenaActivacionLabel As System.Windows.Forms.Label
    Friend WithEvents DigitoFinalActivacionLabel As System.Windows.Forms.Label
    Friend WithEvents DigitoInicialActivacionLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents DigitoFinalImporteLabel As System.Windows.Forms.Label
    Friend WithEvents DigitoInicialImporteLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DigitoFinalUnidadesLabel As System.Windows.Forms.Label
    Friend WithEvents DigitoInicialUnidadesLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DigitoFinalArticulosLabel As System.Windows.Forms.Label
    Friend WithEvents DigitoInicialArticuloLabel As System.Windows.Forms.Label
    Friend WithEvents Cadena_Activacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Digito_Final_Activacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Digito_Inicial_Activacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Digito_Inicial_Unidades As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Digito_Final_Importe As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Digito_Inicial_Importe As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Digito_Final_Unidades As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Digito_Final_Articulos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Digito_Inicial_Articulo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Impresora As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BuscarImpresora As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoImpresora As CapaUtil.TellaNoBotonMto
    Friend WithEvents DescImpresora As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EtiquetaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtiquetaDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents BuscarEtiquetas As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Diseno_Etiquetas As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EAN_13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ToolStripPrincipal As CapaUtil.TellaNoToolStrip
    Friend WithEvents HistoricoButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UsarImporteUnitarioEnTotalCheckBox As System.Windows.Forms.CheckBox
End Class
