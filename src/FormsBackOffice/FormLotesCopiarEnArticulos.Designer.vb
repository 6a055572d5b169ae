<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLotesCopiarEnArticulos
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTArticulos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteButton = New CapaUtil.TellaNoBotonClick()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.AddLineButton = New CapaUtil.TellaNoBotonClick()
        Me.ArticleSearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.ArticleLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.ArticleUnitEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.ArticleLabelText2 = New System.Windows.Forms.Label()
        Me.ArticleSearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.ArticleLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.ArticleUnitEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SubfamilySearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.SubfamilyLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.SubfamilyUnitEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SubfamilySearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.SubfamilyLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.SubfamilyUnitEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.SubfamilyCaptionLabel = New System.Windows.Forms.Label()
        Me.FamilySearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.FamilyLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.FamilyUnitEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FamilySearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.FamilyLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.FamilyUnitEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LoadButton = New CapaUtil.TellaNoBotonClick()
        Me.LotSelectionDataSet = New CapaDatos_Stocks.DsLotesSeleccion()
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArticlesGrid = New CapaUtil.TellaNoGrid()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ArticleUnitEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleUnitEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyUnitEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyUnitEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyUnitEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyUnitEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LotSelectionDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(950, 491)
        '
        'btnAceptar
        '
        Me.AcceptButton.Appearance = Appearance1
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(315, 15)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance1
        Me.AcceptButton.Size = New System.Drawing.Size(160, 47)
        Me.AcceptButton.TabIndex = 2
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'btnSalir
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(17, 15)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(160, 51)
        Me.ExitButton.TabIndex = 0
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'btnBorrar
        '
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.CausesValidation = False
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Location = New System.Drawing.Point(175, 282)
        Me.DeleteButton.Name = "btnBorrar"
        Me.DeleteButton.Size = New System.Drawing.Size(138, 40)
        Me.DeleteButton.TabIndex = 1
        Me.DeleteButton.TabStop = False
        Me.DeleteButton.Text = "BORRAR"
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.AddLineButton)
        Me.GroupBox2.Controls.Add(Me.ArticleSearchButton2)
        Me.GroupBox2.Controls.Add(Me.DeleteButton)
        Me.GroupBox2.Controls.Add(Me.ArticleLabel2)
        Me.GroupBox2.Controls.Add(Me.ArticleUnitEditor2)
        Me.GroupBox2.Controls.Add(Me.ArticleLabelText2)
        Me.GroupBox2.Controls.Add(Me.ArticleSearchButton1)
        Me.GroupBox2.Controls.Add(Me.ArticleLabel1)
        Me.GroupBox2.Controls.Add(Me.ArticleUnitEditor1)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.SubfamilySearchButton2)
        Me.GroupBox2.Controls.Add(Me.SubfamilyLabel2)
        Me.GroupBox2.Controls.Add(Me.SubfamilyUnitEditor2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.SubfamilySearchButton1)
        Me.GroupBox2.Controls.Add(Me.SubfamilyLabel1)
        Me.GroupBox2.Controls.Add(Me.SubfamilyUnitEditor1)
        Me.GroupBox2.Controls.Add(Me.SubfamilyCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.FamilySearchButton2)
        Me.GroupBox2.Controls.Add(Me.FamilyLabel2)
        Me.GroupBox2.Controls.Add(Me.FamilyUnitEditor2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.FamilySearchButton1)
        Me.GroupBox2.Controls.Add(Me.FamilyLabel1)
        Me.GroupBox2.Controls.Add(Me.FamilyUnitEditor1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.LoadButton)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(492, 336)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'btnAnyadirLinea
        '
        Me.AddLineButton.BackColor = System.Drawing.Color.Transparent
        Me.AddLineButton.CausesValidation = False
        Me.AddLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddLineButton.Location = New System.Drawing.Point(337, 282)
        Me.AddLineButton.Name = "btnAnyadirLinea"
        Me.AddLineButton.Size = New System.Drawing.Size(138, 40)
        Me.AddLineButton.TabIndex = 456
        Me.AddLineButton.TabStop = False
        Me.AddLineButton.Text = "AÑADIR LÍNEA"
        Me.AddLineButton.UseVisualStyleBackColor = True
        '
        'ArtBuscar2
        '
        Me.ArticleSearchButton2.CausesValidation = False
        Me.ArticleSearchButton2.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchButton2.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchButton2.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchButton2.Cfg04_WhereSQL = ""
        Me.ArticleSearchButton2.Cfg05_OrderBySQL = ""
        Me.ArticleSearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleSearchButton2.Location = New System.Drawing.Point(227, 215)
        Me.ArticleSearchButton2.Name = "ArtBuscar2"
        Me.ArticleSearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.ArticleSearchButton2.TabIndex = 455
        Me.ArticleSearchButton2.TabStop = False
        Me.ArticleSearchButton2.Text = "..."
        Me.ArticleSearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleSearchButton2.UseVisualStyleBackColor = True
        '
        'CAArt2
        '
        Me.ArticleLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel2.Cfg01_ControlEnlace = Nothing
        Me.ArticleLabel2.cfg02_TablaLectura = Nothing
        Me.ArticleLabel2.cfg03_ColumnaLectura = Nothing
        Me.ArticleLabel2.cfg04_ColumnaMostrar = Nothing
        Me.ArticleLabel2.Location = New System.Drawing.Point(258, 215)
        Me.ArticleLabel2.Name = "CAArt2"
        Me.ArticleLabel2.Size = New System.Drawing.Size(217, 22)
        Me.ArticleLabel2.TabIndex = 454
        Me.ArticleLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArticleLabel2.UseMnemonic = False
        '
        'UMArt2
        '
        Me.ArticleUnitEditor2.Location = New System.Drawing.Point(107, 215)
        Me.ArticleUnitEditor2.Name = "UMArt2"
        Me.ArticleUnitEditor2.Size = New System.Drawing.Size(114, 22)
        Me.ArticleUnitEditor2.TabIndex = 5
        Me.ArticleUnitEditor2.Value = Nothing
        '
        'Label7
        '
        Me.ArticleLabelText2.AutoSize = True
        Me.ArticleLabelText2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleLabelText2.Location = New System.Drawing.Point(20, 219)
        Me.ArticleLabelText2.Name = "Label7"
        Me.ArticleLabelText2.Size = New System.Drawing.Size(62, 15)
        Me.ArticleLabelText2.TabIndex = 452
        Me.ArticleLabelText2.Text = "A Artículo"
        '
        'ArtBuscar1
        '
        Me.ArticleSearchButton1.CausesValidation = False
        Me.ArticleSearchButton1.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchButton1.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchButton1.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchButton1.Cfg04_WhereSQL = ""
        Me.ArticleSearchButton1.Cfg05_OrderBySQL = ""
        Me.ArticleSearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleSearchButton1.Location = New System.Drawing.Point(227, 186)
        Me.ArticleSearchButton1.Name = "ArtBuscar1"
        Me.ArticleSearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.ArticleSearchButton1.TabIndex = 451
        Me.ArticleSearchButton1.TabStop = False
        Me.ArticleSearchButton1.Text = "..."
        Me.ArticleSearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleSearchButton1.UseVisualStyleBackColor = True
        '
        'CAArt1
        '
        Me.ArticleLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel1.Cfg01_ControlEnlace = Nothing
        Me.ArticleLabel1.cfg02_TablaLectura = Nothing
        Me.ArticleLabel1.cfg03_ColumnaLectura = Nothing
        Me.ArticleLabel1.cfg04_ColumnaMostrar = Nothing
        Me.ArticleLabel1.Location = New System.Drawing.Point(258, 186)
        Me.ArticleLabel1.Name = "CAArt1"
        Me.ArticleLabel1.Size = New System.Drawing.Size(217, 22)
        Me.ArticleLabel1.TabIndex = 450
        Me.ArticleLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArticleLabel1.UseMnemonic = False
        '
        'UMArt1
        '
        Me.ArticleUnitEditor1.Location = New System.Drawing.Point(107, 186)
        Me.ArticleUnitEditor1.Name = "UMArt1"
        Me.ArticleUnitEditor1.Size = New System.Drawing.Size(114, 22)
        Me.ArticleUnitEditor1.TabIndex = 4
        Me.ArticleUnitEditor1.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 15)
        Me.Label8.TabIndex = 448
        Me.Label8.Text = "De Artículo"
        '
        'SubBuscar2
        '
        Me.SubfamilySearchButton2.CausesValidation = False
        Me.SubfamilySearchButton2.Cfg01_ControlEnlace = Nothing
        Me.SubfamilySearchButton2.Cfg02_TablaSQL = Nothing
        Me.SubfamilySearchButton2.Cfg03_ColumnasSQL = "*"
        Me.SubfamilySearchButton2.Cfg04_WhereSQL = ""
        Me.SubfamilySearchButton2.Cfg05_OrderBySQL = ""
        Me.SubfamilySearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilySearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilySearchButton2.Location = New System.Drawing.Point(185, 130)
        Me.SubfamilySearchButton2.Name = "SubBuscar2"
        Me.SubfamilySearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.SubfamilySearchButton2.TabIndex = 447
        Me.SubfamilySearchButton2.TabStop = False
        Me.SubfamilySearchButton2.Text = "..."
        Me.SubfamilySearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilySearchButton2.UseVisualStyleBackColor = True
        '
        'CASub2
        '
        Me.SubfamilyLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyLabel2.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyLabel2.cfg02_TablaLectura = Nothing
        Me.SubfamilyLabel2.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyLabel2.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyLabel2.Location = New System.Drawing.Point(216, 130)
        Me.SubfamilyLabel2.Name = "CASub2"
        Me.SubfamilyLabel2.Size = New System.Drawing.Size(259, 22)
        Me.SubfamilyLabel2.TabIndex = 446
        Me.SubfamilyLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubfamilyLabel2.UseMnemonic = False
        '
        'UMSub2
        '
        Me.SubfamilyUnitEditor2.Location = New System.Drawing.Point(107, 130)
        Me.SubfamilyUnitEditor2.Name = "UMSub2"
        Me.SubfamilyUnitEditor2.Size = New System.Drawing.Size(72, 22)
        Me.SubfamilyUnitEditor2.TabIndex = 3
        Me.SubfamilyUnitEditor2.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(23, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 15)
        Me.Label5.TabIndex = 444
        Me.Label5.Text = "A Subfam."
        '
        'SubBuscar1
        '
        Me.SubfamilySearchButton1.CausesValidation = False
        Me.SubfamilySearchButton1.Cfg01_ControlEnlace = Nothing
        Me.SubfamilySearchButton1.Cfg02_TablaSQL = Nothing
        Me.SubfamilySearchButton1.Cfg03_ColumnasSQL = "*"
        Me.SubfamilySearchButton1.Cfg04_WhereSQL = ""
        Me.SubfamilySearchButton1.Cfg05_OrderBySQL = ""
        Me.SubfamilySearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilySearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilySearchButton1.Location = New System.Drawing.Point(185, 100)
        Me.SubfamilySearchButton1.Name = "SubBuscar1"
        Me.SubfamilySearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.SubfamilySearchButton1.TabIndex = 443
        Me.SubfamilySearchButton1.TabStop = False
        Me.SubfamilySearchButton1.Text = "..."
        Me.SubfamilySearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilySearchButton1.UseVisualStyleBackColor = True
        '
        'CASub1
        '
        Me.SubfamilyLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyLabel1.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyLabel1.cfg02_TablaLectura = Nothing
        Me.SubfamilyLabel1.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyLabel1.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyLabel1.Location = New System.Drawing.Point(216, 100)
        Me.SubfamilyLabel1.Name = "CASub1"
        Me.SubfamilyLabel1.Size = New System.Drawing.Size(259, 22)
        Me.SubfamilyLabel1.TabIndex = 442
        Me.SubfamilyLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubfamilyLabel1.UseMnemonic = False
        '
        'UMSub1
        '
        Me.SubfamilyUnitEditor1.Location = New System.Drawing.Point(107, 100)
        Me.SubfamilyUnitEditor1.Name = "UMSub1"
        Me.SubfamilyUnitEditor1.Size = New System.Drawing.Size(72, 22)
        Me.SubfamilyUnitEditor1.TabIndex = 2
        Me.SubfamilyUnitEditor1.Value = Nothing
        '
        'Label6
        '
        Me.SubfamilyCaptionLabel.AutoSize = True
        Me.SubfamilyCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyCaptionLabel.Location = New System.Drawing.Point(23, 104)
        Me.SubfamilyCaptionLabel.Name = "Label6"
        Me.SubfamilyCaptionLabel.Size = New System.Drawing.Size(72, 15)
        Me.SubfamilyCaptionLabel.TabIndex = 440
        Me.SubfamilyCaptionLabel.Text = "De Subfam."
        '
        'FamBuscar2
        '
        Me.FamilySearchButton2.CausesValidation = False
        Me.FamilySearchButton2.Cfg01_ControlEnlace = Nothing
        Me.FamilySearchButton2.Cfg02_TablaSQL = Nothing
        Me.FamilySearchButton2.Cfg03_ColumnasSQL = "*"
        Me.FamilySearchButton2.Cfg04_WhereSQL = ""
        Me.FamilySearchButton2.Cfg05_OrderBySQL = ""
        Me.FamilySearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.FamilySearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilySearchButton2.Location = New System.Drawing.Point(185, 51)
        Me.FamilySearchButton2.Name = "FamBuscar2"
        Me.FamilySearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.FamilySearchButton2.TabIndex = 439
        Me.FamilySearchButton2.TabStop = False
        Me.FamilySearchButton2.Text = "..."
        Me.FamilySearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilySearchButton2.UseVisualStyleBackColor = True
        '
        'CAFam2
        '
        Me.FamilyLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamilyLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamilyLabel2.Cfg01_ControlEnlace = Nothing
        Me.FamilyLabel2.cfg02_TablaLectura = Nothing
        Me.FamilyLabel2.cfg03_ColumnaLectura = Nothing
        Me.FamilyLabel2.cfg04_ColumnaMostrar = Nothing
        Me.FamilyLabel2.Location = New System.Drawing.Point(216, 51)
        Me.FamilyLabel2.Name = "CAFam2"
        Me.FamilyLabel2.Size = New System.Drawing.Size(259, 22)
        Me.FamilyLabel2.TabIndex = 438
        Me.FamilyLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FamilyLabel2.UseMnemonic = False
        '
        'UMFam2
        '
        Me.FamilyUnitEditor2.Location = New System.Drawing.Point(107, 51)
        Me.FamilyUnitEditor2.Name = "UMFam2"
        Me.FamilyUnitEditor2.Size = New System.Drawing.Size(72, 22)
        Me.FamilyUnitEditor2.TabIndex = 1
        Me.FamilyUnitEditor2.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 15)
        Me.Label3.TabIndex = 436
        Me.Label3.Text = "A Familia"
        '
        'FamBuscar1
        '
        Me.FamilySearchButton1.CausesValidation = False
        Me.FamilySearchButton1.Cfg01_ControlEnlace = Nothing
        Me.FamilySearchButton1.Cfg02_TablaSQL = Nothing
        Me.FamilySearchButton1.Cfg03_ColumnasSQL = "*"
        Me.FamilySearchButton1.Cfg04_WhereSQL = ""
        Me.FamilySearchButton1.Cfg05_OrderBySQL = ""
        Me.FamilySearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.FamilySearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilySearchButton1.Location = New System.Drawing.Point(185, 18)
        Me.FamilySearchButton1.Name = "FamBuscar1"
        Me.FamilySearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.FamilySearchButton1.TabIndex = 435
        Me.FamilySearchButton1.TabStop = False
        Me.FamilySearchButton1.Text = "..."
        Me.FamilySearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilySearchButton1.UseVisualStyleBackColor = True
        '
        'CAFam1
        '
        Me.FamilyLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamilyLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamilyLabel1.Cfg01_ControlEnlace = Nothing
        Me.FamilyLabel1.cfg02_TablaLectura = Nothing
        Me.FamilyLabel1.cfg03_ColumnaLectura = Nothing
        Me.FamilyLabel1.cfg04_ColumnaMostrar = Nothing
        Me.FamilyLabel1.Location = New System.Drawing.Point(216, 18)
        Me.FamilyLabel1.Name = "CAFam1"
        Me.FamilyLabel1.Size = New System.Drawing.Size(259, 22)
        Me.FamilyLabel1.TabIndex = 434
        Me.FamilyLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FamilyLabel1.UseMnemonic = False
        '
        'UMFam1
        '
        Me.FamilyUnitEditor1.Location = New System.Drawing.Point(107, 18)
        Me.FamilyUnitEditor1.Name = "UMFam1"
        Me.FamilyUnitEditor1.Size = New System.Drawing.Size(72, 22)
        Me.FamilyUnitEditor1.TabIndex = 0
        Me.FamilyUnitEditor1.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 15)
        Me.Label4.TabIndex = 432
        Me.Label4.Text = "De Familia"
        '
        'btnCargar
        '
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.CausesValidation = False
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Location = New System.Drawing.Point(17, 282)
        Me.LoadButton.Name = "btnCargar"
        Me.LoadButton.Size = New System.Drawing.Size(138, 40)
        Me.LoadButton.TabIndex = 0
        Me.LoadButton.TabStop = False
        Me.LoadButton.Text = "CARGAR"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'DsLotesSeleccion
        '
        Me.LotSelectionDataSet.DataSetName = "DsLotesSeleccion"
        Me.LotSelectionDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "DTArticulos"
        Me.GridBindingSource.DataSource = Me.LotSelectionDataSet
        '
        'UG
        '
        Me.ArticlesGrid.ArribaAbajo = False
        Me.ArticlesGrid.AsignarLayoutEdicion = True
        Me.ArticlesGrid.AsignarLayoutLectura = False
        Me.ArticlesGrid.BloquearEdicion = False
        Me.ArticlesGrid.DataSource = Me.GridBindingSource
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Appearance = Appearance3
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 100
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 277
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ArticlesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ArticlesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.ArticlesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.HeaderAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance12
        Me.ArticlesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.ArticlesGrid.Location = New System.Drawing.Point(513, 10)
        Me.ArticlesGrid.Name = "UG"
        Me.ArticlesGrid.Size = New System.Drawing.Size(414, 460)
        Me.ArticlesGrid.TabIndex = 98
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.AcceptButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Location = New System.Drawing.Point(0, 393)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(495, 80)
        Me.Panel1.TabIndex = 457
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.ArticlesGrid)
        Me.Panel2.Location = New System.Drawing.Point(8, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(936, 477)
        Me.Panel2.TabIndex = 458
        '
        'FormLotesCopiarEnArticulos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(950, 491)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormLotesCopiarEnArticulos"
        Me.Text = "COPIAR LOTE EN ARTÍCULOS"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ArticleUnitEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleUnitEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyUnitEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyUnitEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyUnitEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyUnitEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LotSelectionDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticleSearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleUnitEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticleLabelText2 As System.Windows.Forms.Label
    Friend WithEvents ArticleSearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleUnitEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SubfamilySearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyUnitEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SubfamilySearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyUnitEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SubfamilyCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FamilySearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilyUnitEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FamilySearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilyUnitEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LotSelectionDataSet As CapaDatos_Stocks.DsLotesSeleccion
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArticlesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents AddLineButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
