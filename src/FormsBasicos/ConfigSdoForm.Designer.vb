<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigSdoForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.Colum_Busqueda_Clientes_SDO = New CapaUtil.TellaNoEditorCombo
        Me.SettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigSDO
        Me.SearchColumnLabel = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Clientes_TelMovilEnvio = New CapaUtil.TellaNoEditorCheck
        Me.Clientes_TelFijoEnvio = New CapaUtil.TellaNoEditorCheck
        Me.Clientes_PoblacionEnvio = New CapaUtil.TellaNoEditorCheck
        Me.Clientes_CPEnvio = New CapaUtil.TellaNoEditorCheck
        Me.Clientes_NumeroEnvio = New CapaUtil.TellaNoEditorCheck
        Me.Clientes_DireccionEnvio = New CapaUtil.TellaNoEditorCheck
        Me.Clientes_TelMovil = New CapaUtil.TellaNoEditorCheck
        Me.Clientes_TelFijo = New CapaUtil.TellaNoEditorCheck
        Me.Clientes_Poblacion = New CapaUtil.TellaNoEditorCheck
        Me.Clientes_CP = New CapaUtil.TellaNoEditorCheck
        Me.Clientes_Numero = New CapaUtil.TellaNoEditorCheck
        Me.Clientes_Direccion = New CapaUtil.TellaNoEditorCheck
        Me.Clientes_Nombre = New CapaUtil.TellaNoEditorCheck
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Comandas_HoraInicio = New CapaUtil.TellaNoEditorCheck
        Me.Comandas_TelMovil = New CapaUtil.TellaNoEditorCheck
        Me.Comandas_TelFijo = New CapaUtil.TellaNoEditorCheck
        Me.Comandas_Zona = New CapaUtil.TellaNoEditorCheck
        Me.Comandas_Direccion = New CapaUtil.TellaNoEditorCheck
        Me.Comandas_Nombre = New CapaUtil.TellaNoEditorCheck
        Me.SearchTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        CType(Me.Colum_Busqueda_Clientes_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SearchTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SearchTabs.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Codigo)
        Me.PanelPpal.Controls.Add(Me.SearchTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(697, 455)
        Me.PanelPpal.Controls.SetChildIndex(Me.SearchTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Codigo, 0)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox37)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(680, 374)
        '
        'GroupBox37
        '
        Me.GroupBox37.BackColor = System.Drawing.Color.White
        Me.GroupBox37.Controls.Add(Me.Colum_Busqueda_Clientes_SDO)
        Me.GroupBox37.Controls.Add(Me.SearchColumnLabel)
        Me.GroupBox37.Location = New System.Drawing.Point(7, 275)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(666, 93)
        Me.GroupBox37.TabIndex = 13
        Me.GroupBox37.TabStop = False
        '
        'Colum_Busqueda_Clientes_SDO
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.Colum_Busqueda_Clientes_SDO.Appearance = Appearance1
        Me.Colum_Busqueda_Clientes_SDO.BackColor = System.Drawing.Color.White
        Me.Colum_Busqueda_Clientes_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "Colum_Busqueda_Clientes_SDO", True))
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Nombre"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Dirección"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Número"
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Código Postal"
        ValueListItem5.DataValue = 5
        ValueListItem5.DisplayText = "Población"
        ValueListItem6.DataValue = 6
        ValueListItem6.DisplayText = "Teléfono Fijo / Móvil"
        ValueListItem7.DataValue = 7
        ValueListItem7.DisplayText = "Dirección Envío"
        ValueListItem8.DataValue = 8
        ValueListItem8.DisplayText = "Número Envío"
        ValueListItem9.DataValue = 9
        ValueListItem9.DisplayText = "Código Postal Envío"
        ValueListItem10.DataValue = 10
        ValueListItem10.DisplayText = "Población Envío"
        ValueListItem11.DataValue = 11
        ValueListItem11.DisplayText = "Teléfono Fijo Envío"
        ValueListItem12.DataValue = 12
        ValueListItem12.DisplayText = "Teléfono Móvil Envío"
        Me.Colum_Busqueda_Clientes_SDO.Items.Add(ValueListItem1)
        Me.Colum_Busqueda_Clientes_SDO.Items.Add(ValueListItem2)
        Me.Colum_Busqueda_Clientes_SDO.Items.Add(ValueListItem3)
        Me.Colum_Busqueda_Clientes_SDO.Items.Add(ValueListItem4)
        Me.Colum_Busqueda_Clientes_SDO.Items.Add(ValueListItem5)
        Me.Colum_Busqueda_Clientes_SDO.Items.Add(ValueListItem6)
        Me.Colum_Busqueda_Clientes_SDO.Items.Add(ValueListItem7)
        Me.Colum_Busqueda_Clientes_SDO.Items.Add(ValueListItem8)
        Me.Colum_Busqueda_Clientes_SDO.Items.Add(ValueListItem9)
        Me.Colum_Busqueda_Clientes_SDO.Items.Add(ValueListItem10)
        Me.Colum_Busqueda_Clientes_SDO.Items.Add(ValueListItem11)
        Me.Colum_Busqueda_Clientes_SDO.Items.Add(ValueListItem12)
        Me.Colum_Busqueda_Clientes_SDO.Location = New System.Drawing.Point(343, 35)
        Me.Colum_Busqueda_Clientes_SDO.Name = "Colum_Busqueda_Clientes_SDO"
        Me.Colum_Busqueda_Clientes_SDO.Size = New System.Drawing.Size(242, 22)
        Me.Colum_Busqueda_Clientes_SDO.TabIndex = 3
        '
        'ConfigSDOBindingSource
        '
        Me.SettingsBindingSource.DataMember = "ConfigSDO"
        Me.SettingsBindingSource.DataSource = Me.ConfigDataSet
        '
        'DsConfigSDO
        '
        Me.ConfigDataSet.DataSetName = "DsConfigSDO"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Colum_Busqueda_Clientes_SDOLabel
        '
        Me.SearchColumnLabel.AutoSize = True
        Me.SearchColumnLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchColumnLabel.Location = New System.Drawing.Point(82, 37)
        Me.SearchColumnLabel.Name = "Colum_Busqueda_Clientes_SDOLabel"
        Me.SearchColumnLabel.Size = New System.Drawing.Size(245, 15)
        Me.SearchColumnLabel.TabIndex = 0
        Me.SearchColumnLabel.Text = "Columna de Búsqueda en Clientes de SDO"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Clientes_TelMovilEnvio)
        Me.GroupBox2.Controls.Add(Me.Clientes_TelFijoEnvio)
        Me.GroupBox2.Controls.Add(Me.Clientes_PoblacionEnvio)
        Me.GroupBox2.Controls.Add(Me.Clientes_CPEnvio)
        Me.GroupBox2.Controls.Add(Me.Clientes_NumeroEnvio)
        Me.GroupBox2.Controls.Add(Me.Clientes_DireccionEnvio)
        Me.GroupBox2.Controls.Add(Me.Clientes_TelMovil)
        Me.GroupBox2.Controls.Add(Me.Clientes_TelFijo)
        Me.GroupBox2.Controls.Add(Me.Clientes_Poblacion)
        Me.GroupBox2.Controls.Add(Me.Clientes_CP)
        Me.GroupBox2.Controls.Add(Me.Clientes_Numero)
        Me.GroupBox2.Controls.Add(Me.Clientes_Direccion)
        Me.GroupBox2.Controls.Add(Me.Clientes_Nombre)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(666, 269)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "En Búsqueda de Clientes"
        '
        'Clientes_TelMovilEnvio
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_TelMovilEnvio.Appearance = Appearance23
        Me.Clientes_TelMovilEnvio.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_TelMovilEnvio.BitAsociado = 0
        Me.Clientes_TelMovilEnvio.BloquearEdicion = False
        Me.Clientes_TelMovilEnvio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_TelMovilEnvio", True))
        Me.Clientes_TelMovilEnvio.Location = New System.Drawing.Point(363, 176)
        Me.Clientes_TelMovilEnvio.Name = "Clientes_TelMovilEnvio"
        Me.Clientes_TelMovilEnvio.Size = New System.Drawing.Size(201, 20)
        Me.Clientes_TelMovilEnvio.TabIndex = 19
        Me.Clientes_TelMovilEnvio.Text = "Teléfono Móvil Envío"
        '
        'Clientes_TelFijoEnvio
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_TelFijoEnvio.Appearance = Appearance2
        Me.Clientes_TelFijoEnvio.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_TelFijoEnvio.BitAsociado = 0
        Me.Clientes_TelFijoEnvio.BloquearEdicion = False
        Me.Clientes_TelFijoEnvio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_TelFijoEnvio", True))
        Me.Clientes_TelFijoEnvio.Location = New System.Drawing.Point(363, 150)
        Me.Clientes_TelFijoEnvio.Name = "Clientes_TelFijoEnvio"
        Me.Clientes_TelFijoEnvio.Size = New System.Drawing.Size(201, 20)
        Me.Clientes_TelFijoEnvio.TabIndex = 18
        Me.Clientes_TelFijoEnvio.Text = "Teléfono Fijo Envío"
        '
        'Clientes_PoblacionEnvio
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_PoblacionEnvio.Appearance = Appearance5
        Me.Clientes_PoblacionEnvio.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_PoblacionEnvio.BitAsociado = 0
        Me.Clientes_PoblacionEnvio.BloquearEdicion = False
        Me.Clientes_PoblacionEnvio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_PoblacionEnvio", True))
        Me.Clientes_PoblacionEnvio.Location = New System.Drawing.Point(363, 124)
        Me.Clientes_PoblacionEnvio.Name = "Clientes_PoblacionEnvio"
        Me.Clientes_PoblacionEnvio.Size = New System.Drawing.Size(201, 20)
        Me.Clientes_PoblacionEnvio.TabIndex = 17
        Me.Clientes_PoblacionEnvio.Text = "Población Envío"
        '
        'Clientes_CPEnvio
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_CPEnvio.Appearance = Appearance7
        Me.Clientes_CPEnvio.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_CPEnvio.BitAsociado = 0
        Me.Clientes_CPEnvio.BloquearEdicion = False
        Me.Clientes_CPEnvio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_CPEnvio", True))
        Me.Clientes_CPEnvio.Location = New System.Drawing.Point(363, 98)
        Me.Clientes_CPEnvio.Name = "Clientes_CPEnvio"
        Me.Clientes_CPEnvio.Size = New System.Drawing.Size(201, 20)
        Me.Clientes_CPEnvio.TabIndex = 16
        Me.Clientes_CPEnvio.Text = "Código Postal Envío"
        '
        'Clientes_NumeroEnvio
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_NumeroEnvio.Appearance = Appearance8
        Me.Clientes_NumeroEnvio.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_NumeroEnvio.BitAsociado = 0
        Me.Clientes_NumeroEnvio.BloquearEdicion = False
        Me.Clientes_NumeroEnvio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_NumeroEnvio", True))
        Me.Clientes_NumeroEnvio.Location = New System.Drawing.Point(363, 72)
        Me.Clientes_NumeroEnvio.Name = "Clientes_NumeroEnvio"
        Me.Clientes_NumeroEnvio.Size = New System.Drawing.Size(201, 20)
        Me.Clientes_NumeroEnvio.TabIndex = 15
        Me.Clientes_NumeroEnvio.Text = "Número Envío"
        '
        'Clientes_DireccionEnvio
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_DireccionEnvio.Appearance = Appearance9
        Me.Clientes_DireccionEnvio.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_DireccionEnvio.BitAsociado = 0
        Me.Clientes_DireccionEnvio.BloquearEdicion = False
        Me.Clientes_DireccionEnvio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_DireccionEnvio", True))
        Me.Clientes_DireccionEnvio.Location = New System.Drawing.Point(363, 46)
        Me.Clientes_DireccionEnvio.Name = "Clientes_DireccionEnvio"
        Me.Clientes_DireccionEnvio.Size = New System.Drawing.Size(201, 20)
        Me.Clientes_DireccionEnvio.TabIndex = 14
        Me.Clientes_DireccionEnvio.Text = "Dirección Envío"
        '
        'Clientes_TelMovil
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_TelMovil.Appearance = Appearance10
        Me.Clientes_TelMovil.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_TelMovil.BitAsociado = 0
        Me.Clientes_TelMovil.BloquearEdicion = False
        Me.Clientes_TelMovil.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_TelMovil", True))
        Me.Clientes_TelMovil.Location = New System.Drawing.Point(102, 202)
        Me.Clientes_TelMovil.Name = "Clientes_TelMovil"
        Me.Clientes_TelMovil.Size = New System.Drawing.Size(216, 20)
        Me.Clientes_TelMovil.TabIndex = 13
        Me.Clientes_TelMovil.Text = "Teléfono Móvil"
        '
        'Clientes_TelFijo
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_TelFijo.Appearance = Appearance11
        Me.Clientes_TelFijo.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_TelFijo.BitAsociado = 0
        Me.Clientes_TelFijo.BloquearEdicion = False
        Me.Clientes_TelFijo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_TelFijo", True))
        Me.Clientes_TelFijo.Location = New System.Drawing.Point(102, 176)
        Me.Clientes_TelFijo.Name = "Clientes_TelFijo"
        Me.Clientes_TelFijo.Size = New System.Drawing.Size(216, 20)
        Me.Clientes_TelFijo.TabIndex = 11
        Me.Clientes_TelFijo.Text = "Teléfono Fijo"
        '
        'Clientes_Poblacion
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_Poblacion.Appearance = Appearance12
        Me.Clientes_Poblacion.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_Poblacion.BitAsociado = 0
        Me.Clientes_Poblacion.BloquearEdicion = False
        Me.Clientes_Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_Poblacion", True))
        Me.Clientes_Poblacion.Location = New System.Drawing.Point(102, 150)
        Me.Clientes_Poblacion.Name = "Clientes_Poblacion"
        Me.Clientes_Poblacion.Size = New System.Drawing.Size(216, 20)
        Me.Clientes_Poblacion.TabIndex = 9
        Me.Clientes_Poblacion.Text = "Población"
        '
        'Clientes_CP
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_CP.Appearance = Appearance13
        Me.Clientes_CP.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_CP.BitAsociado = 0
        Me.Clientes_CP.BloquearEdicion = False
        Me.Clientes_CP.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_CP", True))
        Me.Clientes_CP.Location = New System.Drawing.Point(102, 124)
        Me.Clientes_CP.Name = "Clientes_CP"
        Me.Clientes_CP.Size = New System.Drawing.Size(216, 20)
        Me.Clientes_CP.TabIndex = 7
        Me.Clientes_CP.Text = "Código Postal"
        '
        'Clientes_Numero
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_Numero.Appearance = Appearance14
        Me.Clientes_Numero.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_Numero.BitAsociado = 0
        Me.Clientes_Numero.BloquearEdicion = False
        Me.Clientes_Numero.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_Numero", True))
        Me.Clientes_Numero.Location = New System.Drawing.Point(102, 98)
        Me.Clientes_Numero.Name = "Clientes_Numero"
        Me.Clientes_Numero.Size = New System.Drawing.Size(216, 20)
        Me.Clientes_Numero.TabIndex = 5
        Me.Clientes_Numero.Text = "Número"
        '
        'Clientes_Direccion
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_Direccion.Appearance = Appearance15
        Me.Clientes_Direccion.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_Direccion.BitAsociado = 0
        Me.Clientes_Direccion.BloquearEdicion = False
        Me.Clientes_Direccion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_Direccion", True))
        Me.Clientes_Direccion.Location = New System.Drawing.Point(102, 72)
        Me.Clientes_Direccion.Name = "Clientes_Direccion"
        Me.Clientes_Direccion.Size = New System.Drawing.Size(216, 20)
        Me.Clientes_Direccion.TabIndex = 3
        Me.Clientes_Direccion.Text = "Dirección"
        '
        'Clientes_Nombre
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Clientes_Nombre.Appearance = Appearance16
        Me.Clientes_Nombre.BackColor = System.Drawing.Color.Transparent
        Me.Clientes_Nombre.BitAsociado = 0
        Me.Clientes_Nombre.BloquearEdicion = False
        Me.Clientes_Nombre.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Clientes_Nombre", True))
        Me.Clientes_Nombre.Location = New System.Drawing.Point(102, 46)
        Me.Clientes_Nombre.Name = "Clientes_Nombre"
        Me.Clientes_Nombre.Size = New System.Drawing.Size(216, 20)
        Me.Clientes_Nombre.TabIndex = 1
        Me.Clientes_Nombre.Text = "Nombre Cliente"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(680, 374)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Comandas_HoraInicio)
        Me.GroupBox1.Controls.Add(Me.Comandas_TelMovil)
        Me.GroupBox1.Controls.Add(Me.Comandas_TelFijo)
        Me.GroupBox1.Controls.Add(Me.Comandas_Zona)
        Me.GroupBox1.Controls.Add(Me.Comandas_Direccion)
        Me.GroupBox1.Controls.Add(Me.Comandas_Nombre)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(666, 364)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "En Búsqueda de Comandas"
        '
        'Comandas_HoraInicio
        '
        Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        Me.Comandas_HoraInicio.Appearance = Appearance17
        Me.Comandas_HoraInicio.BackColor = System.Drawing.Color.Transparent
        Me.Comandas_HoraInicio.BitAsociado = 0
        Me.Comandas_HoraInicio.BloquearEdicion = False
        Me.Comandas_HoraInicio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Comandas_HoraInicio", True))
        Me.Comandas_HoraInicio.Location = New System.Drawing.Point(207, 262)
        Me.Comandas_HoraInicio.Name = "Comandas_HoraInicio"
        Me.Comandas_HoraInicio.Size = New System.Drawing.Size(252, 20)
        Me.Comandas_HoraInicio.TabIndex = 11
        Me.Comandas_HoraInicio.Text = "Visualizar Hora Inicio"
        '
        'Comandas_TelMovil
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.Comandas_TelMovil.Appearance = Appearance18
        Me.Comandas_TelMovil.BackColor = System.Drawing.Color.Transparent
        Me.Comandas_TelMovil.BitAsociado = 0
        Me.Comandas_TelMovil.BloquearEdicion = False
        Me.Comandas_TelMovil.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Comandas_TelMovil", True))
        Me.Comandas_TelMovil.Location = New System.Drawing.Point(207, 226)
        Me.Comandas_TelMovil.Name = "Comandas_TelMovil"
        Me.Comandas_TelMovil.Size = New System.Drawing.Size(252, 20)
        Me.Comandas_TelMovil.TabIndex = 9
        Me.Comandas_TelMovil.Text = "Visualizar Teléfono Móvil"
        '
        'Comandas_TelFijo
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 9.0!
        Me.Comandas_TelFijo.Appearance = Appearance19
        Me.Comandas_TelFijo.BackColor = System.Drawing.Color.Transparent
        Me.Comandas_TelFijo.BitAsociado = 0
        Me.Comandas_TelFijo.BloquearEdicion = False
        Me.Comandas_TelFijo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Comandas_TelFijo", True))
        Me.Comandas_TelFijo.Location = New System.Drawing.Point(207, 190)
        Me.Comandas_TelFijo.Name = "Comandas_TelFijo"
        Me.Comandas_TelFijo.Size = New System.Drawing.Size(252, 20)
        Me.Comandas_TelFijo.TabIndex = 7
        Me.Comandas_TelFijo.Text = "Visualizar Teléfono Fijo"
        '
        'Comandas_Zona
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 9.0!
        Me.Comandas_Zona.Appearance = Appearance20
        Me.Comandas_Zona.BackColor = System.Drawing.Color.Transparent
        Me.Comandas_Zona.BitAsociado = 0
        Me.Comandas_Zona.BloquearEdicion = False
        Me.Comandas_Zona.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Comandas_Zona", True))
        Me.Comandas_Zona.Location = New System.Drawing.Point(207, 154)
        Me.Comandas_Zona.Name = "Comandas_Zona"
        Me.Comandas_Zona.Size = New System.Drawing.Size(252, 20)
        Me.Comandas_Zona.TabIndex = 5
        Me.Comandas_Zona.Text = "Visualizar Zona Cliente"
        '
        'Comandas_Direccion
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Arial"
        Appearance21.FontData.SizeInPoints = 9.0!
        Me.Comandas_Direccion.Appearance = Appearance21
        Me.Comandas_Direccion.BackColor = System.Drawing.Color.Transparent
        Me.Comandas_Direccion.BitAsociado = 0
        Me.Comandas_Direccion.BloquearEdicion = False
        Me.Comandas_Direccion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Comandas_Direccion", True))
        Me.Comandas_Direccion.Location = New System.Drawing.Point(207, 118)
        Me.Comandas_Direccion.Name = "Comandas_Direccion"
        Me.Comandas_Direccion.Size = New System.Drawing.Size(252, 20)
        Me.Comandas_Direccion.TabIndex = 3
        Me.Comandas_Direccion.Text = "Visualizar Dirección Cliente"
        '
        'Comandas_Nombre
        '
        Appearance22.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance22.FontData.BoldAsString = "True"
        Appearance22.FontData.Name = "Arial"
        Appearance22.FontData.SizeInPoints = 9.0!
        Me.Comandas_Nombre.Appearance = Appearance22
        Me.Comandas_Nombre.BackColor = System.Drawing.Color.Transparent
        Me.Comandas_Nombre.BitAsociado = 0
        Me.Comandas_Nombre.BloquearEdicion = False
        Me.Comandas_Nombre.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Comandas_Nombre", True))
        Me.Comandas_Nombre.Location = New System.Drawing.Point(207, 82)
        Me.Comandas_Nombre.Name = "Comandas_Nombre"
        Me.Comandas_Nombre.Size = New System.Drawing.Size(252, 20)
        Me.Comandas_Nombre.TabIndex = 1
        Me.Comandas_Nombre.Text = "Visualizar Nombre Cliente"
        '
        'TellaNoPestanya1
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Me.SearchTabs.ActiveTabAppearance = Appearance3
        Me.SearchTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SearchTabs.Appearance = Appearance4
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SearchTabs.ClientAreaAppearance = Appearance6
        Me.SearchTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.SearchTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.SearchTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.SearchTabs.Location = New System.Drawing.Point(6, 47)
        Me.SearchTabs.Name = "TellaNoPestanya1"
        Me.SearchTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.SearchTabs.Size = New System.Drawing.Size(684, 400)
        Me.SearchTabs.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Config. Búsqueda Cliente"
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Config. Búsqueda Comanda"
        Me.SearchTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.SearchTabs.TabStop = False
        Me.SearchTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(680, 374)
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1200, 38)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(70, 22)
        Me.Codigo.TabIndex = 31
        Me.Codigo.Value = Nothing
        '
        'FormConfigSDO
        '
        Me.ClientSize = New System.Drawing.Size(697, 455)
        Me.Name = "FormConfigSDO"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        CType(Me.Colum_Busqueda_Clientes_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.SearchTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SearchTabs.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SearchTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Comandas_Nombre As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigSDO
    Friend WithEvents Comandas_HoraInicio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Comandas_TelMovil As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Comandas_TelFijo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Comandas_Zona As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Comandas_Direccion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Clientes_TelMovil As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Clientes_TelFijo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Clientes_Poblacion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Clientes_CP As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Clientes_Numero As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Clientes_Direccion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Clientes_Nombre As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Clientes_TelMovilEnvio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Clientes_TelFijoEnvio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Clientes_PoblacionEnvio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Clientes_CPEnvio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Clientes_NumeroEnvio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Clientes_DireccionEnvio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents Colum_Busqueda_Clientes_SDO As CapaUtil.TellaNoEditorCombo
    Friend WithEvents SearchColumnLabel As System.Windows.Forms.Label
End Class
