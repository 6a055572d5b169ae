<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AutoOrderForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.StockGroupBox = New System.Windows.Forms.GroupBox()
        Me.BuscarAlmacen = New CapaUtil.TellaNoBotonBuscador()
        Me.CAAlmacen = New CapaUtil.TellaNoLabelAsociado()
        Me.ComparisonWarehouseLabel = New System.Windows.Forms.Label()
        Me.Almacen = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ModifyCheck = New CapaUtil.TellaNoEditorCheck()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.MinMaxOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.EndFamilySearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.EndFamilyName = New CapaUtil.TellaNoLabelAsociado()
        Me.EndFamilyNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StartFamilySearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.StartFamilyName = New CapaUtil.TellaNoLabelAsociado()
        Me.StartFamilyNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.EndDeptSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.EndDeptName = New CapaUtil.TellaNoLabelAsociado()
        Me.EndDeptNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StartDeptSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.StartDeptName = New CapaUtil.TellaNoLabelAsociado()
        Me.StartDeptNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TypeOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.StockGroupBox.SuspendLayout()
        CType(Me.Almacen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.MinMaxOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.EndFamilyNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartFamilyNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.EndDeptNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDeptNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 340)
        Me.PanelPie.Size = New System.Drawing.Size(961, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(961, 409)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.StockGroupBox)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.TypeOptionSet)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(934, 327)
        Me.GroupBox1.TabIndex = 93
        Me.GroupBox1.TabStop = False
        '
        'GroupBox7
        '
        Me.StockGroupBox.Controls.Add(Me.BuscarAlmacen)
        Me.StockGroupBox.Controls.Add(Me.CAAlmacen)
        Me.StockGroupBox.Controls.Add(Me.ComparisonWarehouseLabel)
        Me.StockGroupBox.Controls.Add(Me.Almacen)
        Me.StockGroupBox.Location = New System.Drawing.Point(19, 257)
        Me.StockGroupBox.Name = "GroupBox7"
        Me.StockGroupBox.Size = New System.Drawing.Size(897, 43)
        Me.StockGroupBox.TabIndex = 12
        Me.StockGroupBox.TabStop = False
        '
        'BuscarAlmacen
        '
        Me.BuscarAlmacen.CausesValidation = False
        Me.BuscarAlmacen.Cfg01_ControlEnlace = Nothing
        Me.BuscarAlmacen.Cfg02_TablaSQL = Nothing
        Me.BuscarAlmacen.Cfg03_ColumnasSQL = "*"
        Me.BuscarAlmacen.Cfg04_WhereSQL = ""
        Me.BuscarAlmacen.Cfg05_OrderBySQL = ""
        Me.BuscarAlmacen.Cfg06_Enlazado_A_Clave = False
        Me.BuscarAlmacen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarAlmacen.Location = New System.Drawing.Point(286, 17)
        Me.BuscarAlmacen.Name = "BuscarAlmacen"
        Me.BuscarAlmacen.Size = New System.Drawing.Size(30, 20)
        Me.BuscarAlmacen.TabIndex = 435
        Me.BuscarAlmacen.TabStop = False
        Me.BuscarAlmacen.Text = "..."
        Me.BuscarAlmacen.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarAlmacen.UseVisualStyleBackColor = True
        '
        'CAAlmacen
        '
        Me.CAAlmacen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAAlmacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAAlmacen.Cfg01_ControlEnlace = Nothing
        Me.CAAlmacen.cfg02_TablaLectura = Nothing
        Me.CAAlmacen.cfg03_ColumnaLectura = Nothing
        Me.CAAlmacen.cfg04_ColumnaMostrar = Nothing
        Me.CAAlmacen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CAAlmacen.Location = New System.Drawing.Point(322, 16)
        Me.CAAlmacen.Name = "CAAlmacen"
        Me.CAAlmacen.Size = New System.Drawing.Size(306, 20)
        Me.CAAlmacen.TabIndex = 434
        Me.CAAlmacen.UseMnemonic = False
        '
        'Label6
        '
        Me.ComparisonWarehouseLabel.AutoSize = True
        Me.ComparisonWarehouseLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComparisonWarehouseLabel.Location = New System.Drawing.Point(16, 19)
        Me.ComparisonWarehouseLabel.Name = "Label6"
        Me.ComparisonWarehouseLabel.Size = New System.Drawing.Size(153, 15)
        Me.ComparisonWarehouseLabel.TabIndex = 432
        Me.ComparisonWarehouseLabel.Text = "Almacén de Comparación"
        '
        'Almacen
        '
        Me.Almacen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Almacen.Location = New System.Drawing.Point(203, 16)
        Me.Almacen.Name = "Almacen"
        Me.Almacen.Size = New System.Drawing.Size(77, 22)
        Me.Almacen.TabIndex = 433
        Me.Almacen.Value = Nothing
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ModifyCheck)
        Me.GroupBox6.Location = New System.Drawing.Point(483, 174)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(438, 81)
        Me.GroupBox6.TabIndex = 11
        Me.GroupBox6.TabStop = False
        '
        'chkModificar
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.ModifyCheck.Appearance = Appearance2
        Me.ModifyCheck.BackColor = System.Drawing.Color.Transparent
        Me.ModifyCheck.BitAsociado = 0
        Me.ModifyCheck.BloquearEdicion = False
        Me.ModifyCheck.Location = New System.Drawing.Point(23, 32)
        Me.ModifyCheck.Name = "chkModificar"
        Me.ModifyCheck.Size = New System.Drawing.Size(359, 20)
        Me.ModifyCheck.TabIndex = 0
        Me.ModifyCheck.Text = "Modificar las Uds. ya existentes en pantalla"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.MinMaxOptionSet)
        Me.GroupBox5.Location = New System.Drawing.Point(18, 174)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(447, 81)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        '
        'TipoMaxMin
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.MinMaxOptionSet.Appearance = Appearance9
        Me.MinMaxOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.MinMaxOptionSet.BloquearEdicion = False
        Me.MinMaxOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MinMaxOptionSet.ItemAppearance = Appearance1
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.ItalicAsString = "False"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance3
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Pedido a Mínimos"
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        ValueListItem3.Appearance = Appearance4
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Pedido a Máximos"
        Me.MinMaxOptionSet.Items.Add(ValueListItem1)
        Me.MinMaxOptionSet.Items.Add(ValueListItem3)
        Me.MinMaxOptionSet.ItemSpacingVertical = 10
        Me.MinMaxOptionSet.Location = New System.Drawing.Point(20, 19)
        Me.MinMaxOptionSet.Name = "TipoMaxMin"
        Me.MinMaxOptionSet.Size = New System.Drawing.Size(391, 56)
        Me.MinMaxOptionSet.TabIndex = 13
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.EndFamilySearchButton)
        Me.GroupBox4.Controls.Add(Me.EndFamilyName)
        Me.GroupBox4.Controls.Add(Me.EndFamilyNumeric)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.StartFamilySearchButton)
        Me.GroupBox4.Controls.Add(Me.StartFamilyName)
        Me.GroupBox4.Controls.Add(Me.StartFamilyNumeric)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(483, 65)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(438, 107)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        '
        'BuscarFam2
        '
        Me.EndFamilySearchButton.CausesValidation = False
        Me.EndFamilySearchButton.Cfg01_ControlEnlace = Nothing
        Me.EndFamilySearchButton.Cfg02_TablaSQL = Nothing
        Me.EndFamilySearchButton.Cfg03_ColumnasSQL = "*"
        Me.EndFamilySearchButton.Cfg04_WhereSQL = ""
        Me.EndFamilySearchButton.Cfg05_OrderBySQL = ""
        Me.EndFamilySearchButton.Cfg06_Enlazado_A_Clave = False
        Me.EndFamilySearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndFamilySearchButton.Location = New System.Drawing.Point(161, 66)
        Me.EndFamilySearchButton.Name = "BuscarFam2"
        Me.EndFamilySearchButton.Size = New System.Drawing.Size(30, 20)
        Me.EndFamilySearchButton.TabIndex = 435
        Me.EndFamilySearchButton.TabStop = False
        Me.EndFamilySearchButton.Text = "..."
        Me.EndFamilySearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EndFamilySearchButton.UseVisualStyleBackColor = True
        '
        'CAFam2
        '
        Me.EndFamilyName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndFamilyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndFamilyName.Cfg01_ControlEnlace = Nothing
        Me.EndFamilyName.cfg02_TablaLectura = Nothing
        Me.EndFamilyName.cfg03_ColumnaLectura = Nothing
        Me.EndFamilyName.cfg04_ColumnaMostrar = Nothing
        Me.EndFamilyName.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndFamilyName.Location = New System.Drawing.Point(197, 65)
        Me.EndFamilyName.Name = "CAFam2"
        Me.EndFamilyName.Size = New System.Drawing.Size(230, 20)
        Me.EndFamilyName.TabIndex = 434
        Me.EndFamilyName.UseMnemonic = False
        '
        'Fam2
        '
        Me.EndFamilyNumeric.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndFamilyNumeric.Location = New System.Drawing.Point(78, 65)
        Me.EndFamilyNumeric.Name = "Fam2"
        Me.EndFamilyNumeric.Size = New System.Drawing.Size(77, 22)
        Me.EndFamilyNumeric.TabIndex = 433
        Me.EndFamilyNumeric.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 15)
        Me.Label5.TabIndex = 432
        Me.Label5.Text = "Fam. Fin."
        '
        'BuscarFam1
        '
        Me.StartFamilySearchButton.CausesValidation = False
        Me.StartFamilySearchButton.Cfg01_ControlEnlace = Nothing
        Me.StartFamilySearchButton.Cfg02_TablaSQL = Nothing
        Me.StartFamilySearchButton.Cfg03_ColumnasSQL = "*"
        Me.StartFamilySearchButton.Cfg04_WhereSQL = ""
        Me.StartFamilySearchButton.Cfg05_OrderBySQL = ""
        Me.StartFamilySearchButton.Cfg06_Enlazado_A_Clave = False
        Me.StartFamilySearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartFamilySearchButton.Location = New System.Drawing.Point(161, 29)
        Me.StartFamilySearchButton.Name = "BuscarFam1"
        Me.StartFamilySearchButton.Size = New System.Drawing.Size(30, 20)
        Me.StartFamilySearchButton.TabIndex = 431
        Me.StartFamilySearchButton.TabStop = False
        Me.StartFamilySearchButton.Text = "..."
        Me.StartFamilySearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StartFamilySearchButton.UseVisualStyleBackColor = True
        '
        'CAFam1
        '
        Me.StartFamilyName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartFamilyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartFamilyName.Cfg01_ControlEnlace = Nothing
        Me.StartFamilyName.cfg02_TablaLectura = Nothing
        Me.StartFamilyName.cfg03_ColumnaLectura = Nothing
        Me.StartFamilyName.cfg04_ColumnaMostrar = Nothing
        Me.StartFamilyName.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StartFamilyName.Location = New System.Drawing.Point(197, 28)
        Me.StartFamilyName.Name = "CAFam1"
        Me.StartFamilyName.Size = New System.Drawing.Size(230, 20)
        Me.StartFamilyName.TabIndex = 430
        Me.StartFamilyName.UseMnemonic = False
        '
        'Fam1
        '
        Me.StartFamilyNumeric.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StartFamilyNumeric.Location = New System.Drawing.Point(78, 28)
        Me.StartFamilyNumeric.Name = "Fam1"
        Me.StartFamilyNumeric.Size = New System.Drawing.Size(77, 22)
        Me.StartFamilyNumeric.TabIndex = 429
        Me.StartFamilyNumeric.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 15)
        Me.Label4.TabIndex = 428
        Me.Label4.Text = "Fam. Ini."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.EndDeptSearchButton)
        Me.GroupBox3.Controls.Add(Me.EndDeptName)
        Me.GroupBox3.Controls.Add(Me.EndDeptNumeric)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.StartDeptSearchButton)
        Me.GroupBox3.Controls.Add(Me.StartDeptName)
        Me.GroupBox3.Controls.Add(Me.StartDeptNumeric)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(19, 63)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(446, 109)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        '
        'BuscarDepto2
        '
        Me.EndDeptSearchButton.CausesValidation = False
        Me.EndDeptSearchButton.Cfg01_ControlEnlace = Nothing
        Me.EndDeptSearchButton.Cfg02_TablaSQL = Nothing
        Me.EndDeptSearchButton.Cfg03_ColumnasSQL = "*"
        Me.EndDeptSearchButton.Cfg04_WhereSQL = ""
        Me.EndDeptSearchButton.Cfg05_OrderBySQL = ""
        Me.EndDeptSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.EndDeptSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDeptSearchButton.Location = New System.Drawing.Point(167, 64)
        Me.EndDeptSearchButton.Name = "BuscarDepto2"
        Me.EndDeptSearchButton.Size = New System.Drawing.Size(30, 20)
        Me.EndDeptSearchButton.TabIndex = 431
        Me.EndDeptSearchButton.TabStop = False
        Me.EndDeptSearchButton.Text = "..."
        Me.EndDeptSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EndDeptSearchButton.UseVisualStyleBackColor = True
        '
        'CADepto2
        '
        Me.EndDeptName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDeptName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDeptName.Cfg01_ControlEnlace = Nothing
        Me.EndDeptName.cfg02_TablaLectura = Nothing
        Me.EndDeptName.cfg03_ColumnaLectura = Nothing
        Me.EndDeptName.cfg04_ColumnaMostrar = Nothing
        Me.EndDeptName.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndDeptName.Location = New System.Drawing.Point(203, 63)
        Me.EndDeptName.Name = "CADepto2"
        Me.EndDeptName.Size = New System.Drawing.Size(230, 20)
        Me.EndDeptName.TabIndex = 430
        Me.EndDeptName.UseMnemonic = False
        '
        'Depto2
        '
        Me.EndDeptNumeric.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndDeptNumeric.Location = New System.Drawing.Point(84, 63)
        Me.EndDeptNumeric.Name = "Depto2"
        Me.EndDeptNumeric.Size = New System.Drawing.Size(77, 22)
        Me.EndDeptNumeric.TabIndex = 429
        Me.EndDeptNumeric.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 15)
        Me.Label3.TabIndex = 428
        Me.Label3.Text = "Depto. Fin."
        '
        'BuscarDepto1
        '
        Me.StartDeptSearchButton.CausesValidation = False
        Me.StartDeptSearchButton.Cfg01_ControlEnlace = Nothing
        Me.StartDeptSearchButton.Cfg02_TablaSQL = Nothing
        Me.StartDeptSearchButton.Cfg03_ColumnasSQL = "*"
        Me.StartDeptSearchButton.Cfg04_WhereSQL = ""
        Me.StartDeptSearchButton.Cfg05_OrderBySQL = ""
        Me.StartDeptSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.StartDeptSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDeptSearchButton.Location = New System.Drawing.Point(167, 28)
        Me.StartDeptSearchButton.Name = "BuscarDepto1"
        Me.StartDeptSearchButton.Size = New System.Drawing.Size(30, 20)
        Me.StartDeptSearchButton.TabIndex = 427
        Me.StartDeptSearchButton.TabStop = False
        Me.StartDeptSearchButton.Text = "..."
        Me.StartDeptSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StartDeptSearchButton.UseVisualStyleBackColor = True
        '
        'CADepto1
        '
        Me.StartDeptName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDeptName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDeptName.Cfg01_ControlEnlace = Nothing
        Me.StartDeptName.cfg02_TablaLectura = Nothing
        Me.StartDeptName.cfg03_ColumnaLectura = Nothing
        Me.StartDeptName.cfg04_ColumnaMostrar = Nothing
        Me.StartDeptName.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StartDeptName.Location = New System.Drawing.Point(203, 27)
        Me.StartDeptName.Name = "CADepto1"
        Me.StartDeptName.Size = New System.Drawing.Size(230, 20)
        Me.StartDeptName.TabIndex = 426
        Me.StartDeptName.UseMnemonic = False
        '
        'Depto1
        '
        Me.StartDeptNumeric.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StartDeptNumeric.Location = New System.Drawing.Point(84, 27)
        Me.StartDeptNumeric.Name = "Depto1"
        Me.StartDeptNumeric.Size = New System.Drawing.Size(77, 22)
        Me.StartDeptNumeric.TabIndex = 425
        Me.StartDeptNumeric.Value = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Depto. Ini."
        '
        'Tipo
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TypeOptionSet.Appearance = Appearance5
        Me.TypeOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.TypeOptionSet.BloquearEdicion = False
        Me.TypeOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TypeOptionSet.ItemAppearance = Appearance6
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.ItalicAsString = "False"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance7
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Departamentos"
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        ValueListItem4.Appearance = Appearance8
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Familias"
        Me.TypeOptionSet.Items.Add(ValueListItem2)
        Me.TypeOptionSet.Items.Add(ValueListItem4)
        Me.TypeOptionSet.ItemSpacingHorizontal = 355
        Me.TypeOptionSet.ItemSpacingVertical = 10
        Me.TypeOptionSet.Location = New System.Drawing.Point(18, 25)
        Me.TypeOptionSet.Name = "Tipo"
        Me.TypeOptionSet.Size = New System.Drawing.Size(897, 23)
        Me.TypeOptionSet.TabIndex = 7
        '
        'btnCancelar
        '
        Me.CancelButton.Appearance = Appearance10
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(34, 12)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance10
        Me.CancelButton.Size = New System.Drawing.Size(154, 42)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'btnAceptar
        '
        Me.AcceptButton.Appearance = Appearance11
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(770, 12)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance11
        Me.AcceptButton.Size = New System.Drawing.Size(154, 42)
        Me.AcceptButton.TabIndex = 0
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(947, 331)
        Me.Panel1.TabIndex = 94
        '
        'FormPedidosCentralPedidoAuto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(961, 409)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormPedidosCentralPedidoAuto"
        Me.Text = "GENERAR PEDIDO AUTOMÁTICO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.StockGroupBox.ResumeLayout(False)
        Me.StockGroupBox.PerformLayout()
        CType(Me.Almacen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.MinMaxOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.EndFamilyNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartFamilyNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.EndDeptNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDeptNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TypeOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents StartDeptSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents StartDeptName As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents StartDeptNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents StockGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents MinMaxOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents EndFamilySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents EndFamilyName As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EndFamilyNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents StartFamilySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents StartFamilyName As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents StartFamilyNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EndDeptSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents EndDeptName As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EndDeptNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BuscarAlmacen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CAAlmacen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ComparisonWarehouseLabel As System.Windows.Forms.Label
    Friend WithEvents Almacen As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ModifyCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
