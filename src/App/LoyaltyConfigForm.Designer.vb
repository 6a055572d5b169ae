<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoyaltyConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.OnlinePointsCheck = New CapaUtil.TellaNoEditorCheck
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigFidelizacion
        Me.OnlineConfigGroup = New System.Windows.Forms.GroupBox
        Me.TestConnectionButton = New CapaUtil.TellaNoBotonClick
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.PasswordEditor = New CapaUtil.TellaNoEditorTexto
        Me.UsuarioLabel = New System.Windows.Forms.Label
        Me.UserEditor = New CapaUtil.TellaNoEditorTexto
        Me.InstanciaLabel = New System.Windows.Forms.Label
        Me.InstanceEditor = New CapaUtil.TellaNoEditorTexto
        Me.ServidorLabel1 = New System.Windows.Forms.Label
        Me.ServerEditor = New CapaUtil.TellaNoEditorTexto
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Emitir_Comprobante_Pago = New CapaUtil.TellaNoEditorCheck
        Me.EuroLabel = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Son_XX_Puntos = New CapaUtil.TellaNoEditorNumerico
        Me.Label4 = New System.Windows.Forms.Label
        Me.Cada_CentimoLabel = New System.Windows.Forms.Label
        Me.Cada_Centimo = New CapaUtil.TellaNoEditorNumerico
        Me.Label3 = New System.Windows.Forms.Label
        Me.DarPuntos_CompraMinimaLabel = New System.Windows.Forms.Label
        Me.DarPuntos_CompraMinima = New CapaUtil.TellaNoEditorNumerico
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Importe_Superior_aLabel = New System.Windows.Forms.Label
        Me.Importe_Superior_a = New CapaUtil.TellaNoEditorNumerico
        Me.Puntos_ExtrasLabel = New System.Windows.Forms.Label
        Me.Puntos_Extras = New CapaUtil.TellaNoEditorNumerico
        Me.Puntos_MinimosLabel = New System.Windows.Forms.Label
        Me.Puntos_Minimos = New CapaUtil.TellaNoEditorNumerico
        Me.Regalar_x_PuntosLabel = New System.Windows.Forms.Label
        Me.Regalar_x_Puntos = New CapaUtil.TellaNoEditorNumerico
        Me.Por_Cada_x_EurosLabel = New System.Windows.Forms.Label
        Me.Por_Cada_x_Euros = New CapaUtil.TellaNoEditorNumerico
        Me.GeneralTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OnlineConfigGroup.SuspendLayout()
        CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstanceEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServerEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Son_XX_Puntos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cada_Centimo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DarPuntos_CompraMinima, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Importe_Superior_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Puntos_Extras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Puntos_Minimos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Regalar_x_Puntos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Por_Cada_x_Euros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GeneralTabs.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GeneralTabs)
        Me.PanelPpal.Controls.Add(Me.Codigo)
        Me.PanelPpal.Size = New System.Drawing.Size(698, 632)
        Me.PanelPpal.Controls.SetChildIndex(Me.Codigo, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GeneralTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.OnlinePointsCheck)
        Me.UltraTabPageControl1.Controls.Add(Me.OnlineConfigGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.Label3)
        Me.UltraTabPageControl1.Controls.Add(Me.DarPuntos_CompraMinimaLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.DarPuntos_CompraMinima)
        Me.UltraTabPageControl1.Controls.Add(Me.Label2)
        Me.UltraTabPageControl1.Controls.Add(Me.Label1)
        Me.UltraTabPageControl1.Controls.Add(Me.Importe_Superior_aLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Importe_Superior_a)
        Me.UltraTabPageControl1.Controls.Add(Me.Puntos_ExtrasLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Puntos_Extras)
        Me.UltraTabPageControl1.Controls.Add(Me.Puntos_MinimosLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Puntos_Minimos)
        Me.UltraTabPageControl1.Controls.Add(Me.Regalar_x_PuntosLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Regalar_x_Puntos)
        Me.UltraTabPageControl1.Controls.Add(Me.Por_Cada_x_EurosLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Por_Cada_x_Euros)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(670, 548)
        '
        'OnlinePointsCheck
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.SizeInPoints = 9.0!
        Me.OnlinePointsCheck.Appearance = Appearance20
        Me.OnlinePointsCheck.BackColor = System.Drawing.Color.Transparent
        Me.OnlinePointsCheck.BitAsociado = 0
        Me.OnlinePointsCheck.BloquearEdicion = False
        Me.OnlinePointsCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activar_Conexion", True))
        Me.OnlinePointsCheck.Location = New System.Drawing.Point(18, 398)
        Me.OnlinePointsCheck.Name = "chk_opciones_avan"
        Me.OnlinePointsCheck.Size = New System.Drawing.Size(282, 24)
        Me.OnlinePointsCheck.TabIndex = 33
        Me.OnlinePointsCheck.Text = "Puntos Centralizados Online"
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_Fidelizacion"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigFidelizacion"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OnlineConfigGroup
        '
        Me.OnlineConfigGroup.BackColor = System.Drawing.Color.White
        Me.OnlineConfigGroup.Controls.Add(Me.TestConnectionButton)
        Me.OnlineConfigGroup.Controls.Add(Me.PasswordLabel)
        Me.OnlineConfigGroup.Controls.Add(Me.PasswordEditor)
        Me.OnlineConfigGroup.Controls.Add(Me.UsuarioLabel)
        Me.OnlineConfigGroup.Controls.Add(Me.UserEditor)
        Me.OnlineConfigGroup.Controls.Add(Me.InstanciaLabel)
        Me.OnlineConfigGroup.Controls.Add(Me.InstanceEditor)
        Me.OnlineConfigGroup.Controls.Add(Me.ServidorLabel1)
        Me.OnlineConfigGroup.Controls.Add(Me.ServerEditor)
        Me.OnlineConfigGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OnlineConfigGroup.Location = New System.Drawing.Point(18, 428)
        Me.OnlineConfigGroup.Name = "gp_opc_avan"
        Me.OnlineConfigGroup.Size = New System.Drawing.Size(632, 107)
        Me.OnlineConfigGroup.TabIndex = 20
        Me.OnlineConfigGroup.TabStop = False
        Me.OnlineConfigGroup.Text = "Configuración de Puntos Online"
        '
        'TestConnectionButton
        '
        Me.TestConnectionButton.BackColor = System.Drawing.Color.Transparent
        Me.TestConnectionButton.CausesValidation = False
        Me.TestConnectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestConnectionButton.Location = New System.Drawing.Point(529, 61)
        Me.TestConnectionButton.Name = "btn_comprobar"
        Me.TestConnectionButton.Size = New System.Drawing.Size(97, 30)
        Me.TestConnectionButton.TabIndex = 8
        Me.TestConnectionButton.TabStop = False
        Me.TestConnectionButton.Text = "Comprobar"
        Me.TestConnectionButton.UseVisualStyleBackColor = True
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PasswordLabel.Location = New System.Drawing.Point(263, 69)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(65, 15)
        Me.PasswordLabel.TabIndex = 6
        Me.PasswordLabel.Text = "Password"
        '
        'PasswordEditor
        '
        Me.PasswordEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Password", True))
        Me.PasswordEditor.Location = New System.Drawing.Point(335, 66)
        Me.PasswordEditor.Name = "txt_password"
        Me.PasswordEditor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordEditor.Size = New System.Drawing.Size(188, 22)
        Me.PasswordEditor.TabIndex = 7
        Me.PasswordEditor.Text = "***"
        '
        'UsuarioLabel
        '
        Me.UsuarioLabel.AutoSize = True
        Me.UsuarioLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UsuarioLabel.Location = New System.Drawing.Point(6, 69)
        Me.UsuarioLabel.Name = "UsuarioLabel"
        Me.UsuarioLabel.Size = New System.Drawing.Size(51, 15)
        Me.UsuarioLabel.TabIndex = 4
        Me.UsuarioLabel.Text = "Usuario"
        '
        'UserEditor
        '
        Me.UserEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Usuario", True))
        Me.UserEditor.Location = New System.Drawing.Point(66, 66)
        Me.UserEditor.Name = "txt_usuario"
        Me.UserEditor.Size = New System.Drawing.Size(193, 22)
        Me.UserEditor.TabIndex = 5
        Me.UserEditor.Text = "***"
        '
        'InstanciaLabel
        '
        Me.InstanciaLabel.AutoSize = True
        Me.InstanciaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InstanciaLabel.Location = New System.Drawing.Point(263, 25)
        Me.InstanciaLabel.Name = "InstanciaLabel"
        Me.InstanciaLabel.Size = New System.Drawing.Size(59, 15)
        Me.InstanciaLabel.TabIndex = 3
        Me.InstanciaLabel.Text = "Instancia"
        '
        'InstanceEditor
        '
        Me.InstanceEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "InstanciaSQL", True))
        Me.InstanceEditor.Location = New System.Drawing.Point(335, 22)
        Me.InstanceEditor.Name = "txt_instancia"
        Me.InstanceEditor.Size = New System.Drawing.Size(291, 22)
        Me.InstanceEditor.TabIndex = 4
        Me.InstanceEditor.Text = "SQLFIDELIDAD"
        '
        'ServidorLabel1
        '
        Me.ServidorLabel1.AutoSize = True
        Me.ServidorLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ServidorLabel1.Location = New System.Drawing.Point(6, 25)
        Me.ServidorLabel1.Name = "ServidorLabel1"
        Me.ServidorLabel1.Size = New System.Drawing.Size(55, 15)
        Me.ServidorLabel1.TabIndex = 2
        Me.ServidorLabel1.Text = "Servidor"
        '
        'ServerEditor
        '
        Me.ServerEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Servidor", True))
        Me.ServerEditor.Location = New System.Drawing.Point(66, 22)
        Me.ServerEditor.Name = "txt_servidor"
        Me.ServerEditor.Size = New System.Drawing.Size(193, 22)
        Me.ServerEditor.TabIndex = 3
        Me.ServerEditor.Text = "localhost"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Emitir_Comprobante_Pago)
        Me.GroupBox1.Controls.Add(Me.EuroLabel)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Son_XX_Puntos)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Cada_CentimoLabel)
        Me.GroupBox1.Controls.Add(Me.Cada_Centimo)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 223)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(633, 163)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sistema de Pago con Puntos"
        '
        'Emitir_Comprobante_Pago
        '
        Appearance36.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance36.FontData.BoldAsString = "True"
        Appearance36.FontData.Name = "Arial"
        Appearance36.FontData.SizeInPoints = 9.0!
        Me.Emitir_Comprobante_Pago.Appearance = Appearance36
        Me.Emitir_Comprobante_Pago.BackColor = System.Drawing.Color.Transparent
        Me.Emitir_Comprobante_Pago.BitAsociado = 0
        Me.Emitir_Comprobante_Pago.BloquearEdicion = False
        Me.Emitir_Comprobante_Pago.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Emitir_Comprobante_Pago.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Emitir_Comprobante_Pago", True))
        Me.Emitir_Comprobante_Pago.Location = New System.Drawing.Point(83, 104)
        Me.Emitir_Comprobante_Pago.Name = "Emitir_Comprobante_Pago"
        Me.Emitir_Comprobante_Pago.Size = New System.Drawing.Size(352, 20)
        Me.Emitir_Comprobante_Pago.TabIndex = 19
        Me.Emitir_Comprobante_Pago.Text = "Emitir Comprobante de Pago con Puntos Para Caja"
        '
        'EuroLabel
        '
        Me.EuroLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EuroLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EuroLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EuroLabel.Location = New System.Drawing.Point(83, 70)
        Me.EuroLabel.Name = "LblEuro"
        Me.EuroLabel.Size = New System.Drawing.Size(469, 21)
        Me.EuroLabel.TabIndex = 18
        Me.EuroLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(497, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 17)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Puntos"
        '
        'Son_XX_Puntos
        '
        Me.Son_XX_Puntos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Son_XX_Puntos", True))
        Me.Son_XX_Puntos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Son_XX_Puntos.Location = New System.Drawing.Point(391, 38)
        Me.Son_XX_Puntos.Name = "Son_XX_Puntos"
        Me.Son_XX_Puntos.Size = New System.Drawing.Size(100, 21)
        Me.Son_XX_Puntos.TabIndex = 16
        Me.Son_XX_Puntos.Value = Nothing
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(228, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(157, 18)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Céntimos de Euro son"
        '
        'Cada_CentimoLabel
        '
        Me.Cada_CentimoLabel.AutoSize = True
        Me.Cada_CentimoLabel.BackColor = System.Drawing.Color.Transparent
        Me.Cada_CentimoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cada_CentimoLabel.Location = New System.Drawing.Point(80, 41)
        Me.Cada_CentimoLabel.Name = "Cada_CentimoLabel"
        Me.Cada_CentimoLabel.Size = New System.Drawing.Size(36, 15)
        Me.Cada_CentimoLabel.TabIndex = 0
        Me.Cada_CentimoLabel.Text = "Cada"
        '
        'Cada_Centimo
        '
        Me.Cada_Centimo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Cada_Centimo", True))
        Me.Cada_Centimo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cada_Centimo.Location = New System.Drawing.Point(122, 38)
        Me.Cada_Centimo.Name = "Cada_Centimo"
        Me.Cada_Centimo.Size = New System.Drawing.Size(100, 21)
        Me.Cada_Centimo.TabIndex = 1
        Me.Cada_Centimo.Value = Nothing
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(429, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 17)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Euros."
        '
        'DarPuntos_CompraMinimaLabel
        '
        Me.DarPuntos_CompraMinimaLabel.AutoSize = True
        Me.DarPuntos_CompraMinimaLabel.BackColor = System.Drawing.Color.Transparent
        Me.DarPuntos_CompraMinimaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DarPuntos_CompraMinimaLabel.Location = New System.Drawing.Point(49, 31)
        Me.DarPuntos_CompraMinimaLabel.Name = "DarPuntos_CompraMinimaLabel"
        Me.DarPuntos_CompraMinimaLabel.Size = New System.Drawing.Size(268, 15)
        Me.DarPuntos_CompraMinimaLabel.TabIndex = 12
        Me.DarPuntos_CompraMinimaLabel.Text = "Dar Puntos a Partir de una Compra Mínima de "
        '
        'DarPuntos_CompraMinima
        '
        Me.DarPuntos_CompraMinima.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "DarPuntos_CompraMinima", True))
        Me.DarPuntos_CompraMinima.Location = New System.Drawing.Point(323, 27)
        Me.DarPuntos_CompraMinima.Name = "DarPuntos_CompraMinima"
        Me.DarPuntos_CompraMinima.Size = New System.Drawing.Size(100, 22)
        Me.DarPuntos_CompraMinima.TabIndex = 13
        Me.DarPuntos_CompraMinima.Value = Nothing
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(543, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 17)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Puntos."
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(306, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 17)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Euros, "
        '
        'Importe_Superior_aLabel
        '
        Me.Importe_Superior_aLabel.BackColor = System.Drawing.Color.Transparent
        Me.Importe_Superior_aLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importe_Superior_aLabel.Location = New System.Drawing.Point(306, 178)
        Me.Importe_Superior_aLabel.Name = "Importe_Superior_aLabel"
        Me.Importe_Superior_aLabel.Size = New System.Drawing.Size(145, 17)
        Me.Importe_Superior_aLabel.TabIndex = 8
        Me.Importe_Superior_aLabel.Text = "por importe superior a "
        '
        'Importe_Superior_a
        '
        Me.Importe_Superior_a.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Importe_Superior_a", True))
        Me.Importe_Superior_a.Location = New System.Drawing.Point(457, 175)
        Me.Importe_Superior_a.Name = "Importe_Superior_a"
        Me.Importe_Superior_a.Size = New System.Drawing.Size(100, 22)
        Me.Importe_Superior_a.TabIndex = 9
        Me.Importe_Superior_a.Value = Nothing
        '
        'Puntos_ExtrasLabel
        '
        Me.Puntos_ExtrasLabel.BackColor = System.Drawing.Color.Transparent
        Me.Puntos_ExtrasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puntos_ExtrasLabel.Location = New System.Drawing.Point(49, 178)
        Me.Puntos_ExtrasLabel.Name = "Puntos_ExtrasLabel"
        Me.Puntos_ExtrasLabel.Size = New System.Drawing.Size(105, 17)
        Me.Puntos_ExtrasLabel.TabIndex = 6
        Me.Puntos_ExtrasLabel.Text = "Puntos Extras"
        '
        'Puntos_Extras
        '
        Me.Puntos_Extras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Puntos_Extras", True))
        Me.Puntos_Extras.Location = New System.Drawing.Point(200, 175)
        Me.Puntos_Extras.Name = "Puntos_Extras"
        Me.Puntos_Extras.Size = New System.Drawing.Size(100, 22)
        Me.Puntos_Extras.TabIndex = 7
        Me.Puntos_Extras.Value = Nothing
        '
        'Puntos_MinimosLabel
        '
        Me.Puntos_MinimosLabel.BackColor = System.Drawing.Color.Transparent
        Me.Puntos_MinimosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puntos_MinimosLabel.Location = New System.Drawing.Point(49, 129)
        Me.Puntos_MinimosLabel.Name = "Puntos_MinimosLabel"
        Me.Puntos_MinimosLabel.Size = New System.Drawing.Size(117, 17)
        Me.Puntos_MinimosLabel.TabIndex = 4
        Me.Puntos_MinimosLabel.Text = "Puntos Mínimos"
        '
        'Puntos_Minimos
        '
        Me.Puntos_Minimos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Puntos_Minimos", True))
        Me.Puntos_Minimos.Location = New System.Drawing.Point(200, 126)
        Me.Puntos_Minimos.Name = "Puntos_Minimos"
        Me.Puntos_Minimos.Size = New System.Drawing.Size(100, 22)
        Me.Puntos_Minimos.TabIndex = 5
        Me.Puntos_Minimos.Value = Nothing
        '
        'Regalar_x_PuntosLabel
        '
        Me.Regalar_x_PuntosLabel.BackColor = System.Drawing.Color.Transparent
        Me.Regalar_x_PuntosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Regalar_x_PuntosLabel.Location = New System.Drawing.Point(364, 79)
        Me.Regalar_x_PuntosLabel.Name = "Regalar_x_PuntosLabel"
        Me.Regalar_x_PuntosLabel.Size = New System.Drawing.Size(67, 17)
        Me.Regalar_x_PuntosLabel.TabIndex = 2
        Me.Regalar_x_PuntosLabel.Text = "regalar"
        '
        'Regalar_x_Puntos
        '
        Me.Regalar_x_Puntos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Regalar_x_Puntos", True))
        Me.Regalar_x_Puntos.Location = New System.Drawing.Point(437, 76)
        Me.Regalar_x_Puntos.Name = "Regalar_x_Puntos"
        Me.Regalar_x_Puntos.Size = New System.Drawing.Size(100, 22)
        Me.Regalar_x_Puntos.TabIndex = 3
        Me.Regalar_x_Puntos.Value = Nothing
        '
        'Por_Cada_x_EurosLabel
        '
        Me.Por_Cada_x_EurosLabel.BackColor = System.Drawing.Color.Transparent
        Me.Por_Cada_x_EurosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Por_Cada_x_EurosLabel.Location = New System.Drawing.Point(49, 79)
        Me.Por_Cada_x_EurosLabel.Name = "Por_Cada_x_EurosLabel"
        Me.Por_Cada_x_EurosLabel.Size = New System.Drawing.Size(145, 17)
        Me.Por_Cada_x_EurosLabel.TabIndex = 0
        Me.Por_Cada_x_EurosLabel.Text = "Por cada fracción de"
        '
        'Por_Cada_x_Euros
        '
        Me.Por_Cada_x_Euros.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Por_Cada_x_Euros", True))
        Me.Por_Cada_x_Euros.Location = New System.Drawing.Point(200, 76)
        Me.Por_Cada_x_Euros.Name = "Por_Cada_x_Euros"
        Me.Por_Cada_x_Euros.Size = New System.Drawing.Size(100, 22)
        Me.Por_Cada_x_Euros.TabIndex = 1
        Me.Por_Cada_x_Euros.Value = Nothing
        '
        'GeneralTabs
        '
        Appearance37.BackColor = System.Drawing.Color.White
        Me.GeneralTabs.ActiveTabAppearance = Appearance37
        Me.GeneralTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance38.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance38.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance38.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance38.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance38.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.GeneralTabs.Appearance = Appearance38
        Appearance39.BackColor = System.Drawing.Color.White
        Appearance39.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance39.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance39.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance39.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance39.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.GeneralTabs.ClientAreaAppearance = Appearance39
        Me.GeneralTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.GeneralTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.GeneralTabs.Location = New System.Drawing.Point(12, 47)
        Me.GeneralTabs.Name = "TellaNoPestanya1"
        Me.GeneralTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.GeneralTabs.Size = New System.Drawing.Size(674, 574)
        Me.GeneralTabs.TabIndex = 30
        UltraTab3.TabPage = Me.UltraTabPageControl1
        UltraTab3.Text = "Datos Generales"
        Me.GeneralTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab3})
        Me.GeneralTabs.TabStop = False
        Me.GeneralTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(670, 548)
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(529, 53)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 32
        Me.Codigo.Value = Nothing
        '
        'LoyaltyConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(698, 632)
        Me.Name = "FormConfigFidelizacion"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OnlineConfigGroup.ResumeLayout(False)
        Me.OnlineConfigGroup.PerformLayout()
        CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstanceEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServerEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Son_XX_Puntos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cada_Centimo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DarPuntos_CompraMinima, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Importe_Superior_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Puntos_Extras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Puntos_Minimos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Regalar_x_Puntos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Por_Cada_x_Euros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GeneralTabs.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GeneralTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigFidelizacion
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Importe_Superior_a As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Puntos_Extras As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Puntos_Minimos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Regalar_x_Puntos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Cada_x_Euros As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DarPuntos_CompraMinima As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Emitir_Comprobante_Pago As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EuroLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Son_XX_Puntos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Cada_Centimo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OnlineConfigGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OnlinePointsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PasswordEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UserEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents InstanceEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ServerEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Importe_Superior_aLabel As System.Windows.Forms.Label
    Friend WithEvents Puntos_ExtrasLabel As System.Windows.Forms.Label
    Friend WithEvents Puntos_MinimosLabel As System.Windows.Forms.Label
    Friend WithEvents Regalar_x_PuntosLabel As System.Windows.Forms.Label
    Friend WithEvents Por_Cada_x_EurosLabel As System.Windows.Forms.Label
    Friend WithEvents Cada_CentimoLabel As System.Windows.Forms.Label
    Friend WithEvents DarPuntos_CompraMinimaLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents UsuarioLabel As System.Windows.Forms.Label
    Friend WithEvents InstanciaLabel As System.Windows.Forms.Label
    Friend WithEvents ServidorLabel1 As System.Windows.Forms.Label
    Friend WithEvents TestConnectionButton As CapaUtil.TellaNoBotonClick
End Class
