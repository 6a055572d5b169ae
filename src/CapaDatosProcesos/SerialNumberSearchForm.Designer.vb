<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SerialNumberSearchForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NSerie_Cabecera", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_NSerie_Lineas_NSerie_Cabecera")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_NSerie_Lineas_NSerie_Cabecera", 0)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Movimiento")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie_Alba")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Linea")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Ent")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Sal")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Signo")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NSerie_Cabecera", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_NSerie_Lineas_NSerie_Cabecera")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_NSerie_Lineas_NSerie_Cabecera", 0)
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Movimiento")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie_Alba")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Linea")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Ent")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Sal")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Signo")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ArticleLabel = New System.Windows.Forms.Label()
        Me.ArticleDescriptionLabel = New System.Windows.Forms.Label()
        Me.WarehouseLabel = New System.Windows.Forms.Label()
        Me.WarehouseDescriptionLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SerialDataSet = New CapaDatos_Stocks.DsNSerie()
        Me.SerialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SearchGrid = New CapaUtil.TellaNoGrid()
        Me.SelectionGrid = New CapaUtil.TellaNoGrid()
        Me.SelectedSerialsLabel = New System.Windows.Forms.Label()
        Me.AvailableSerialsLabel = New System.Windows.Forms.Label()
        Me.RemoveOneButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectOneButton = New CapaUtil.TellaNoBotonClick()
        Me.UnitsCountLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel = New System.Windows.Forms.Label()
        Me.NewSerialTextBox = New System.Windows.Forms.TextBox()
        Me.NewSerialPromptLabel = New System.Windows.Forms.Label()
        Me.AddManualButton = New CapaUtil.TellaNoBotonClick()
        Me.DeleteButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectionPanel = New System.Windows.Forms.Panel()
        Me.DeleteAllButton = New CapaUtil.TellaNoBotonClick()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.SerialDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectionGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectionPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 522)
        Me.PanelPie.Size = New System.Drawing.Size(613, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.SelectionPanel)
        Me.PanelPpal.Controls.Add(Me.UnitsCountLabel)
        Me.PanelPpal.Controls.Add(Me.UnitsLabel)
        Me.PanelPpal.Controls.Add(Me.RemoveOneButton)
        Me.PanelPpal.Controls.Add(Me.SelectOneButton)
        Me.PanelPpal.Controls.Add(Me.AvailableSerialsLabel)
        Me.PanelPpal.Controls.Add(Me.SearchGrid)
        Me.PanelPpal.Controls.Add(Me.WarehouseDescriptionLabel)
        Me.PanelPpal.Controls.Add(Me.WarehouseLabel)
        Me.PanelPpal.Controls.Add(Me.ArticleDescriptionLabel)
        Me.PanelPpal.Controls.Add(Me.ArticleLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(613, 591)
        Me.PanelPpal.Controls.SetChildIndex(Me.ArticleLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ArticleDescriptionLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.WarehouseLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.WarehouseDescriptionLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SearchGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.AvailableSerialsLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SelectOneButton, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.RemoveOneButton, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.UnitsLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.UnitsCountLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SelectionPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ArticleLabel
        '
        Me.ArticleLabel.BackColor = System.Drawing.Color.White
        Me.ArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ArticleLabel.Location = New System.Drawing.Point(7, 6)
        Me.ArticleLabel.Name = "Label1"
        Me.ArticleLabel.Size = New System.Drawing.Size(81, 22)
        Me.ArticleLabel.TabIndex = 0
        Me.ArticleLabel.Text = "Artículo"
        Me.ArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ArticleDescriptionLabel
        '
        Me.ArticleDescriptionLabel.BackColor = System.Drawing.Color.White
        Me.ArticleDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleDescriptionLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ArticleDescriptionLabel.Location = New System.Drawing.Point(94, 6)
        Me.ArticleDescriptionLabel.Name = "DescArticulo"
        Me.ArticleDescriptionLabel.Size = New System.Drawing.Size(512, 22)
        Me.ArticleDescriptionLabel.TabIndex = 1
        Me.ArticleDescriptionLabel.Text = "COCA COLA"
        Me.ArticleDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WarehouseLabel
        '
        Me.WarehouseLabel.BackColor = System.Drawing.Color.White
        Me.WarehouseLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseLabel.ForeColor = System.Drawing.Color.Maroon
        Me.WarehouseLabel.Location = New System.Drawing.Point(7, 34)
        Me.WarehouseLabel.Name = "Label3"
        Me.WarehouseLabel.Size = New System.Drawing.Size(81, 22)
        Me.WarehouseLabel.TabIndex = 71
        Me.WarehouseLabel.Text = "Almacen"
        Me.WarehouseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WarehouseDescriptionLabel
        '
        Me.WarehouseDescriptionLabel.BackColor = System.Drawing.Color.White
        Me.WarehouseDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseDescriptionLabel.ForeColor = System.Drawing.Color.Maroon
        Me.WarehouseDescriptionLabel.Location = New System.Drawing.Point(93, 34)
        Me.WarehouseDescriptionLabel.Name = "DescAlmacen"
        Me.WarehouseDescriptionLabel.Size = New System.Drawing.Size(211, 22)
        Me.WarehouseDescriptionLabel.TabIndex = 72
        Me.WarehouseDescriptionLabel.Text = "ALMACEN PRINCIPAL"
        Me.WarehouseDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(79, 13)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.Size = New System.Drawing.Size(158, 40)
        Me.CancelButton.TabIndex = 73
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AcceptButton
        '
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(374, 13)
        Me.AcceptButton.Name = "Aceptar"
        Me.AcceptButton.Size = New System.Drawing.Size(158, 40)
        Me.AcceptButton.TabIndex = 74
        Me.AcceptButton.Text = "Aceptar y Salir"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SerialDataSet
        '
        Me.SerialDataSet.DataSetName = "DsNSerie"
        Me.SerialDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SerialBindingSource
        '
        Me.SerialBindingSource.DataMember = "NSerie_Cabecera"
        Me.SerialBindingSource.DataSource = Me.SerialDataSet
        '
        'SearchGrid
        '
        Me.SearchGrid.ArribaAbajo = False
        Me.SearchGrid.AsignarLayoutEdicion = False
        Me.SearchGrid.AsignarLayoutLectura = False
        Me.SearchGrid.BloquearEdicion = False
        Me.SearchGrid.DataSource = Me.SerialBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn8.Header.VisiblePosition = 2
        UltraGridColumn9.Header.VisiblePosition = 3
        UltraGridColumn10.Header.VisiblePosition = 4
        UltraGridColumn11.Header.VisiblePosition = 5
        UltraGridColumn12.Header.VisiblePosition = 6
        UltraGridColumn13.Header.VisiblePosition = 7
        UltraGridColumn14.Header.VisiblePosition = 8
        UltraGridColumn15.Header.VisiblePosition = 9
        UltraGridColumn16.Header.VisiblePosition = 10
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        Me.SearchGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.SearchGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.SearchGrid.DisplayLayout.Override.FixedHeaderAppearance = Appearance1
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.SearchGrid.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.SearchGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchGrid.Location = New System.Drawing.Point(6, 89)
        Me.SearchGrid.Name = "GridBusqueda"
        Me.SearchGrid.Size = New System.Drawing.Size(255, 427)
        Me.SearchGrid.TabIndex = 75
        '
        'SelectionGrid
        '
        Me.SelectionGrid.ArribaAbajo = False
        Me.SelectionGrid.AsignarLayoutEdicion = False
        Me.SelectionGrid.AsignarLayoutLectura = False
        Me.SelectionGrid.BloquearEdicion = False
        Me.SelectionGrid.DataSource = Me.SerialBindingSource
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridColumn20.Header.VisiblePosition = 3
        UltraGridColumn21.Header.VisiblePosition = 4
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21})
        UltraGridColumn22.Header.VisiblePosition = 0
        UltraGridColumn23.Header.VisiblePosition = 1
        UltraGridColumn24.Header.VisiblePosition = 2
        UltraGridColumn25.Header.VisiblePosition = 3
        UltraGridColumn26.Header.VisiblePosition = 4
        UltraGridColumn27.Header.VisiblePosition = 5
        UltraGridColumn28.Header.VisiblePosition = 6
        UltraGridColumn29.Header.VisiblePosition = 7
        UltraGridColumn30.Header.VisiblePosition = 8
        UltraGridColumn31.Header.VisiblePosition = 9
        UltraGridColumn32.Header.VisiblePosition = 10
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        Me.SelectionGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.SelectionGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.ItalicAsString = "False"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.SelectionGrid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.SelectionGrid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionGrid.Location = New System.Drawing.Point(4, 30)
        Me.SelectionGrid.Name = "GridSeleccion"
        Me.SelectionGrid.Size = New System.Drawing.Size(255, 374)
        Me.SelectionGrid.TabIndex = 75
        '
        'SelectedSerialsLabel
        '
        Me.SelectedSerialsLabel.BackColor = System.Drawing.Color.Maroon
        Me.SelectedSerialsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectedSerialsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedSerialsLabel.ForeColor = System.Drawing.Color.White
        Me.SelectedSerialsLabel.Location = New System.Drawing.Point(3, 5)
        Me.SelectedSerialsLabel.Name = "Label2"
        Me.SelectedSerialsLabel.Size = New System.Drawing.Size(255, 22)
        Me.SelectedSerialsLabel.TabIndex = 76
        Me.SelectedSerialsLabel.Text = "Números de Serie Seleccionados"
        Me.SelectedSerialsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AvailableSerialsLabel
        '
        Me.AvailableSerialsLabel.BackColor = System.Drawing.Color.Maroon
        Me.AvailableSerialsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableSerialsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvailableSerialsLabel.ForeColor = System.Drawing.Color.White
        Me.AvailableSerialsLabel.Location = New System.Drawing.Point(6, 64)
        Me.AvailableSerialsLabel.Name = "Label4"
        Me.AvailableSerialsLabel.Size = New System.Drawing.Size(255, 22)
        Me.AvailableSerialsLabel.TabIndex = 77
        Me.AvailableSerialsLabel.Text = "Números de Serie Disponibles"
        Me.AvailableSerialsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RemoveOneButton
        '
        Me.RemoveOneButton.Location = New System.Drawing.Point(278, 302)
        Me.RemoveOneButton.Name = "QitarUno"
        Me.RemoveOneButton.Size = New System.Drawing.Size(54, 31)
        Me.RemoveOneButton.TabIndex = 107
        Me.RemoveOneButton.Text = "<"
        Me.RemoveOneButton.UseVisualStyleBackColor = True
        '
        'SelectOneButton
        '
        Me.SelectOneButton.Location = New System.Drawing.Point(278, 191)
        Me.SelectOneButton.Name = "SelecUno"
        Me.SelectOneButton.Size = New System.Drawing.Size(54, 31)
        Me.SelectOneButton.TabIndex = 106
        Me.SelectOneButton.Text = ">"
        Me.SelectOneButton.UseVisualStyleBackColor = True
        '
        'UnitsCountLabel
        '
        Me.UnitsCountLabel.BackColor = System.Drawing.Color.White
        Me.UnitsCountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitsCountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsCountLabel.ForeColor = System.Drawing.Color.Maroon
        Me.UnitsCountLabel.Location = New System.Drawing.Point(395, 34)
        Me.UnitsCountLabel.Name = "LblUnidades"
        Me.UnitsCountLabel.Size = New System.Drawing.Size(211, 22)
        Me.UnitsCountLabel.TabIndex = 109
        Me.UnitsCountLabel.Text = "3"
        Me.UnitsCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsLabel
        '
        Me.UnitsLabel.BackColor = System.Drawing.Color.White
        Me.UnitsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel.ForeColor = System.Drawing.Color.Maroon
        Me.UnitsLabel.Location = New System.Drawing.Point(309, 34)
        Me.UnitsLabel.Name = "Label6"
        Me.UnitsLabel.Size = New System.Drawing.Size(81, 22)
        Me.UnitsLabel.TabIndex = 108
        Me.UnitsLabel.Text = "Unidades"
        Me.UnitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NewSerialTextBox
        '
        Me.NewSerialTextBox.BackColor = System.Drawing.Color.FromArgb(252, 189, 157)
        Me.NewSerialTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSerialTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSerialTextBox.Location = New System.Drawing.Point(4, 431)
        Me.NewSerialTextBox.MaxLength = 25
        Me.NewSerialTextBox.Name = "NuevoNSerie"
        Me.NewSerialTextBox.Size = New System.Drawing.Size(195, 21)
        Me.NewSerialTextBox.TabIndex = 0
        '
        'NewSerialPromptLabel
        '
        Me.NewSerialPromptLabel.BackColor = System.Drawing.Color.Maroon
        Me.NewSerialPromptLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSerialPromptLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSerialPromptLabel.ForeColor = System.Drawing.Color.White
        Me.NewSerialPromptLabel.Location = New System.Drawing.Point(5, 407)
        Me.NewSerialPromptLabel.Name = "Label5"
        Me.NewSerialPromptLabel.Size = New System.Drawing.Size(255, 20)
        Me.NewSerialPromptLabel.TabIndex = 112
        Me.NewSerialPromptLabel.Text = "Introduzca Número de Serie"
        Me.NewSerialPromptLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AddManualButton
        '
        Me.AddManualButton.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.AddManualButton.Location = New System.Drawing.Point(205, 429)
        Me.AddManualButton.Name = "AddManual"
        Me.AddManualButton.Size = New System.Drawing.Size(54, 24)
        Me.AddManualButton.TabIndex = 113
        Me.AddManualButton.Text = "+"
        Me.AddManualButton.UseVisualStyleBackColor = True
        '
        'DeleteButton
        '
        Me.DeleteButton.Location = New System.Drawing.Point(6, 372)
        Me.DeleteButton.Name = "Borrar"
        Me.DeleteButton.Size = New System.Drawing.Size(125, 30)
        Me.DeleteButton.TabIndex = 114
        Me.DeleteButton.Text = "Borrar"
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'SelectionPanel
        '
        Me.SelectionPanel.Controls.Add(Me.DeleteAllButton)
        Me.SelectionPanel.Controls.Add(Me.SelectedSerialsLabel)
        Me.SelectionPanel.Controls.Add(Me.DeleteButton)
        Me.SelectionPanel.Controls.Add(Me.SelectionGrid)
        Me.SelectionPanel.Controls.Add(Me.AddManualButton)
        Me.SelectionPanel.Controls.Add(Me.NewSerialTextBox)
        Me.SelectionPanel.Controls.Add(Me.NewSerialPromptLabel)
        Me.SelectionPanel.Location = New System.Drawing.Point(347, 59)
        Me.SelectionPanel.Name = "PanelSeleccion"
        Me.SelectionPanel.Size = New System.Drawing.Size(263, 457)
        Me.SelectionPanel.TabIndex = 115
        '
        'DeleteAllButton
        '
        Me.DeleteAllButton.Location = New System.Drawing.Point(135, 372)
        Me.DeleteAllButton.Name = "BorrarTodo"
        Me.DeleteAllButton.Size = New System.Drawing.Size(125, 30)
        Me.DeleteAllButton.TabIndex = 115
        Me.DeleteAllButton.Text = "Borrar Todo"
        Me.DeleteAllButton.UseVisualStyleBackColor = True
        '
        'SerialNumberSearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(613, 591)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormNSeriesBuscador"
        Me.Text = "NÚMEROS DE SERIE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.SerialDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectionGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectionPanel.ResumeLayout(False)
        Me.SelectionPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ArticleLabel As System.Windows.Forms.Label
    Friend WithEvents ArticleDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents WarehouseLabel As System.Windows.Forms.Label
    Friend WithEvents WarehouseDescriptionLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SerialDataSet As CapaDatos_Stocks.DsNSerie
    Friend WithEvents SerialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SearchGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SelectionGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SelectedSerialsLabel As System.Windows.Forms.Label
    Friend WithEvents AvailableSerialsLabel As System.Windows.Forms.Label
    Friend WithEvents RemoveOneButton As System.Windows.Forms.Button
    Friend WithEvents SelectOneButton As System.Windows.Forms.Button
    Friend WithEvents UnitsCountLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel As System.Windows.Forms.Label
    Friend WithEvents NewSerialTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NewSerialPromptLabel As System.Windows.Forms.Label
    Friend WithEvents AddManualButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents SelectionPanel As System.Windows.Forms.Panel
    Friend WithEvents DeleteAllButton As System.Windows.Forms.Button
End Class
