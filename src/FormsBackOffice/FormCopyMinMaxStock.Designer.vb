<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCopyMinMaxStock
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.AlmacenFinEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AlmacenFinBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.AlmacenFinLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ArticuloFinEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ArticuloFinBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.ArticuloFinLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.LabelAArticulo = New System.Windows.Forms.Label()
        Me.ArticuloIniEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ArticuloIniBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.ArticuloIniLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.LabelDeArticulo = New System.Windows.Forms.Label()
        Me.SubfamiliaFinEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.SubfamiliaFinBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.SubfamiliaFinLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SubfamiliaIniEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.SubfamiliaIniBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.SubfamiliaIniLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FamiliaFinEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FamiliaFinBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.FamiliaFinLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FamiliaIniEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AlmacenIniEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FamiliaIniBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.AlmacenIniBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.FamiliaIniLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AlmacenIniLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CopyButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ProcessingLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.AlmacenFinEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticuloFinEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticuloIniEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamiliaFinEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamiliaIniEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamiliaFinEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamiliaIniEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlmacenIniEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.CopyButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 167)
        Me.PanelPie.Size = New System.Drawing.Size(966, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ProcessingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(966, 236)
        Me.PanelPpal.Controls.SetChildIndex(Me.ProcessingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'AlmacenFinEditor
        '
        Me.AlmacenFinEditor.Location = New System.Drawing.Point(623, 10)
        Me.AlmacenFinEditor.Name = "enAlmaFin"
        Me.AlmacenFinEditor.Size = New System.Drawing.Size(43, 22)
        Me.AlmacenFinEditor.TabIndex = 429
        Me.AlmacenFinEditor.Value = Nothing
        '
        'AlmacenFinBuscar
        '
        Me.AlmacenFinBuscar.CausesValidation = False
        Me.AlmacenFinBuscar.Cfg01_ControlEnlace = Nothing
        Me.AlmacenFinBuscar.Cfg02_TablaSQL = Nothing
        Me.AlmacenFinBuscar.Cfg03_ColumnasSQL = "*"
        Me.AlmacenFinBuscar.Cfg04_WhereSQL = ""
        Me.AlmacenFinBuscar.Cfg05_OrderBySQL = ""
        Me.AlmacenFinBuscar.Cfg06_Enlazado_A_Clave = False
        Me.AlmacenFinBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenFinBuscar.Location = New System.Drawing.Point(672, 10)
        Me.AlmacenFinBuscar.Name = "AlmaFinBuscar"
        Me.AlmacenFinBuscar.Size = New System.Drawing.Size(25, 22)
        Me.AlmacenFinBuscar.TabIndex = 431
        Me.AlmacenFinBuscar.TabStop = False
        Me.AlmacenFinBuscar.Text = "..."
        Me.AlmacenFinBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlmacenFinBuscar.UseVisualStyleBackColor = True
        '
        'AlmacenFinLabel
        '
        Me.AlmacenFinLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AlmacenFinLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AlmacenFinLabel.Cfg01_ControlEnlace = Nothing
        Me.AlmacenFinLabel.cfg02_TablaLectura = Nothing
        Me.AlmacenFinLabel.cfg03_ColumnaLectura = Nothing
        Me.AlmacenFinLabel.cfg04_ColumnaMostrar = Nothing
        Me.AlmacenFinLabel.Location = New System.Drawing.Point(703, 10)
        Me.AlmacenFinLabel.Name = "CAAlmaFin"
        Me.AlmacenFinLabel.Size = New System.Drawing.Size(233, 22)
        Me.AlmacenFinLabel.TabIndex = 430
        Me.AlmacenFinLabel.UseMnemonic = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(476, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 15)
        Me.Label8.TabIndex = 428
        Me.Label8.Text = "Almacén de Destino"
        '
        'ArticuloFinEditor
        '
        Me.ArticuloFinEditor.Location = New System.Drawing.Point(567, 92)
        Me.ArticuloFinEditor.Name = "enArtFin"
        Me.ArticuloFinEditor.Size = New System.Drawing.Size(99, 22)
        Me.ArticuloFinEditor.TabIndex = 6
        Me.ArticuloFinEditor.Value = Nothing
        '
        'ArticuloFinBuscar
        '
        Me.ArticuloFinBuscar.CausesValidation = False
        Me.ArticuloFinBuscar.Cfg01_ControlEnlace = Nothing
        Me.ArticuloFinBuscar.Cfg02_TablaSQL = Nothing
        Me.ArticuloFinBuscar.Cfg03_ColumnasSQL = "*"
        Me.ArticuloFinBuscar.Cfg04_WhereSQL = ""
        Me.ArticuloFinBuscar.Cfg05_OrderBySQL = ""
        Me.ArticuloFinBuscar.Cfg06_Enlazado_A_Clave = False
        Me.ArticuloFinBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticuloFinBuscar.Location = New System.Drawing.Point(672, 92)
        Me.ArticuloFinBuscar.Name = "ArtFinBuscar"
        Me.ArticuloFinBuscar.Size = New System.Drawing.Size(25, 22)
        Me.ArticuloFinBuscar.TabIndex = 427
        Me.ArticuloFinBuscar.TabStop = False
        Me.ArticuloFinBuscar.Text = "..."
        Me.ArticuloFinBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticuloFinBuscar.UseVisualStyleBackColor = True
        '
        'ArticuloFinLabel
        '
        Me.ArticuloFinLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticuloFinLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticuloFinLabel.Cfg01_ControlEnlace = Nothing
        Me.ArticuloFinLabel.cfg02_TablaLectura = Nothing
        Me.ArticuloFinLabel.cfg03_ColumnaLectura = Nothing
        Me.ArticuloFinLabel.cfg04_ColumnaMostrar = Nothing
        Me.ArticuloFinLabel.Location = New System.Drawing.Point(703, 92)
        Me.ArticuloFinLabel.Name = "CAArtFin"
        Me.ArticuloFinLabel.Size = New System.Drawing.Size(233, 22)
        Me.ArticuloFinLabel.TabIndex = 426
        Me.ArticuloFinLabel.UseMnemonic = False
        '
        'LabelAArticulo
        '
        Me.LabelAArticulo.AutoSize = True
        Me.LabelAArticulo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAArticulo.Location = New System.Drawing.Point(474, 96)
        Me.LabelAArticulo.Name = "Label6"
        Me.LabelAArticulo.Size = New System.Drawing.Size(62, 15)
        Me.LabelAArticulo.TabIndex = 425
        Me.LabelAArticulo.Text = "A Artículo"
        '
        'ArticuloIniEditor
        '
        Me.ArticuloIniEditor.Location = New System.Drawing.Point(99, 92)
        Me.ArticuloIniEditor.Name = "enArtIni"
        Me.ArticuloIniEditor.Size = New System.Drawing.Size(99, 22)
        Me.ArticuloIniEditor.TabIndex = 5
        Me.ArticuloIniEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ArticuloIniBuscar
        '
        Me.ArticuloIniBuscar.CausesValidation = False
        Me.ArticuloIniBuscar.Cfg01_ControlEnlace = Nothing
        Me.ArticuloIniBuscar.Cfg02_TablaSQL = Nothing
        Me.ArticuloIniBuscar.Cfg03_ColumnasSQL = "*"
        Me.ArticuloIniBuscar.Cfg04_WhereSQL = ""
        Me.ArticuloIniBuscar.Cfg05_OrderBySQL = ""
        Me.ArticuloIniBuscar.Cfg06_Enlazado_A_Clave = False
        Me.ArticuloIniBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticuloIniBuscar.Location = New System.Drawing.Point(204, 92)
        Me.ArticuloIniBuscar.Name = "ArtIniBuscar"
        Me.ArticuloIniBuscar.Size = New System.Drawing.Size(25, 22)
        Me.ArticuloIniBuscar.TabIndex = 423
        Me.ArticuloIniBuscar.TabStop = False
        Me.ArticuloIniBuscar.Text = "..."
        Me.ArticuloIniBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticuloIniBuscar.UseVisualStyleBackColor = True
        '
        'ArticuloIniLabel
        '
        Me.ArticuloIniLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticuloIniLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticuloIniLabel.Cfg01_ControlEnlace = Nothing
        Me.ArticuloIniLabel.cfg02_TablaLectura = Nothing
        Me.ArticuloIniLabel.cfg03_ColumnaLectura = Nothing
        Me.ArticuloIniLabel.cfg04_ColumnaMostrar = Nothing
        Me.ArticuloIniLabel.Location = New System.Drawing.Point(235, 92)
        Me.ArticuloIniLabel.Name = "CAArtIni"
        Me.ArticuloIniLabel.Size = New System.Drawing.Size(233, 22)
        Me.ArticuloIniLabel.TabIndex = 422
        Me.ArticuloIniLabel.UseMnemonic = False
        '
        'LabelDeArticulo
        '
        Me.LabelDeArticulo.AutoSize = True
        Me.LabelDeArticulo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeArticulo.Location = New System.Drawing.Point(15, 96)
        Me.LabelDeArticulo.Name = "Label7"
        Me.LabelDeArticulo.Size = New System.Drawing.Size(69, 15)
        Me.LabelDeArticulo.TabIndex = 421
        Me.LabelDeArticulo.Text = "De Artículo"
        '
        'SubfamiliaFinEditor
        '
        Me.SubfamiliaFinEditor.Location = New System.Drawing.Point(623, 65)
        Me.SubfamiliaFinEditor.Name = "enSubfamFin"
        Me.SubfamiliaFinEditor.Size = New System.Drawing.Size(43, 22)
        Me.SubfamiliaFinEditor.TabIndex = 4
        Me.SubfamiliaFinEditor.Value = Nothing
        '
        'SubfamiliaFinBuscar
        '
        Me.SubfamiliaFinBuscar.CausesValidation = False
        Me.SubfamiliaFinBuscar.Cfg01_ControlEnlace = Nothing
        Me.SubfamiliaFinBuscar.Cfg02_TablaSQL = Nothing
        Me.SubfamiliaFinBuscar.Cfg03_ColumnasSQL = "*"
        Me.SubfamiliaFinBuscar.Cfg04_WhereSQL = ""
        Me.SubfamiliaFinBuscar.Cfg05_OrderBySQL = ""
        Me.SubfamiliaFinBuscar.Cfg06_Enlazado_A_Clave = False
        Me.SubfamiliaFinBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamiliaFinBuscar.Location = New System.Drawing.Point(672, 65)
        Me.SubfamiliaFinBuscar.Name = "SubfamFinBuscar"
        Me.SubfamiliaFinBuscar.Size = New System.Drawing.Size(25, 22)
        Me.SubfamiliaFinBuscar.TabIndex = 419
        Me.SubfamiliaFinBuscar.TabStop = False
        Me.SubfamiliaFinBuscar.Text = "..."
        Me.SubfamiliaFinBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamiliaFinBuscar.UseVisualStyleBackColor = True
        '
        'SubfamiliaFinLabel
        '
        Me.SubfamiliaFinLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamiliaFinLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamiliaFinLabel.Cfg01_ControlEnlace = Nothing
        Me.SubfamiliaFinLabel.cfg02_TablaLectura = Nothing
        Me.SubfamiliaFinLabel.cfg03_ColumnaLectura = Nothing
        Me.SubfamiliaFinLabel.cfg04_ColumnaMostrar = Nothing
        Me.SubfamiliaFinLabel.Location = New System.Drawing.Point(703, 65)
        Me.SubfamiliaFinLabel.Name = "CASubfamFin"
        Me.SubfamiliaFinLabel.Size = New System.Drawing.Size(233, 22)
        Me.SubfamiliaFinLabel.TabIndex = 418
        Me.SubfamiliaFinLabel.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(474, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 15)
        Me.Label3.TabIndex = 417
        Me.Label3.Text = "A Subfamilia"
        '
        'SubfamiliaIniEditor
        '
        Me.SubfamiliaIniEditor.Location = New System.Drawing.Point(155, 65)
        Me.SubfamiliaIniEditor.Name = "enSubfamIni"
        Me.SubfamiliaIniEditor.Size = New System.Drawing.Size(43, 22)
        Me.SubfamiliaIniEditor.TabIndex = 3
        Me.SubfamiliaIniEditor.Value = Nothing
        '
        'SubfamiliaIniBuscar
        '
        Me.SubfamiliaIniBuscar.CausesValidation = False
        Me.SubfamiliaIniBuscar.Cfg01_ControlEnlace = Nothing
        Me.SubfamiliaIniBuscar.Cfg02_TablaSQL = Nothing
        Me.SubfamiliaIniBuscar.Cfg03_ColumnasSQL = "*"
        Me.SubfamiliaIniBuscar.Cfg04_WhereSQL = ""
        Me.SubfamiliaIniBuscar.Cfg05_OrderBySQL = ""
        Me.SubfamiliaIniBuscar.Cfg06_Enlazado_A_Clave = False
        Me.SubfamiliaIniBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamiliaIniBuscar.Location = New System.Drawing.Point(204, 65)
        Me.SubfamiliaIniBuscar.Name = "SubfamIniBuscar"
        Me.SubfamiliaIniBuscar.Size = New System.Drawing.Size(25, 22)
        Me.SubfamiliaIniBuscar.TabIndex = 415
        Me.SubfamiliaIniBuscar.TabStop = False
        Me.SubfamiliaIniBuscar.Text = "..."
        Me.SubfamiliaIniBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamiliaIniBuscar.UseVisualStyleBackColor = True
        '
        'SubfamiliaIniLabel
        '
        Me.SubfamiliaIniLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamiliaIniLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamiliaIniLabel.Cfg01_ControlEnlace = Nothing
        Me.SubfamiliaIniLabel.cfg02_TablaLectura = Nothing
        Me.SubfamiliaIniLabel.cfg03_ColumnaLectura = Nothing
        Me.SubfamiliaIniLabel.cfg04_ColumnaMostrar = Nothing
        Me.SubfamiliaIniLabel.Location = New System.Drawing.Point(235, 65)
        Me.SubfamiliaIniLabel.Name = "CASubfamIni"
        Me.SubfamiliaIniLabel.Size = New System.Drawing.Size(233, 22)
        Me.SubfamiliaIniLabel.TabIndex = 414
        Me.SubfamiliaIniLabel.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 15)
        Me.Label5.TabIndex = 413
        Me.Label5.Text = "De Subfamilia"
        '
        'FamiliaFinEditor
        '
        Me.FamiliaFinEditor.Location = New System.Drawing.Point(623, 38)
        Me.FamiliaFinEditor.Name = "enFamFin"
        Me.FamiliaFinEditor.Size = New System.Drawing.Size(43, 22)
        Me.FamiliaFinEditor.TabIndex = 2
        Me.FamiliaFinEditor.Value = Nothing
        '
        'FamiliaFinBuscar
        '
        Me.FamiliaFinBuscar.CausesValidation = False
        Me.FamiliaFinBuscar.Cfg01_ControlEnlace = Nothing
        Me.FamiliaFinBuscar.Cfg02_TablaSQL = Nothing
        Me.FamiliaFinBuscar.Cfg03_ColumnasSQL = "*"
        Me.FamiliaFinBuscar.Cfg04_WhereSQL = ""
        Me.FamiliaFinBuscar.Cfg05_OrderBySQL = ""
        Me.FamiliaFinBuscar.Cfg06_Enlazado_A_Clave = False
        Me.FamiliaFinBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamiliaFinBuscar.Location = New System.Drawing.Point(672, 38)
        Me.FamiliaFinBuscar.Name = "FamFinBuscar"
        Me.FamiliaFinBuscar.Size = New System.Drawing.Size(25, 22)
        Me.FamiliaFinBuscar.TabIndex = 411
        Me.FamiliaFinBuscar.TabStop = False
        Me.FamiliaFinBuscar.Text = "..."
        Me.FamiliaFinBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamiliaFinBuscar.UseVisualStyleBackColor = True
        '
        'FamiliaFinLabel
        '
        Me.FamiliaFinLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamiliaFinLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamiliaFinLabel.Cfg01_ControlEnlace = Nothing
        Me.FamiliaFinLabel.cfg02_TablaLectura = Nothing
        Me.FamiliaFinLabel.cfg03_ColumnaLectura = Nothing
        Me.FamiliaFinLabel.cfg04_ColumnaMostrar = Nothing
        Me.FamiliaFinLabel.Location = New System.Drawing.Point(703, 38)
        Me.FamiliaFinLabel.Name = "CAFamFin"
        Me.FamiliaFinLabel.Size = New System.Drawing.Size(233, 22)
        Me.FamiliaFinLabel.TabIndex = 410
        Me.FamiliaFinLabel.UseMnemonic = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(474, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 15)
        Me.Label1.TabIndex = 409
        Me.Label1.Text = "A Familia"
        '
        'FamiliaIniEditor
        '
        Me.FamiliaIniEditor.Location = New System.Drawing.Point(155, 38)
        Me.FamiliaIniEditor.Name = "enFamIni"
        Me.FamiliaIniEditor.Size = New System.Drawing.Size(43, 22)
        Me.FamiliaIniEditor.TabIndex = 1
        Me.FamiliaIniEditor.Value = Nothing
        '
        'AlmacenIniEditor
        '
        Me.AlmacenIniEditor.Location = New System.Drawing.Point(155, 10)
        Me.AlmacenIniEditor.Name = "enAlmaIni"
        Me.AlmacenIniEditor.Size = New System.Drawing.Size(43, 22)
        Me.AlmacenIniEditor.TabIndex = 0
        Me.AlmacenIniEditor.Value = Nothing
        '
        'FamiliaIniBuscar
        '
        Me.FamiliaIniBuscar.CausesValidation = False
        Me.FamiliaIniBuscar.Cfg01_ControlEnlace = Nothing
        Me.FamiliaIniBuscar.Cfg02_TablaSQL = Nothing
        Me.FamiliaIniBuscar.Cfg03_ColumnasSQL = "*"
        Me.FamiliaIniBuscar.Cfg04_WhereSQL = ""
        Me.FamiliaIniBuscar.Cfg05_OrderBySQL = ""
        Me.FamiliaIniBuscar.Cfg06_Enlazado_A_Clave = False
        Me.FamiliaIniBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamiliaIniBuscar.Location = New System.Drawing.Point(204, 38)
        Me.FamiliaIniBuscar.Name = "FamIniBuscar"
        Me.FamiliaIniBuscar.Size = New System.Drawing.Size(25, 22)
        Me.FamiliaIniBuscar.TabIndex = 406
        Me.FamiliaIniBuscar.TabStop = False
        Me.FamiliaIniBuscar.Text = "..."
        Me.FamiliaIniBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamiliaIniBuscar.UseVisualStyleBackColor = True
        '
        'AlmacenIniBuscar
        '
        Me.AlmacenIniBuscar.CausesValidation = False
        Me.AlmacenIniBuscar.Cfg01_ControlEnlace = Nothing
        Me.AlmacenIniBuscar.Cfg02_TablaSQL = Nothing
        Me.AlmacenIniBuscar.Cfg03_ColumnasSQL = "*"
        Me.AlmacenIniBuscar.Cfg04_WhereSQL = ""
        Me.AlmacenIniBuscar.Cfg05_OrderBySQL = ""
        Me.AlmacenIniBuscar.Cfg06_Enlazado_A_Clave = False
        Me.AlmacenIniBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenIniBuscar.Location = New System.Drawing.Point(204, 10)
        Me.AlmacenIniBuscar.Name = "AlmaIniBuscar"
        Me.AlmacenIniBuscar.Size = New System.Drawing.Size(25, 22)
        Me.AlmacenIniBuscar.TabIndex = 405
        Me.AlmacenIniBuscar.TabStop = False
        Me.AlmacenIniBuscar.Text = "..."
        Me.AlmacenIniBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlmacenIniBuscar.UseVisualStyleBackColor = True
        '
        'FamiliaIniLabel
        '
        Me.FamiliaIniLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamiliaIniLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamiliaIniLabel.Cfg01_ControlEnlace = Nothing
        Me.FamiliaIniLabel.cfg02_TablaLectura = Nothing
        Me.FamiliaIniLabel.cfg03_ColumnaLectura = Nothing
        Me.FamiliaIniLabel.cfg04_ColumnaMostrar = Nothing
        Me.FamiliaIniLabel.Location = New System.Drawing.Point(235, 38)
        Me.FamiliaIniLabel.Name = "CAFamIni"
        Me.FamiliaIniLabel.Size = New System.Drawing.Size(233, 22)
        Me.FamiliaIniLabel.TabIndex = 402
        Me.FamiliaIniLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 15)
        Me.Label4.TabIndex = 399
        Me.Label4.Text = "De Familia"
        '
        'AlmacenIniLabel
        '
        Me.AlmacenIniLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AlmacenIniLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AlmacenIniLabel.Cfg01_ControlEnlace = Nothing
        Me.AlmacenIniLabel.cfg02_TablaLectura = Nothing
        Me.AlmacenIniLabel.cfg03_ColumnaLectura = Nothing
        Me.AlmacenIniLabel.cfg04_ColumnaMostrar = Nothing
        Me.AlmacenIniLabel.Location = New System.Drawing.Point(235, 10)
        Me.AlmacenIniLabel.Name = "CAAlmaIni"
        Me.AlmacenIniLabel.Size = New System.Drawing.Size(233, 22)
        Me.AlmacenIniLabel.TabIndex = 396
        Me.AlmacenIniLabel.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Almacén de Origen"
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance1
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(397, 15)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance1
        Me.HelpButton.Size = New System.Drawing.Size(175, 35)
        Me.HelpButton.TabIndex = 5
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'CopyButton
        '
        Me.CopyButton.Appearance = Appearance2
        Me.CopyButton.BackColor = System.Drawing.Color.Transparent
        Me.CopyButton.ConHover = True
        Me.CopyButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CopyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.CopyButton.Image = Nothing
        Me.CopyButton.Location = New System.Drawing.Point(766, 15)
        Me.CopyButton.Name = "btnActualizar"
        Me.CopyButton.PressedAppearance = Appearance2
        Me.CopyButton.Size = New System.Drawing.Size(175, 35)
        Me.CopyButton.TabIndex = 2
        Me.CopyButton.Text = "Copiar"
        Me.CopyButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CopyButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(28, 15)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(175, 35)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ProcessingLabel
        '
        Me.ProcessingLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ProcessingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProcessingLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessingLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProcessingLabel.Location = New System.Drawing.Point(6, 137)
        Me.ProcessingLabel.Name = "Label9"
        Me.ProcessingLabel.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.ProcessingLabel.Size = New System.Drawing.Size(957, 26)
        Me.ProcessingLabel.TabIndex = 69
        Me.ProcessingLabel.Text = "PROCESANDO DATOS..."
        Me.ProcessingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProcessingLabel.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.AlmacenFinEditor)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.AlmacenFinBuscar)
        Me.Panel1.Controls.Add(Me.AlmacenIniLabel)
        Me.Panel1.Controls.Add(Me.AlmacenFinLabel)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.FamiliaIniLabel)
        Me.Panel1.Controls.Add(Me.ArticuloFinEditor)
        Me.Panel1.Controls.Add(Me.AlmacenIniBuscar)
        Me.Panel1.Controls.Add(Me.ArticuloFinBuscar)
        Me.Panel1.Controls.Add(Me.FamiliaIniBuscar)
        Me.Panel1.Controls.Add(Me.ArticuloFinLabel)
        Me.Panel1.Controls.Add(Me.AlmacenIniEditor)
        Me.Panel1.Controls.Add(Me.LabelAArticulo)
        Me.Panel1.Controls.Add(Me.FamiliaIniEditor)
        Me.Panel1.Controls.Add(Me.ArticuloIniEditor)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ArticuloIniBuscar)
        Me.Panel1.Controls.Add(Me.FamiliaFinLabel)
        Me.Panel1.Controls.Add(Me.ArticuloIniLabel)
        Me.Panel1.Controls.Add(Me.FamiliaFinBuscar)
        Me.Panel1.Controls.Add(Me.LabelDeArticulo)
        Me.Panel1.Controls.Add(Me.FamiliaFinEditor)
        Me.Panel1.Controls.Add(Me.SubfamiliaFinEditor)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.SubfamiliaFinBuscar)
        Me.Panel1.Controls.Add(Me.SubfamiliaIniLabel)
        Me.Panel1.Controls.Add(Me.SubfamiliaFinLabel)
        Me.Panel1.Controls.Add(Me.SubfamiliaIniBuscar)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.SubfamiliaIniEditor)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(7, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(951, 125)
        Me.Panel1.TabIndex = 432
        '
        'FormCopyMinMaxStock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(966, 236)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormCopiarStockMinMax"
        Me.Text = "COPIA DE STOCK MÍNIMO Y MÁXIMO ENTRE ALMACENES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.AlmacenFinEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticuloFinEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticuloIniEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamiliaFinEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamiliaIniEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamiliaFinEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamiliaIniEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlmacenIniEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AlmacenFinEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AlmacenFinBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AlmacenFinLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ArticuloFinEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticuloFinBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticuloFinLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LabelAArticulo As System.Windows.Forms.Label
    Friend WithEvents ArticuloIniEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticuloIniBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticuloIniLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LabelDeArticulo As System.Windows.Forms.Label
    Friend WithEvents SubfamiliaFinEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SubfamiliaFinBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamiliaFinLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SubfamiliaIniEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SubfamiliaIniBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamiliaIniLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FamiliaFinEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FamiliaFinBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamiliaFinLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FamiliaIniEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AlmacenIniEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FamiliaIniBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AlmacenIniBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamiliaIniLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AlmacenIniLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CopyButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ProcessingLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
