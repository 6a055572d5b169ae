<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InitialBatchesForm
    Inherits CapaUtil.FormBaseVisualConPie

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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTLotesInicialesCab", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DTLotesInicialesCab_DTLotesInicialesLin")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTLotesInicialesCab_DTLotesInicialesLin", 0)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LoadTableButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CreateBatchesButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PalletSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.PalletLabel = New CapaUtil.TellaNoLabelAsociado
        Me.PalletNumeric = New CapaUtil.TellaNoEditorNumerico
        Me.Label2 = New System.Windows.Forms.Label
        Me.ArticleSearchButton2 = New CapaUtil.TellaNoBotonBuscador
        Me.ArticleLabel2 = New CapaUtil.TellaNoLabelAsociado
        Me.ArticleUnitNumeric2 = New CapaUtil.TellaNoEditorNumerico
        Me.ToArticleLabel = New System.Windows.Forms.Label
        Me.ArticleSearchButton1 = New CapaUtil.TellaNoBotonBuscador
        Me.ArticleLabel1 = New CapaUtil.TellaNoLabelAsociado
        Me.ArticleUnitNumeric1 = New CapaUtil.TellaNoEditorNumerico
        Me.Label8 = New System.Windows.Forms.Label
        Me.SubfamilySearchButton2 = New CapaUtil.TellaNoBotonBuscador
        Me.SubfamilyLabel2 = New CapaUtil.TellaNoLabelAsociado
        Me.SubfamilyUnitNumeric2 = New CapaUtil.TellaNoEditorNumerico
        Me.Label5 = New System.Windows.Forms.Label
        Me.SubfamilySearchButton1 = New CapaUtil.TellaNoBotonBuscador
        Me.SubfamilyLabel1 = New CapaUtil.TellaNoLabelAsociado
        Me.SubfamilyUnitNumeric1 = New CapaUtil.TellaNoEditorNumerico
        Me.FromSubfamilyLabel = New System.Windows.Forms.Label
        Me.FamilySearchButton2 = New CapaUtil.TellaNoBotonBuscador
        Me.FamilyLabel2 = New CapaUtil.TellaNoLabelAsociado
        Me.FamilyUnitNumeric2 = New CapaUtil.TellaNoEditorNumerico
        Me.Label3 = New System.Windows.Forms.Label
        Me.FamilySearchButton1 = New CapaUtil.TellaNoBotonBuscador
        Me.FamilyLabel1 = New CapaUtil.TellaNoLabelAsociado
        Me.FamilyUnitNumeric1 = New CapaUtil.TellaNoEditorNumerico
        Me.Label4 = New System.Windows.Forms.Label
        Me.SelectionDataSet = New CapaDatos_Stocks.DsLotesSeleccion
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UG = New CapaUtil.TellaNoGrid
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PalletNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleUnitNumeric2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleUnitNumeric1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyUnitNumeric2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyUnitNumeric1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyUnitNumeric2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyUnitNumeric1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectionDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.LoadTableButton)
        Me.PanelPie.Controls.Add(Me.DeleteButton)
        Me.PanelPie.Controls.Add(Me.CreateBatchesButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 378)
        Me.PanelPie.Size = New System.Drawing.Size(794, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(794, 447)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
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
        Me.HelpButton.Location = New System.Drawing.Point(182, 13)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance1
        Me.HelpButton.Size = New System.Drawing.Size(134, 41)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'LoadTableButton
        '
        Me.LoadTableButton.Appearance = Appearance2
        Me.LoadTableButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadTableButton.ConHover = True
        Me.LoadTableButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadTableButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadTableButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadTableButton.Image = Nothing
        Me.LoadTableButton.Location = New System.Drawing.Point(476, 13)
        Me.LoadTableButton.Name = "TellaNoBotonSinFoco1"
        Me.LoadTableButton.PressedAppearance = Appearance2
        Me.LoadTableButton.Size = New System.Drawing.Size(134, 41)
        Me.LoadTableButton.TabIndex = 3
        Me.LoadTableButton.Text = "CARGAR TABLA"
        Me.LoadTableButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadTableButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'CreateBatchesButton
        '
        Me.CreateBatchesButton.Appearance = Appearance3
        Me.CreateBatchesButton.BackColor = System.Drawing.Color.Transparent
        Me.CreateBatchesButton.ConHover = True
        Me.CreateBatchesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CreateBatchesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateBatchesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CreateBatchesButton.Image = Nothing
        Me.CreateBatchesButton.Location = New System.Drawing.Point(623, 13)
        Me.CreateBatchesButton.Name = "btnCrear"
        Me.CreateBatchesButton.PressedAppearance = Appearance3
        Me.CreateBatchesButton.Size = New System.Drawing.Size(134, 41)
        Me.CreateBatchesButton.TabIndex = 2
        Me.CreateBatchesButton.Text = "CREAR LOTES"
        Me.CreateBatchesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CreateBatchesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(35, 13)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(134, 41)
        Me.ExitButton.TabIndex = 0
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'DeleteButton
        '
        Me.DeleteButton.Appearance = Appearance5
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(329, 13)
        Me.DeleteButton.Name = "btnBorrar"
        Me.DeleteButton.PressedAppearance = Appearance5
        Me.DeleteButton.Size = New System.Drawing.Size(134, 41)
        Me.DeleteButton.TabIndex = 1
        Me.DeleteButton.Text = "BORRAR"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PalletSearchButton)
        Me.GroupBox2.Controls.Add(Me.PalletLabel)
        Me.GroupBox2.Controls.Add(Me.PalletNumeric)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ArticleSearchButton2)
        Me.GroupBox2.Controls.Add(Me.ArticleLabel2)
        Me.GroupBox2.Controls.Add(Me.ArticleUnitNumeric2)
        Me.GroupBox2.Controls.Add(Me.ToArticleLabel)
        Me.GroupBox2.Controls.Add(Me.ArticleSearchButton1)
        Me.GroupBox2.Controls.Add(Me.ArticleLabel1)
        Me.GroupBox2.Controls.Add(Me.ArticleUnitNumeric1)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.SubfamilySearchButton2)
        Me.GroupBox2.Controls.Add(Me.SubfamilyLabel2)
        Me.GroupBox2.Controls.Add(Me.SubfamilyUnitNumeric2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.SubfamilySearchButton1)
        Me.GroupBox2.Controls.Add(Me.SubfamilyLabel1)
        Me.GroupBox2.Controls.Add(Me.SubfamilyUnitNumeric1)
        Me.GroupBox2.Controls.Add(Me.FromSubfamilyLabel)
        Me.GroupBox2.Controls.Add(Me.FamilySearchButton2)
        Me.GroupBox2.Controls.Add(Me.FamilyLabel2)
        Me.GroupBox2.Controls.Add(Me.FamilyUnitNumeric2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.FamilySearchButton1)
        Me.GroupBox2.Controls.Add(Me.FamilyLabel1)
        Me.GroupBox2.Controls.Add(Me.FamilyUnitNumeric1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(765, 132)
        Me.GroupBox2.TabIndex = 97
        Me.GroupBox2.TabStop = False
        '
        'PalletSearchButton
        '
        Me.PalletSearchButton.CausesValidation = False
        Me.PalletSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PalletSearchButton.Cfg02_TablaSQL = Nothing
        Me.PalletSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PalletSearchButton.Cfg04_WhereSQL = ""
        Me.PalletSearchButton.Cfg05_OrderBySQL = ""
        Me.PalletSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PalletSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PalletSearchButton.Location = New System.Drawing.Point(571, 101)
        Me.PalletSearchButton.Name = "PTBuscar"
        Me.PalletSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.PalletSearchButton.TabIndex = 443
        Me.PalletSearchButton.TabStop = False
        Me.PalletSearchButton.Text = "..."
        Me.PalletSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PalletSearchButton.UseVisualStyleBackColor = True
        '
        'PalletLabel
        '
        Me.PalletLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PalletLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PalletLabel.Cfg01_ControlEnlace = Nothing
        Me.PalletLabel.cfg02_TablaLectura = Nothing
        Me.PalletLabel.cfg03_ColumnaLectura = Nothing
        Me.PalletLabel.cfg04_ColumnaMostrar = Nothing
        Me.PalletLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PalletLabel.Location = New System.Drawing.Point(602, 101)
        Me.PalletLabel.Name = "CAPT"
        Me.PalletLabel.Size = New System.Drawing.Size(157, 22)
        Me.PalletLabel.TabIndex = 442
        Me.PalletLabel.UseMnemonic = False
        '
        'PalletNumeric
        '
        Me.PalletNumeric.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PalletNumeric.Location = New System.Drawing.Point(517, 101)
        Me.PalletNumeric.Name = "PT"
        Me.PalletNumeric.Size = New System.Drawing.Size(48, 22)
        Me.PalletNumeric.TabIndex = 441
        Me.PalletNumeric.Value = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(517, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 15)
        Me.Label2.TabIndex = 440
        Me.Label2.Text = "Perfil de Trazabilidad"
        '
        'ArticleSearchButton2
        '
        Me.ArticleSearchButton2.CausesValidation = False
        Me.ArticleSearchButton2.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchButton2.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchButton2.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchButton2.Cfg04_WhereSQL = ""
        Me.ArticleSearchButton2.Cfg05_OrderBySQL = ""
        Me.ArticleSearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleSearchButton2.Location = New System.Drawing.Point(233, 102)
        Me.ArticleSearchButton2.Name = "ArtBuscar2"
        Me.ArticleSearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.ArticleSearchButton2.TabIndex = 439
        Me.ArticleSearchButton2.TabStop = False
        Me.ArticleSearchButton2.Text = "..."
        Me.ArticleSearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleSearchButton2.UseVisualStyleBackColor = True
        '
        'ArticleLabel2
        '
        Me.ArticleLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel2.Cfg01_ControlEnlace = Nothing
        Me.ArticleLabel2.cfg02_TablaLectura = Nothing
        Me.ArticleLabel2.cfg03_ColumnaLectura = Nothing
        Me.ArticleLabel2.cfg04_ColumnaMostrar = Nothing
        Me.ArticleLabel2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ArticleLabel2.Location = New System.Drawing.Point(264, 102)
        Me.ArticleLabel2.Name = "CAArt2"
        Me.ArticleLabel2.Size = New System.Drawing.Size(217, 22)
        Me.ArticleLabel2.TabIndex = 438
        Me.ArticleLabel2.UseMnemonic = False
        '
        'ArticleUnitNumeric2
        '
        Me.ArticleUnitNumeric2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ArticleUnitNumeric2.Location = New System.Drawing.Point(113, 102)
        Me.ArticleUnitNumeric2.Name = "UMArt2"
        Me.ArticleUnitNumeric2.Size = New System.Drawing.Size(114, 22)
        Me.ArticleUnitNumeric2.TabIndex = 437
        Me.ArticleUnitNumeric2.Value = Nothing
        '
        'ToArticleLabel
        '
        Me.ToArticleLabel.AutoSize = True
        Me.ToArticleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToArticleLabel.Location = New System.Drawing.Point(6, 106)
        Me.ToArticleLabel.Name = "Label7"
        Me.ToArticleLabel.Size = New System.Drawing.Size(65, 15)
        Me.ToArticleLabel.TabIndex = 436
        Me.ToArticleLabel.Text = "Al Artículo"
        '
        'ArticleSearchButton1
        '
        Me.ArticleSearchButton1.CausesValidation = False
        Me.ArticleSearchButton1.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchButton1.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchButton1.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchButton1.Cfg04_WhereSQL = ""
        Me.ArticleSearchButton1.Cfg05_OrderBySQL = ""
        Me.ArticleSearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleSearchButton1.Location = New System.Drawing.Point(233, 75)
        Me.ArticleSearchButton1.Name = "ArtBuscar1"
        Me.ArticleSearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.ArticleSearchButton1.TabIndex = 435
        Me.ArticleSearchButton1.TabStop = False
        Me.ArticleSearchButton1.Text = "..."
        Me.ArticleSearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleSearchButton1.UseVisualStyleBackColor = True
        '
        'ArticleLabel1
        '
        Me.ArticleLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel1.Cfg01_ControlEnlace = Nothing
        Me.ArticleLabel1.cfg02_TablaLectura = Nothing
        Me.ArticleLabel1.cfg03_ColumnaLectura = Nothing
        Me.ArticleLabel1.cfg04_ColumnaMostrar = Nothing
        Me.ArticleLabel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ArticleLabel1.Location = New System.Drawing.Point(264, 75)
        Me.ArticleLabel1.Name = "CAArt1"
        Me.ArticleLabel1.Size = New System.Drawing.Size(217, 22)
        Me.ArticleLabel1.TabIndex = 434
        Me.ArticleLabel1.UseMnemonic = False
        '
        'ArticleUnitNumeric1
        '
        Me.ArticleUnitNumeric1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ArticleUnitNumeric1.Location = New System.Drawing.Point(113, 75)
        Me.ArticleUnitNumeric1.Name = "UMArt1"
        Me.ArticleUnitNumeric1.Size = New System.Drawing.Size(114, 22)
        Me.ArticleUnitNumeric1.TabIndex = 433
        Me.ArticleUnitNumeric1.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 15)
        Me.Label8.TabIndex = 432
        Me.Label8.Text = "Del Artículo"
        '
        'SubfamilySearchButton2
        '
        Me.SubfamilySearchButton2.CausesValidation = False
        Me.SubfamilySearchButton2.Cfg01_ControlEnlace = Nothing
        Me.SubfamilySearchButton2.Cfg02_TablaSQL = Nothing
        Me.SubfamilySearchButton2.Cfg03_ColumnasSQL = "*"
        Me.SubfamilySearchButton2.Cfg04_WhereSQL = ""
        Me.SubfamilySearchButton2.Cfg05_OrderBySQL = ""
        Me.SubfamilySearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilySearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilySearchButton2.Location = New System.Drawing.Point(571, 44)
        Me.SubfamilySearchButton2.Name = "SubBuscar2"
        Me.SubfamilySearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.SubfamilySearchButton2.TabIndex = 431
        Me.SubfamilySearchButton2.TabStop = False
        Me.SubfamilySearchButton2.Text = "..."
        Me.SubfamilySearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilySearchButton2.UseVisualStyleBackColor = True
        '
        'SubfamilyLabel2
        '
        Me.SubfamilyLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyLabel2.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyLabel2.cfg02_TablaLectura = Nothing
        Me.SubfamilyLabel2.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyLabel2.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyLabel2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SubfamilyLabel2.Location = New System.Drawing.Point(602, 44)
        Me.SubfamilyLabel2.Name = "CASub2"
        Me.SubfamilyLabel2.Size = New System.Drawing.Size(157, 22)
        Me.SubfamilyLabel2.TabIndex = 430
        Me.SubfamilyLabel2.UseMnemonic = False
        '
        'SubfamilyUnitNumeric2
        '
        Me.SubfamilyUnitNumeric2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SubfamilyUnitNumeric2.Location = New System.Drawing.Point(512, 44)
        Me.SubfamilyUnitNumeric2.Name = "UMSub2"
        Me.SubfamilyUnitNumeric2.Size = New System.Drawing.Size(53, 22)
        Me.SubfamilyUnitNumeric2.TabIndex = 429
        Me.SubfamilyUnitNumeric2.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(379, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 15)
        Me.Label5.TabIndex = 428
        Me.Label5.Text = "A la Subfamilia"
        '
        'SubfamilySearchButton1
        '
        Me.SubfamilySearchButton1.CausesValidation = False
        Me.SubfamilySearchButton1.Cfg01_ControlEnlace = Nothing
        Me.SubfamilySearchButton1.Cfg02_TablaSQL = Nothing
        Me.SubfamilySearchButton1.Cfg03_ColumnasSQL = "*"
        Me.SubfamilySearchButton1.Cfg04_WhereSQL = ""
        Me.SubfamilySearchButton1.Cfg05_OrderBySQL = ""
        Me.SubfamilySearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilySearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilySearchButton1.Location = New System.Drawing.Point(571, 15)
        Me.SubfamilySearchButton1.Name = "SubBuscar1"
        Me.SubfamilySearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.SubfamilySearchButton1.TabIndex = 427
        Me.SubfamilySearchButton1.TabStop = False
        Me.SubfamilySearchButton1.Text = "..."
        Me.SubfamilySearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilySearchButton1.UseVisualStyleBackColor = True
        '
        'SubfamilyLabel1
        '
        Me.SubfamilyLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyLabel1.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyLabel1.cfg02_TablaLectura = Nothing
        Me.SubfamilyLabel1.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyLabel1.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyLabel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SubfamilyLabel1.Location = New System.Drawing.Point(602, 15)
        Me.SubfamilyLabel1.Name = "CASub1"
        Me.SubfamilyLabel1.Size = New System.Drawing.Size(157, 22)
        Me.SubfamilyLabel1.TabIndex = 426
        Me.SubfamilyLabel1.UseMnemonic = False
        '
        'SubfamilyUnitNumeric1
        '
        Me.SubfamilyUnitNumeric1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SubfamilyUnitNumeric1.Location = New System.Drawing.Point(512, 15)
        Me.SubfamilyUnitNumeric1.Name = "UMSub1"
        Me.SubfamilyUnitNumeric1.Size = New System.Drawing.Size(53, 22)
        Me.SubfamilyUnitNumeric1.TabIndex = 425
        Me.SubfamilyUnitNumeric1.Value = Nothing
        '
        'FromSubfamilyLabel
        '
        Me.FromSubfamilyLabel.AutoSize = True
        Me.FromSubfamilyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromSubfamilyLabel.Location = New System.Drawing.Point(379, 19)
        Me.FromSubfamilyLabel.Name = "Label6"
        Me.FromSubfamilyLabel.Size = New System.Drawing.Size(98, 15)
        Me.FromSubfamilyLabel.TabIndex = 424
        Me.FromSubfamilyLabel.Text = "De la Subfamilia"
        '
        'FamilySearchButton2
        '
        Me.FamilySearchButton2.CausesValidation = False
        Me.FamilySearchButton2.Cfg01_ControlEnlace = Nothing
        Me.FamilySearchButton2.Cfg02_TablaSQL = Nothing
        Me.FamilySearchButton2.Cfg03_ColumnasSQL = "*"
        Me.FamilySearchButton2.Cfg04_WhereSQL = ""
        Me.FamilySearchButton2.Cfg05_OrderBySQL = ""
        Me.FamilySearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.FamilySearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilySearchButton2.Location = New System.Drawing.Point(174, 44)
        Me.FamilySearchButton2.Name = "FamBuscar2"
        Me.FamilySearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.FamilySearchButton2.TabIndex = 423
        Me.FamilySearchButton2.TabStop = False
        Me.FamilySearchButton2.Text = "..."
        Me.FamilySearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilySearchButton2.UseVisualStyleBackColor = True
        '
        'FamilyLabel2
        '
        Me.FamilyLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamilyLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamilyLabel2.Cfg01_ControlEnlace = Nothing
        Me.FamilyLabel2.cfg02_TablaLectura = Nothing
        Me.FamilyLabel2.cfg03_ColumnaLectura = Nothing
        Me.FamilyLabel2.cfg04_ColumnaMostrar = Nothing
        Me.FamilyLabel2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FamilyLabel2.Location = New System.Drawing.Point(205, 44)
        Me.FamilyLabel2.Name = "CAFam2"
        Me.FamilyLabel2.Size = New System.Drawing.Size(157, 22)
        Me.FamilyLabel2.TabIndex = 422
        Me.FamilyLabel2.UseMnemonic = False
        '
        'FamilyUnitNumeric2
        '
        Me.FamilyUnitNumeric2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FamilyUnitNumeric2.Location = New System.Drawing.Point(113, 44)
        Me.FamilyUnitNumeric2.Name = "UMFam2"
        Me.FamilyUnitNumeric2.Size = New System.Drawing.Size(54, 22)
        Me.FamilyUnitNumeric2.TabIndex = 421
        Me.FamilyUnitNumeric2.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 15)
        Me.Label3.TabIndex = 420
        Me.Label3.Text = "A la Familia"
        '
        'FamilySearchButton1
        '
        Me.FamilySearchButton1.CausesValidation = False
        Me.FamilySearchButton1.Cfg01_ControlEnlace = Nothing
        Me.FamilySearchButton1.Cfg02_TablaSQL = Nothing
        Me.FamilySearchButton1.Cfg03_ColumnasSQL = "*"
        Me.FamilySearchButton1.Cfg04_WhereSQL = ""
        Me.FamilySearchButton1.Cfg05_OrderBySQL = ""
        Me.FamilySearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.FamilySearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilySearchButton1.Location = New System.Drawing.Point(174, 15)
        Me.FamilySearchButton1.Name = "FamBuscar1"
        Me.FamilySearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.FamilySearchButton1.TabIndex = 419
        Me.FamilySearchButton1.TabStop = False
        Me.FamilySearchButton1.Text = "..."
        Me.FamilySearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilySearchButton1.UseVisualStyleBackColor = True
        '
        'FamilyLabel1
        '
        Me.FamilyLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamilyLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamilyLabel1.Cfg01_ControlEnlace = Nothing
        Me.FamilyLabel1.cfg02_TablaLectura = Nothing
        Me.FamilyLabel1.cfg03_ColumnaLectura = Nothing
        Me.FamilyLabel1.cfg04_ColumnaMostrar = Nothing
        Me.FamilyLabel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FamilyLabel1.Location = New System.Drawing.Point(205, 15)
        Me.FamilyLabel1.Name = "CAFam1"
        Me.FamilyLabel1.Size = New System.Drawing.Size(157, 22)
        Me.FamilyLabel1.TabIndex = 418
        Me.FamilyLabel1.UseMnemonic = False
        '
        'FamilyUnitNumeric1
        '
        Me.FamilyUnitNumeric1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FamilyUnitNumeric1.Location = New System.Drawing.Point(113, 15)
        Me.FamilyUnitNumeric1.Name = "UMFam1"
        Me.FamilyUnitNumeric1.Size = New System.Drawing.Size(54, 22)
        Me.FamilyUnitNumeric1.TabIndex = 0
        Me.FamilyUnitNumeric1.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 15)
        Me.Label4.TabIndex = 416
        Me.Label4.Text = "De la Familia"
        '
        'SelectionDataSet
        '
        Me.SelectionDataSet.DataSetName = "DsLotesSeleccion"
        Me.SelectionDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "DTLotesInicialesCab"
        Me.GridBindingSource.DataSource = Me.SelectionDataSet
        '
        'UG
        '
        Me.UG.ArribaAbajo = False
        Me.UG.AsignarLayoutEdicion = True
        Me.UG.AsignarLayoutLectura = False
        Me.UG.BloquearEdicion = False
        Me.UG.DataSource = Me.GridBindingSource
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Appearance = Appearance6
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 354
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.Width = 354
        UltraGridColumn7.Header.VisiblePosition = 2
        UltraGridColumn8.Header.VisiblePosition = 3
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.UG.DisplayLayout.MaxColScrollRegions = 1
        Me.UG.DisplayLayout.MaxRowScrollRegions = 1
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.FixedRowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance13
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance16
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance14
        Me.UG.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.UG.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.UG.Location = New System.Drawing.Point(9, 140)
        Me.UG.Name = "UG"
        Me.UG.Size = New System.Drawing.Size(765, 220)
        Me.UG.TabIndex = 98
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.UG)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(781, 366)
        Me.Panel1.TabIndex = 444
        '
        'InitialBatchesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 447)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormLotesIniciales"
        Me.Text = "CREAR LOTES INICIALES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PalletNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleUnitNumeric2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleUnitNumeric1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyUnitNumeric2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyUnitNumeric1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyUnitNumeric2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyUnitNumeric1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectionDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CreateBatchesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadTableButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FamilySearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilyUnitNumeric2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FamilySearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilyUnitNumeric1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SubfamilySearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyUnitNumeric2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SubfamilySearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyUnitNumeric1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FromSubfamilyLabel As System.Windows.Forms.Label
    Friend WithEvents ArticleSearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleUnitNumeric2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ToArticleLabel As System.Windows.Forms.Label
    Friend WithEvents ArticleSearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleUnitNumeric1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SelectionDataSet As CapaDatos_Stocks.DsLotesSeleccion
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UG As CapaUtil.TellaNoGrid
    Friend WithEvents PalletSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PalletLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PalletNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
