<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LotesPerfilesForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Fecha_Consumo_PrefLabel = New System.Windows.Forms.Label()
        Me.PreferredConsumptionCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProfileDataSet = New CapaDatos_Stocks.DsLotesPerfiles()
        Me.Consumo_PrefLabel = New System.Windows.Forms.Label()
        Me.Fecha_Consumo_PrefTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ExpiryCheck = New CapaUtil.TellaNoEditorCheck()
        Me.CaducidadLabel = New System.Windows.Forms.Label()
        Me.ExpiryDateCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Fecha_CaducidadLabel = New System.Windows.Forms.Label()
        Me.NameEditor = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PerfilLabel = New System.Windows.Forms.Label()
        Me.ProfileEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Fecha_EnvasadoLabel = New System.Windows.Forms.Label()
        Me.PackagingDateCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Fecha_ProduccionLabel = New System.Windows.Forms.Label()
        Me.ProductionDateCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Lugar_despieceLabel = New System.Windows.Forms.Label()
        Me.CutPlaceCheck = New CapaUtil.TellaNoEditorCheck()
        Me.RutaLabel = New System.Windows.Forms.Label()
        Me.PathCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Pregunta1Label = New System.Windows.Forms.Label()
        Me.Question1Check = New CapaUtil.TellaNoEditorCheck()
        Me.Descripcion_Pregunta1Label = New System.Windows.Forms.Label()
        Me.Question1DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Pregunta2Label = New System.Windows.Forms.Label()
        Me.Pregunta2TellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Question2DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Pregunta3Label = New System.Windows.Forms.Label()
        Me.Pregunta3TellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Question3DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Pregunta4Label = New System.Windows.Forms.Label()
        Me.Pregunta4TellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Question4DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Pregunta5Label = New System.Windows.Forms.Label()
        Me.Pregunta5TellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Question5DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Pregunta6Label = New System.Windows.Forms.Label()
        Me.Pregunta6TellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Question6DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Pregunta7Label = New System.Windows.Forms.Label()
        Me.Pregunta7TellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Question7DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Pregunta8Label = New System.Windows.Forms.Label()
        Me.Pregunta8TellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Question8DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Pregunta9Label = New System.Windows.Forms.Label()
        Me.Pregunta9TellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Question9DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Pregunta10Label = New System.Windows.Forms.Label()
        Me.Pregunta10TellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Question10DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Pregunta_ExtensaLabel = New System.Windows.Forms.Label()
        Me.Pregunta_ExtensaTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.LongQuestionDescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Ruta_Fichero_AnexoLabel = New System.Windows.Forms.Label()
        Me.AttachmentPathCheck = New CapaUtil.TellaNoEditorCheck()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Question1DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Question2DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Question3DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Question4DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Question5DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Question6DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Question7DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Question8DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Question9DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Question10DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongQuestionDescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(736, 682)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(719, 602)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.NameEditor)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PerfilLabel)
        Me.GroupBox1.Controls.Add(Me.ProfileEditor)
        Me.GroupBox1.Controls.Add(Me.Fecha_EnvasadoLabel)
        Me.GroupBox1.Controls.Add(Me.PackagingDateCheck)
        Me.GroupBox1.Controls.Add(Me.Fecha_ProduccionLabel)
        Me.GroupBox1.Controls.Add(Me.ProductionDateCheck)
        Me.GroupBox1.Controls.Add(Me.Lugar_despieceLabel)
        Me.GroupBox1.Controls.Add(Me.CutPlaceCheck)
        Me.GroupBox1.Controls.Add(Me.RutaLabel)
        Me.GroupBox1.Controls.Add(Me.PathCheck)
        Me.GroupBox1.Controls.Add(Me.Pregunta1Label)
        Me.GroupBox1.Controls.Add(Me.Question1Check)
        Me.GroupBox1.Controls.Add(Me.Descripcion_Pregunta1Label)
        Me.GroupBox1.Controls.Add(Me.Question1DescriptionEditor)
        Me.GroupBox1.Controls.Add(Me.Pregunta2Label)
        Me.GroupBox1.Controls.Add(Me.Pregunta2TellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.Question2DescriptionEditor)
        Me.GroupBox1.Controls.Add(Me.Pregunta3Label)
        Me.GroupBox1.Controls.Add(Me.Pregunta3TellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.Question3DescriptionEditor)
        Me.GroupBox1.Controls.Add(Me.Pregunta4Label)
        Me.GroupBox1.Controls.Add(Me.Pregunta4TellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.Question4DescriptionEditor)
        Me.GroupBox1.Controls.Add(Me.Pregunta5Label)
        Me.GroupBox1.Controls.Add(Me.Pregunta5TellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.Question5DescriptionEditor)
        Me.GroupBox1.Controls.Add(Me.Pregunta6Label)
        Me.GroupBox1.Controls.Add(Me.Pregunta6TellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.Question6DescriptionEditor)
        Me.GroupBox1.Controls.Add(Me.Pregunta7Label)
        Me.GroupBox1.Controls.Add(Me.Pregunta7TellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.Question7DescriptionEditor)
        Me.GroupBox1.Controls.Add(Me.Pregunta8Label)
        Me.GroupBox1.Controls.Add(Me.Pregunta8TellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.Question8DescriptionEditor)
        Me.GroupBox1.Controls.Add(Me.Pregunta9Label)
        Me.GroupBox1.Controls.Add(Me.Pregunta9TellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.Question9DescriptionEditor)
        Me.GroupBox1.Controls.Add(Me.Pregunta10Label)
        Me.GroupBox1.Controls.Add(Me.Pregunta10TellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.Question10DescriptionEditor)
        Me.GroupBox1.Controls.Add(Me.Pregunta_ExtensaLabel)
        Me.GroupBox1.Controls.Add(Me.Pregunta_ExtensaTellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.LongQuestionDescriptionEditor)
        Me.GroupBox1.Controls.Add(Me.Ruta_Fichero_AnexoLabel)
        Me.GroupBox1.Controls.Add(Me.AttachmentPathCheck)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(704, 595)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Fecha_Consumo_PrefLabel)
        Me.GroupBox2.Controls.Add(Me.PreferredConsumptionCheck)
        Me.GroupBox2.Controls.Add(Me.Consumo_PrefLabel)
        Me.GroupBox2.Controls.Add(Me.Fecha_Consumo_PrefTellaNoEditorCheck)
        Me.GroupBox2.Controls.Add(Me.ExpiryCheck)
        Me.GroupBox2.Controls.Add(Me.CaducidadLabel)
        Me.GroupBox2.Controls.Add(Me.ExpiryDateCheck)
        Me.GroupBox2.Controls.Add(Me.Fecha_CaducidadLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(165, 52)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(268, 109)
        Me.GroupBox2.TabIndex = 84
        Me.GroupBox2.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 15)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "ó"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 15)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "ó"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 15)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "ó"
        '
        'Fecha_Consumo_PrefLabel
        '
        Me.Fecha_Consumo_PrefLabel.AutoSize = True
        Me.Fecha_Consumo_PrefLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_Consumo_PrefLabel.Location = New System.Drawing.Point(36, 64)
        Me.Fecha_Consumo_PrefLabel.Name = "Fecha_Consumo_PrefLabel"
        Me.Fecha_Consumo_PrefLabel.Size = New System.Drawing.Size(179, 15)
        Me.Fecha_Consumo_PrefLabel.TabIndex = 8
        Me.Fecha_Consumo_PrefLabel.Text = "Fecha de Consumo Preferente"
        '
        'PreferredConsumptionCheck
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PreferredConsumptionCheck.Appearance = Appearance9
        Me.PreferredConsumptionCheck.BackColor = System.Drawing.Color.Transparent
        Me.PreferredConsumptionCheck.BitAsociado = CType(0, Short)
        Me.PreferredConsumptionCheck.BloquearEdicion = False
        Me.PreferredConsumptionCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Consumo_Pref", True))
        Me.PreferredConsumptionCheck.Location = New System.Drawing.Point(230, 85)
        Me.PreferredConsumptionCheck.Name = "Consumo_PrefTellaNoEditorCheck"
        Me.PreferredConsumptionCheck.Size = New System.Drawing.Size(23, 20)
        Me.PreferredConsumptionCheck.TabIndex = 11
        '
        'ProfileBindingSource
        '
        Me.ProfileBindingSource.DataMember = "Lotes_Perfiles"
        Me.ProfileBindingSource.DataSource = Me.ProfileDataSet
        '
        'ProfileDataSet
        '
        Me.ProfileDataSet.DataSetName = "DsLotesPerfiles"
        Me.ProfileDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Consumo_PrefLabel
        '
        Me.Consumo_PrefLabel.AutoSize = True
        Me.Consumo_PrefLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Consumo_PrefLabel.Location = New System.Drawing.Point(36, 88)
        Me.Consumo_PrefLabel.Name = "Consumo_PrefLabel"
        Me.Consumo_PrefLabel.Size = New System.Drawing.Size(125, 15)
        Me.Consumo_PrefLabel.TabIndex = 10
        Me.Consumo_PrefLabel.Text = "Consumo Preferente"
        '
        'Fecha_Consumo_PrefTellaNoEditorCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Fecha_Consumo_PrefTellaNoEditorCheck.Appearance = Appearance1
        Me.Fecha_Consumo_PrefTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_Consumo_PrefTellaNoEditorCheck.BitAsociado = CType(0, Short)
        Me.Fecha_Consumo_PrefTellaNoEditorCheck.BloquearEdicion = False
        Me.Fecha_Consumo_PrefTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Fecha_Consumo_Pref", True))
        Me.Fecha_Consumo_PrefTellaNoEditorCheck.Location = New System.Drawing.Point(230, 61)
        Me.Fecha_Consumo_PrefTellaNoEditorCheck.Name = "Fecha_Consumo_PrefTellaNoEditorCheck"
        Me.Fecha_Consumo_PrefTellaNoEditorCheck.Size = New System.Drawing.Size(23, 20)
        Me.Fecha_Consumo_PrefTellaNoEditorCheck.TabIndex = 9
        '
        'ExpiryCheck
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ExpiryCheck.Appearance = Appearance2
        Me.ExpiryCheck.BackColor = System.Drawing.Color.Transparent
        Me.ExpiryCheck.BitAsociado = CType(0, Short)
        Me.ExpiryCheck.BloquearEdicion = False
        Me.ExpiryCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Caducidad", True))
        Me.ExpiryCheck.Location = New System.Drawing.Point(230, 37)
        Me.ExpiryCheck.Name = "CaducidadTellaNoEditorCheck"
        Me.ExpiryCheck.Size = New System.Drawing.Size(23, 20)
        Me.ExpiryCheck.TabIndex = 7
        '
        'CaducidadLabel
        '
        Me.CaducidadLabel.AutoSize = True
        Me.CaducidadLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaducidadLabel.Location = New System.Drawing.Point(36, 40)
        Me.CaducidadLabel.Name = "CaducidadLabel"
        Me.CaducidadLabel.Size = New System.Drawing.Size(67, 15)
        Me.CaducidadLabel.TabIndex = 6
        Me.CaducidadLabel.Text = "Caducidad"
        '
        'ExpiryDateCheck
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ExpiryDateCheck.Appearance = Appearance3
        Me.ExpiryDateCheck.BackColor = System.Drawing.Color.Transparent
        Me.ExpiryDateCheck.BitAsociado = CType(0, Short)
        Me.ExpiryDateCheck.BloquearEdicion = False
        Me.ExpiryDateCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Fecha_Caducidad", True))
        Me.ExpiryDateCheck.Location = New System.Drawing.Point(230, 12)
        Me.ExpiryDateCheck.Name = "Fecha_CaducidadTellaNoEditorCheck"
        Me.ExpiryDateCheck.Size = New System.Drawing.Size(23, 20)
        Me.ExpiryDateCheck.TabIndex = 5
        '
        'Fecha_CaducidadLabel
        '
        Me.Fecha_CaducidadLabel.AutoSize = True
        Me.Fecha_CaducidadLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_CaducidadLabel.Location = New System.Drawing.Point(36, 15)
        Me.Fecha_CaducidadLabel.Name = "Fecha_CaducidadLabel"
        Me.Fecha_CaducidadLabel.Size = New System.Drawing.Size(121, 15)
        Me.Fecha_CaducidadLabel.TabIndex = 4
        Me.Fecha_CaducidadLabel.Text = "Fecha de Caducidad"
        '
        'NameEditor
        '
        Me.NameEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Nombre", True))
        Me.NameEditor.Location = New System.Drawing.Point(296, 25)
        Me.NameEditor.Name = "NombreTellaNoEditorTexto"
        Me.NameEditor.Size = New System.Drawing.Size(371, 22)
        Me.NameEditor.TabIndex = 83
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.BackColor = System.Drawing.Color.Transparent
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(247, 25)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 82
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(29, 202)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 15)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "1"
        '
        'PerfilLabel
        '
        Me.PerfilLabel.AutoSize = True
        Me.PerfilLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilLabel.Location = New System.Drawing.Point(32, 29)
        Me.PerfilLabel.Name = "PerfilLabel"
        Me.PerfilLabel.Size = New System.Drawing.Size(96, 15)
        Me.PerfilLabel.TabIndex = 0
        Me.PerfilLabel.Text = "Código de Perfil"
        '
        'ProfileEditor
        '
        Me.ProfileEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Perfil", True))
        Me.ProfileEditor.Location = New System.Drawing.Point(165, 25)
        Me.ProfileEditor.Name = "PerfilTellaNoEditorNumerico"
        Me.ProfileEditor.Size = New System.Drawing.Size(76, 22)
        Me.ProfileEditor.TabIndex = 1
        Me.ProfileEditor.Value = Nothing
        '
        'Fecha_EnvasadoLabel
        '
        Me.Fecha_EnvasadoLabel.AutoSize = True
        Me.Fecha_EnvasadoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_EnvasadoLabel.Location = New System.Drawing.Point(479, 65)
        Me.Fecha_EnvasadoLabel.Name = "Fecha_EnvasadoLabel"
        Me.Fecha_EnvasadoLabel.Size = New System.Drawing.Size(116, 15)
        Me.Fecha_EnvasadoLabel.TabIndex = 12
        Me.Fecha_EnvasadoLabel.Text = "Fecha de Envasado"
        '
        'PackagingDateCheck
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PackagingDateCheck.Appearance = Appearance4
        Me.PackagingDateCheck.BackColor = System.Drawing.Color.Transparent
        Me.PackagingDateCheck.BitAsociado = CType(0, Short)
        Me.PackagingDateCheck.BloquearEdicion = False
        Me.PackagingDateCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Fecha_Envasado", True))
        Me.PackagingDateCheck.Location = New System.Drawing.Point(620, 62)
        Me.PackagingDateCheck.Name = "Fecha_EnvasadoTellaNoEditorCheck"
        Me.PackagingDateCheck.Size = New System.Drawing.Size(30, 20)
        Me.PackagingDateCheck.TabIndex = 13
        '
        'Fecha_ProduccionLabel
        '
        Me.Fecha_ProduccionLabel.AutoSize = True
        Me.Fecha_ProduccionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_ProduccionLabel.Location = New System.Drawing.Point(479, 91)
        Me.Fecha_ProduccionLabel.Name = "Fecha_ProduccionLabel"
        Me.Fecha_ProduccionLabel.Size = New System.Drawing.Size(126, 15)
        Me.Fecha_ProduccionLabel.TabIndex = 14
        Me.Fecha_ProduccionLabel.Text = "Fecha de Producción"
        '
        'ProductionDateCheck
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ProductionDateCheck.Appearance = Appearance5
        Me.ProductionDateCheck.BackColor = System.Drawing.Color.Transparent
        Me.ProductionDateCheck.BitAsociado = CType(0, Short)
        Me.ProductionDateCheck.BloquearEdicion = False
        Me.ProductionDateCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Fecha_Produccion", True))
        Me.ProductionDateCheck.Location = New System.Drawing.Point(620, 88)
        Me.ProductionDateCheck.Name = "Fecha_ProduccionTellaNoEditorCheck"
        Me.ProductionDateCheck.Size = New System.Drawing.Size(30, 20)
        Me.ProductionDateCheck.TabIndex = 15
        '
        'Lugar_despieceLabel
        '
        Me.Lugar_despieceLabel.AutoSize = True
        Me.Lugar_despieceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lugar_despieceLabel.Location = New System.Drawing.Point(479, 117)
        Me.Lugar_despieceLabel.Name = "Lugar_despieceLabel"
        Me.Lugar_despieceLabel.Size = New System.Drawing.Size(113, 15)
        Me.Lugar_despieceLabel.TabIndex = 16
        Me.Lugar_despieceLabel.Text = "Lugar de Despiece"
        '
        'CutPlaceCheck
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CutPlaceCheck.Appearance = Appearance6
        Me.CutPlaceCheck.BackColor = System.Drawing.Color.Transparent
        Me.CutPlaceCheck.BitAsociado = CType(0, Short)
        Me.CutPlaceCheck.BloquearEdicion = False
        Me.CutPlaceCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Lugar_despiece", True))
        Me.CutPlaceCheck.Location = New System.Drawing.Point(620, 114)
        Me.CutPlaceCheck.Name = "Lugar_despieceTellaNoEditorCheck"
        Me.CutPlaceCheck.Size = New System.Drawing.Size(29, 20)
        Me.CutPlaceCheck.TabIndex = 17
        '
        'RutaLabel
        '
        Me.RutaLabel.AutoSize = True
        Me.RutaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RutaLabel.Location = New System.Drawing.Point(479, 142)
        Me.RutaLabel.Name = "RutaLabel"
        Me.RutaLabel.Size = New System.Drawing.Size(33, 15)
        Me.RutaLabel.TabIndex = 18
        Me.RutaLabel.Text = "Ruta"
        '
        'PathCheck
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PathCheck.Appearance = Appearance7
        Me.PathCheck.BackColor = System.Drawing.Color.Transparent
        Me.PathCheck.BitAsociado = CType(0, Short)
        Me.PathCheck.BloquearEdicion = False
        Me.PathCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Ruta", True))
        Me.PathCheck.Location = New System.Drawing.Point(620, 139)
        Me.PathCheck.Name = "RutaTellaNoEditorCheck"
        Me.PathCheck.Size = New System.Drawing.Size(29, 20)
        Me.PathCheck.TabIndex = 19
        '
        'Pregunta1Label
        '
        Me.Pregunta1Label.AutoSize = True
        Me.Pregunta1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pregunta1Label.Location = New System.Drawing.Point(44, 170)
        Me.Pregunta1Label.Name = "Pregunta1Label"
        Me.Pregunta1Label.Size = New System.Drawing.Size(59, 15)
        Me.Pregunta1Label.TabIndex = 20
        Me.Pregunta1Label.Text = "Pregunta"
        '
        'Question1Check
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Question1Check.Appearance = Appearance8
        Me.Question1Check.BackColor = System.Drawing.Color.Transparent
        Me.Question1Check.BitAsociado = CType(0, Short)
        Me.Question1Check.BloquearEdicion = False
        Me.Question1Check.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta1", True))
        Me.Question1Check.Location = New System.Drawing.Point(49, 199)
        Me.Question1Check.Name = "Pregunta1TellaNoEditorCheck"
        Me.Question1Check.Size = New System.Drawing.Size(23, 20)
        Me.Question1Check.TabIndex = 21
        '
        'Descripcion_Pregunta1Label
        '
        Me.Descripcion_Pregunta1Label.AutoSize = True
        Me.Descripcion_Pregunta1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion_Pregunta1Label.Location = New System.Drawing.Point(123, 170)
        Me.Descripcion_Pregunta1Label.Name = "Descripcion_Pregunta1Label"
        Me.Descripcion_Pregunta1Label.Size = New System.Drawing.Size(130, 15)
        Me.Descripcion_Pregunta1Label.TabIndex = 22
        Me.Descripcion_Pregunta1Label.Text = "Descripción Pregunta"
        '
        'Question1DescriptionEditor
        '
        Me.Question1DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta1", True))
        Me.Question1DescriptionEditor.Location = New System.Drawing.Point(126, 197)
        Me.Question1DescriptionEditor.Name = "Descripcion_Pregunta1TellaNoEditorTexto"
        Me.Question1DescriptionEditor.Size = New System.Drawing.Size(541, 22)
        Me.Question1DescriptionEditor.TabIndex = 23
        '
        'Pregunta2Label
        '
        Me.Pregunta2Label.AutoSize = True
        Me.Pregunta2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pregunta2Label.Location = New System.Drawing.Point(29, 225)
        Me.Pregunta2Label.Name = "Pregunta2Label"
        Me.Pregunta2Label.Size = New System.Drawing.Size(14, 15)
        Me.Pregunta2Label.TabIndex = 24
        Me.Pregunta2Label.Text = "2"
        '
        'Pregunta2TellaNoEditorCheck
        '
        Appearance40.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Pregunta2TellaNoEditorCheck.Appearance = Appearance40
        Me.Pregunta2TellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta2TellaNoEditorCheck.BitAsociado = CType(0, Short)
        Me.Pregunta2TellaNoEditorCheck.BloquearEdicion = False
        Me.Pregunta2TellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta2", True))
        Me.Pregunta2TellaNoEditorCheck.Location = New System.Drawing.Point(49, 225)
        Me.Pregunta2TellaNoEditorCheck.Name = "Pregunta2TellaNoEditorCheck"
        Me.Pregunta2TellaNoEditorCheck.Size = New System.Drawing.Size(26, 20)
        Me.Pregunta2TellaNoEditorCheck.TabIndex = 25
        '
        'Question2DescriptionEditor
        '
        Me.Question2DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta2", True))
        Me.Question2DescriptionEditor.Location = New System.Drawing.Point(126, 225)
        Me.Question2DescriptionEditor.Name = "Descripcion_Pregunta2TellaNoEditorTexto"
        Me.Question2DescriptionEditor.Size = New System.Drawing.Size(541, 22)
        Me.Question2DescriptionEditor.TabIndex = 27
        '
        'Pregunta3Label
        '
        Me.Pregunta3Label.AutoSize = True
        Me.Pregunta3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pregunta3Label.Location = New System.Drawing.Point(29, 251)
        Me.Pregunta3Label.Name = "Pregunta3Label"
        Me.Pregunta3Label.Size = New System.Drawing.Size(14, 15)
        Me.Pregunta3Label.TabIndex = 28
        Me.Pregunta3Label.Text = "3"
        '
        'Pregunta3TellaNoEditorCheck
        '
        Appearance41.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Pregunta3TellaNoEditorCheck.Appearance = Appearance41
        Me.Pregunta3TellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta3TellaNoEditorCheck.BitAsociado = CType(0, Short)
        Me.Pregunta3TellaNoEditorCheck.BloquearEdicion = False
        Me.Pregunta3TellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta3", True))
        Me.Pregunta3TellaNoEditorCheck.Location = New System.Drawing.Point(49, 251)
        Me.Pregunta3TellaNoEditorCheck.Name = "Pregunta3TellaNoEditorCheck"
        Me.Pregunta3TellaNoEditorCheck.Size = New System.Drawing.Size(26, 20)
        Me.Pregunta3TellaNoEditorCheck.TabIndex = 29
        '
        'Question3DescriptionEditor
        '
        Me.Question3DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta3", True))
        Me.Question3DescriptionEditor.Location = New System.Drawing.Point(126, 253)
        Me.Question3DescriptionEditor.Name = "Descripcion_Pregunta3TellaNoEditorTexto"
        Me.Question3DescriptionEditor.Size = New System.Drawing.Size(541, 22)
        Me.Question3DescriptionEditor.TabIndex = 31
        '
        'Pregunta4Label
        '
        Me.Pregunta4Label.AutoSize = True
        Me.Pregunta4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pregunta4Label.Location = New System.Drawing.Point(29, 281)
        Me.Pregunta4Label.Name = "Pregunta4Label"
        Me.Pregunta4Label.Size = New System.Drawing.Size(14, 15)
        Me.Pregunta4Label.TabIndex = 32
        Me.Pregunta4Label.Text = "4"
        '
        'Pregunta4TellaNoEditorCheck
        '
        Appearance42.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Pregunta4TellaNoEditorCheck.Appearance = Appearance42
        Me.Pregunta4TellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta4TellaNoEditorCheck.BitAsociado = CType(0, Short)
        Me.Pregunta4TellaNoEditorCheck.BloquearEdicion = False
        Me.Pregunta4TellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta4", True))
        Me.Pregunta4TellaNoEditorCheck.Location = New System.Drawing.Point(49, 281)
        Me.Pregunta4TellaNoEditorCheck.Name = "Pregunta4TellaNoEditorCheck"
        Me.Pregunta4TellaNoEditorCheck.Size = New System.Drawing.Size(26, 20)
        Me.Pregunta4TellaNoEditorCheck.TabIndex = 33
        '
        'Question4DescriptionEditor
        '
        Me.Question4DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta4", True))
        Me.Question4DescriptionEditor.Location = New System.Drawing.Point(126, 281)
        Me.Question4DescriptionEditor.Name = "Descripcion_Pregunta4TellaNoEditorTexto"
        Me.Question4DescriptionEditor.Size = New System.Drawing.Size(541, 22)
        Me.Question4DescriptionEditor.TabIndex = 35
        '
        'Pregunta5Label
        '
        Me.Pregunta5Label.AutoSize = True
        Me.Pregunta5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pregunta5Label.Location = New System.Drawing.Point(29, 309)
        Me.Pregunta5Label.Name = "Pregunta5Label"
        Me.Pregunta5Label.Size = New System.Drawing.Size(14, 15)
        Me.Pregunta5Label.TabIndex = 36
        Me.Pregunta5Label.Text = "5"
        '
        'Pregunta5TellaNoEditorCheck
        '
        Appearance43.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Pregunta5TellaNoEditorCheck.Appearance = Appearance43
        Me.Pregunta5TellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta5TellaNoEditorCheck.BitAsociado = CType(0, Short)
        Me.Pregunta5TellaNoEditorCheck.BloquearEdicion = False
        Me.Pregunta5TellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta5", True))
        Me.Pregunta5TellaNoEditorCheck.Location = New System.Drawing.Point(49, 309)
        Me.Pregunta5TellaNoEditorCheck.Name = "Pregunta5TellaNoEditorCheck"
        Me.Pregunta5TellaNoEditorCheck.Size = New System.Drawing.Size(26, 20)
        Me.Pregunta5TellaNoEditorCheck.TabIndex = 37
        '
        'Question5DescriptionEditor
        '
        Me.Question5DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta5", True))
        Me.Question5DescriptionEditor.Location = New System.Drawing.Point(126, 309)
        Me.Question5DescriptionEditor.Name = "Descripcion_Pregunta5TellaNoEditorTexto"
        Me.Question5DescriptionEditor.Size = New System.Drawing.Size(541, 22)
        Me.Question5DescriptionEditor.TabIndex = 39
        '
        'Pregunta6Label
        '
        Me.Pregunta6Label.AutoSize = True
        Me.Pregunta6Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pregunta6Label.Location = New System.Drawing.Point(29, 337)
        Me.Pregunta6Label.Name = "Pregunta6Label"
        Me.Pregunta6Label.Size = New System.Drawing.Size(14, 15)
        Me.Pregunta6Label.TabIndex = 40
        Me.Pregunta6Label.Text = "6"
        '
        'Pregunta6TellaNoEditorCheck
        '
        Appearance44.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Pregunta6TellaNoEditorCheck.Appearance = Appearance44
        Me.Pregunta6TellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta6TellaNoEditorCheck.BitAsociado = CType(0, Short)
        Me.Pregunta6TellaNoEditorCheck.BloquearEdicion = False
        Me.Pregunta6TellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta6", True))
        Me.Pregunta6TellaNoEditorCheck.Location = New System.Drawing.Point(49, 337)
        Me.Pregunta6TellaNoEditorCheck.Name = "Pregunta6TellaNoEditorCheck"
        Me.Pregunta6TellaNoEditorCheck.Size = New System.Drawing.Size(26, 20)
        Me.Pregunta6TellaNoEditorCheck.TabIndex = 41
        '
        'Question6DescriptionEditor
        '
        Me.Question6DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta6", True))
        Me.Question6DescriptionEditor.Location = New System.Drawing.Point(126, 337)
        Me.Question6DescriptionEditor.Name = "Descripcion_Pregunta6TellaNoEditorTexto"
        Me.Question6DescriptionEditor.Size = New System.Drawing.Size(541, 22)
        Me.Question6DescriptionEditor.TabIndex = 43
        '
        'Pregunta7Label
        '
        Me.Pregunta7Label.AutoSize = True
        Me.Pregunta7Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pregunta7Label.Location = New System.Drawing.Point(29, 365)
        Me.Pregunta7Label.Name = "Pregunta7Label"
        Me.Pregunta7Label.Size = New System.Drawing.Size(14, 15)
        Me.Pregunta7Label.TabIndex = 44
        Me.Pregunta7Label.Text = "7"
        '
        'Pregunta7TellaNoEditorCheck
        '
        Appearance45.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Pregunta7TellaNoEditorCheck.Appearance = Appearance45
        Me.Pregunta7TellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta7TellaNoEditorCheck.BitAsociado = CType(0, Short)
        Me.Pregunta7TellaNoEditorCheck.BloquearEdicion = False
        Me.Pregunta7TellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta7", True))
        Me.Pregunta7TellaNoEditorCheck.Location = New System.Drawing.Point(49, 365)
        Me.Pregunta7TellaNoEditorCheck.Name = "Pregunta7TellaNoEditorCheck"
        Me.Pregunta7TellaNoEditorCheck.Size = New System.Drawing.Size(26, 20)
        Me.Pregunta7TellaNoEditorCheck.TabIndex = 45
        '
        'Question7DescriptionEditor
        '
        Me.Question7DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta7", True))
        Me.Question7DescriptionEditor.Location = New System.Drawing.Point(126, 365)
        Me.Question7DescriptionEditor.Name = "Descripcion_Pregunta7TellaNoEditorTexto"
        Me.Question7DescriptionEditor.Size = New System.Drawing.Size(541, 22)
        Me.Question7DescriptionEditor.TabIndex = 47
        '
        'Pregunta8Label
        '
        Me.Pregunta8Label.AutoSize = True
        Me.Pregunta8Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pregunta8Label.Location = New System.Drawing.Point(29, 393)
        Me.Pregunta8Label.Name = "Pregunta8Label"
        Me.Pregunta8Label.Size = New System.Drawing.Size(14, 15)
        Me.Pregunta8Label.TabIndex = 48
        Me.Pregunta8Label.Text = "8"
        '
        'Pregunta8TellaNoEditorCheck
        '
        Appearance46.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Pregunta8TellaNoEditorCheck.Appearance = Appearance46
        Me.Pregunta8TellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta8TellaNoEditorCheck.BitAsociado = CType(0, Short)
        Me.Pregunta8TellaNoEditorCheck.BloquearEdicion = False
        Me.Pregunta8TellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta8", True))
        Me.Pregunta8TellaNoEditorCheck.Location = New System.Drawing.Point(49, 393)
        Me.Pregunta8TellaNoEditorCheck.Name = "Pregunta8TellaNoEditorCheck"
        Me.Pregunta8TellaNoEditorCheck.Size = New System.Drawing.Size(23, 20)
        Me.Pregunta8TellaNoEditorCheck.TabIndex = 49
        '
        'Question8DescriptionEditor
        '
        Me.Question8DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta8", True))
        Me.Question8DescriptionEditor.Location = New System.Drawing.Point(126, 393)
        Me.Question8DescriptionEditor.Name = "Descripcion_Pregunta8TellaNoEditorTexto"
        Me.Question8DescriptionEditor.Size = New System.Drawing.Size(541, 22)
        Me.Question8DescriptionEditor.TabIndex = 51
        '
        'Pregunta9Label
        '
        Me.Pregunta9Label.AutoSize = True
        Me.Pregunta9Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pregunta9Label.Location = New System.Drawing.Point(29, 421)
        Me.Pregunta9Label.Name = "Pregunta9Label"
        Me.Pregunta9Label.Size = New System.Drawing.Size(14, 15)
        Me.Pregunta9Label.TabIndex = 52
        Me.Pregunta9Label.Text = "9"
        '
        'Pregunta9TellaNoEditorCheck
        '
        Appearance47.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Pregunta9TellaNoEditorCheck.Appearance = Appearance47
        Me.Pregunta9TellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta9TellaNoEditorCheck.BitAsociado = CType(0, Short)
        Me.Pregunta9TellaNoEditorCheck.BloquearEdicion = False
        Me.Pregunta9TellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta9", True))
        Me.Pregunta9TellaNoEditorCheck.Location = New System.Drawing.Point(49, 421)
        Me.Pregunta9TellaNoEditorCheck.Name = "Pregunta9TellaNoEditorCheck"
        Me.Pregunta9TellaNoEditorCheck.Size = New System.Drawing.Size(23, 20)
        Me.Pregunta9TellaNoEditorCheck.TabIndex = 53
        '
        'Question9DescriptionEditor
        '
        Me.Question9DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta9", True))
        Me.Question9DescriptionEditor.Location = New System.Drawing.Point(126, 421)
        Me.Question9DescriptionEditor.Name = "Descripcion_Pregunta9TellaNoEditorTexto"
        Me.Question9DescriptionEditor.Size = New System.Drawing.Size(541, 22)
        Me.Question9DescriptionEditor.TabIndex = 55
        '
        'Pregunta10Label
        '
        Me.Pregunta10Label.AutoSize = True
        Me.Pregunta10Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pregunta10Label.Location = New System.Drawing.Point(22, 449)
        Me.Pregunta10Label.Name = "Pregunta10Label"
        Me.Pregunta10Label.Size = New System.Drawing.Size(21, 15)
        Me.Pregunta10Label.TabIndex = 56
        Me.Pregunta10Label.Text = "10"
        '
        'Pregunta10TellaNoEditorCheck
        '
        Appearance48.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Pregunta10TellaNoEditorCheck.Appearance = Appearance48
        Me.Pregunta10TellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta10TellaNoEditorCheck.BitAsociado = CType(0, Short)
        Me.Pregunta10TellaNoEditorCheck.BloquearEdicion = False
        Me.Pregunta10TellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta10", True))
        Me.Pregunta10TellaNoEditorCheck.Location = New System.Drawing.Point(49, 449)
        Me.Pregunta10TellaNoEditorCheck.Name = "Pregunta10TellaNoEditorCheck"
        Me.Pregunta10TellaNoEditorCheck.Size = New System.Drawing.Size(23, 20)
        Me.Pregunta10TellaNoEditorCheck.TabIndex = 57
        '
        'Question10DescriptionEditor
        '
        Me.Question10DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta10", True))
        Me.Question10DescriptionEditor.Location = New System.Drawing.Point(126, 449)
        Me.Question10DescriptionEditor.Name = "Descripcion_Pregunta10TellaNoEditorTexto"
        Me.Question10DescriptionEditor.Size = New System.Drawing.Size(541, 22)
        Me.Question10DescriptionEditor.TabIndex = 59
        '
        'Pregunta_ExtensaLabel
        '
        Me.Pregunta_ExtensaLabel.AutoSize = True
        Me.Pregunta_ExtensaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pregunta_ExtensaLabel.Location = New System.Drawing.Point(33, 490)
        Me.Pregunta_ExtensaLabel.Name = "Pregunta_ExtensaLabel"
        Me.Pregunta_ExtensaLabel.Size = New System.Drawing.Size(108, 15)
        Me.Pregunta_ExtensaLabel.TabIndex = 60
        Me.Pregunta_ExtensaLabel.Text = "Pregunta Extensa"
        '
        'Pregunta_ExtensaTellaNoEditorCheck
        '
        Appearance49.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Pregunta_ExtensaTellaNoEditorCheck.Appearance = Appearance49
        Me.Pregunta_ExtensaTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.Pregunta_ExtensaTellaNoEditorCheck.BitAsociado = CType(0, Short)
        Me.Pregunta_ExtensaTellaNoEditorCheck.BloquearEdicion = False
        Me.Pregunta_ExtensaTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Pregunta_Extensa", True))
        Me.Pregunta_ExtensaTellaNoEditorCheck.Location = New System.Drawing.Point(165, 489)
        Me.Pregunta_ExtensaTellaNoEditorCheck.Name = "Pregunta_ExtensaTellaNoEditorCheck"
        Me.Pregunta_ExtensaTellaNoEditorCheck.Size = New System.Drawing.Size(23, 17)
        Me.Pregunta_ExtensaTellaNoEditorCheck.TabIndex = 61
        '
        'LongQuestionDescriptionEditor
        '
        Me.LongQuestionDescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileBindingSource, "Descripcion_Pregunta_Extensa", True))
        Me.LongQuestionDescriptionEditor.Location = New System.Drawing.Point(198, 485)
        Me.LongQuestionDescriptionEditor.Multiline = True
        Me.LongQuestionDescriptionEditor.Name = "Descripcion_Pregunta_ExtensaTellaNoEditorTexto"
        Me.LongQuestionDescriptionEditor.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.LongQuestionDescriptionEditor.Size = New System.Drawing.Size(469, 69)
        Me.LongQuestionDescriptionEditor.TabIndex = 63
        '
        'Ruta_Fichero_AnexoLabel
        '
        Me.Ruta_Fichero_AnexoLabel.AutoSize = True
        Me.Ruta_Fichero_AnexoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ruta_Fichero_AnexoLabel.Location = New System.Drawing.Point(32, 569)
        Me.Ruta_Fichero_AnexoLabel.Name = "Ruta_Fichero_AnexoLabel"
        Me.Ruta_Fichero_AnexoLabel.Size = New System.Drawing.Size(117, 15)
        Me.Ruta_Fichero_AnexoLabel.TabIndex = 64
        Me.Ruta_Fichero_AnexoLabel.Text = "Ruta Fichero Anexo"
        '
        'AttachmentPathCheck
        '
        Appearance57.BackColorDisabled = System.Drawing.Color.Transparent
        Me.AttachmentPathCheck.Appearance = Appearance57
        Me.AttachmentPathCheck.BackColor = System.Drawing.Color.Transparent
        Me.AttachmentPathCheck.BitAsociado = CType(0, Short)
        Me.AttachmentPathCheck.BloquearEdicion = False
        Me.AttachmentPathCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProfileBindingSource, "Ruta_Fichero_Anexo", True))
        Me.AttachmentPathCheck.Location = New System.Drawing.Point(165, 568)
        Me.AttachmentPathCheck.Name = "Ruta_Fichero_AnexoTellaNoEditorCheck"
        Me.AttachmentPathCheck.Size = New System.Drawing.Size(23, 17)
        Me.AttachmentPathCheck.TabIndex = 65
        '
        'MainTabControl
        '
        Appearance58.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance58
        Me.MainTabControl.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance59.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance59.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance59.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance59.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance59.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabControl.Appearance = Appearance59
        Appearance60.BackColor = System.Drawing.Color.White
        Appearance60.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance60.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance60.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance60.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance60.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabControl.ClientAreaAppearance = Appearance60
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 47)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1})
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(723, 628)
        Me.MainTabControl.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.GroupBox1)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(719, 602)
        '
        'LotesPerfilesForm
        '
        Me.ClientSize = New System.Drawing.Size(736, 682)
        Me.Name = "FormLotesPerfiles"
        Me.Text = "PERFILES DE LOTES"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Question1DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Question2DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Question3DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Question4DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Question5DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Question6DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Question7DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Question8DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Question9DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Question10DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongQuestionDescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ProfileEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProfileDataSet As CapaDatos_Stocks.DsLotesPerfiles
    Friend WithEvents ExpiryCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ExpiryDateCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Fecha_Consumo_PrefTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PreferredConsumptionCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PackagingDateCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ProductionDateCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CutPlaceCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PathCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Question1Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Question1DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta2TellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Question2DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta3TellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Question3DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta4TellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Question4DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta5TellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Question5DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta6TellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Question6DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta7TellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Question7DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta8TellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Question8DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta9TellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Question9DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta10TellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Question10DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Pregunta_ExtensaTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LongQuestionDescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AttachmentPathCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents NameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PerfilLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_CaducidadLabel As System.Windows.Forms.Label
    Friend WithEvents CaducidadLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_Consumo_PrefLabel As System.Windows.Forms.Label
    Friend WithEvents Consumo_PrefLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_EnvasadoLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_ProduccionLabel As System.Windows.Forms.Label
    Friend WithEvents Lugar_despieceLabel As System.Windows.Forms.Label
    Friend WithEvents RutaLabel As System.Windows.Forms.Label
    Friend WithEvents Pregunta1Label As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Pregunta1Label As System.Windows.Forms.Label
    Friend WithEvents Pregunta2Label As System.Windows.Forms.Label
    Friend WithEvents Pregunta3Label As System.Windows.Forms.Label
    Friend WithEvents Pregunta4Label As System.Windows.Forms.Label
    Friend WithEvents Pregunta5Label As System.Windows.Forms.Label
    Friend WithEvents Pregunta6Label As System.Windows.Forms.Label
    Friend WithEvents Pregunta7Label As System.Windows.Forms.Label
    Friend WithEvents Pregunta8Label As System.Windows.Forms.Label
    Friend WithEvents Pregunta9Label As System.Windows.Forms.Label
    Friend WithEvents Pregunta10Label As System.Windows.Forms.Label
    Friend WithEvents Pregunta_ExtensaLabel As System.Windows.Forms.Label
    Friend WithEvents Ruta_Fichero_AnexoLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
