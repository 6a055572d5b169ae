<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticleMassEntryForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Articulos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Departamento")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Iva")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Graf_Lin1")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Graf_Lin2")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Graf_Lin3")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_Manual")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Coste")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Aux")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto3")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto4")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto5")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AutoCodeCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SuitableForMinorsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.DefaultValuesLabel = New System.Windows.Forms.Label()
        Me.PriceEditableCheck = New CapaUtil.TellaNoEditorCheck()
        Me.MenuDishCheck = New CapaUtil.TellaNoEditorCheck()
        Me.WarnOnPriceChangeCheck = New CapaUtil.TellaNoEditorCheck()
        Me.NoWarningZeroCheck = New CapaUtil.TellaNoEditorCheck()
        Me.NoPrintZeroCheck = New CapaUtil.TellaNoEditorCheck()
        Me.TwoForOneCheck = New CapaUtil.TellaNoEditorCheck()
        Me.CommissionableCheck = New CapaUtil.TellaNoEditorCheck()
        Me.WeightItemCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PriceConfirmationCheck = New CapaUtil.TellaNoEditorCheck()
        Me.FreeDescriptionCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ArticlesGrid = New CapaUtil.TellaNoGrid()
        Me.ArticlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArticlesDataSet = New CapaDatosProcesos.DsEntradaMasivaArticulos()
        Me.ClearScreenButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpdateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ShowKeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil()
        Me.NoInvitationSaleCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticlesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ShowKeyboardButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.UpdateButton)
        Me.PanelPie.Controls.Add(Me.ClearScreenButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 649)
        Me.PanelPie.Size = New System.Drawing.Size(1013, 54)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TouchKeyboard)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.ArticlesGrid)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(1013, 703)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ArticlesGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TouchKeyboard, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.AutoCodeCheck)
        Me.Panel1.Location = New System.Drawing.Point(703, 528)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(303, 115)
        Me.Panel1.TabIndex = 72
        '
        'AutoCodeCheck
        '
        Appearance5.BackColor = System.Drawing.Color.Transparent
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 12.0!
        Appearance5.ForeColor = System.Drawing.Color.Maroon
        Me.AutoCodeCheck.Appearance = Appearance5
        Me.AutoCodeCheck.BackColor = System.Drawing.Color.Transparent
        Me.AutoCodeCheck.BitAsociado = 0
        Me.AutoCodeCheck.BloquearEdicion = False
        Me.AutoCodeCheck.Location = New System.Drawing.Point(48, 42)
        Me.AutoCodeCheck.Name = "AutoCod"
        Me.AutoCodeCheck.Size = New System.Drawing.Size(213, 27)
        Me.AutoCodeCheck.TabIndex = 76
        Me.AutoCodeCheck.Text = "Con Código Automático"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.NoInvitationSaleCheck)
        Me.Panel2.Controls.Add(Me.SuitableForMinorsCheck)
        Me.Panel2.Controls.Add(Me.DefaultValuesLabel)
        Me.Panel2.Controls.Add(Me.PriceEditableCheck)
        Me.Panel2.Controls.Add(Me.MenuDishCheck)
        Me.Panel2.Controls.Add(Me.WarnOnPriceChangeCheck)
        Me.Panel2.Controls.Add(Me.NoWarningZeroCheck)
        Me.Panel2.Controls.Add(Me.NoPrintZeroCheck)
        Me.Panel2.Controls.Add(Me.TwoForOneCheck)
        Me.Panel2.Controls.Add(Me.CommissionableCheck)
        Me.Panel2.Controls.Add(Me.WeightItemCheck)
        Me.Panel2.Controls.Add(Me.PriceConfirmationCheck)
        Me.Panel2.Controls.Add(Me.FreeDescriptionCheck)
        Me.Panel2.Location = New System.Drawing.Point(6, 528)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(691, 115)
        Me.Panel2.TabIndex = 74
        '
        'SuitableForMinorsCheck
        '
        Appearance34.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance34.FontData.BoldAsString = "True"
        Appearance34.FontData.Name = "Arial"
        Appearance34.FontData.SizeInPoints = 9.0!
        Me.SuitableForMinorsCheck.Appearance = Appearance34
        Me.SuitableForMinorsCheck.BackColor = System.Drawing.Color.Transparent
        Me.SuitableForMinorsCheck.BitAsociado = 0
        Me.SuitableForMinorsCheck.BloquearEdicion = False
        Me.SuitableForMinorsCheck.Location = New System.Drawing.Point(436, 85)
        Me.SuitableForMinorsCheck.Name = "AptoMenores"
        Me.SuitableForMinorsCheck.Size = New System.Drawing.Size(160, 18)
        Me.SuitableForMinorsCheck.TabIndex = 66
        Me.SuitableForMinorsCheck.Text = "Apto para menores"
        '
        'DefaultValuesLabel
        '
        Me.DefaultValuesLabel.BackColor = System.Drawing.Color.Maroon
        Me.DefaultValuesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DefaultValuesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultValuesLabel.ForeColor = System.Drawing.Color.White
        Me.DefaultValuesLabel.Location = New System.Drawing.Point(15, 11)
        Me.DefaultValuesLabel.Name = "LblFecha"
        Me.DefaultValuesLabel.Size = New System.Drawing.Size(151, 19)
        Me.DefaultValuesLabel.TabIndex = 65
        Me.DefaultValuesLabel.Text = "Valores x Defecto"
        Me.DefaultValuesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PriceEditableCheck
        '
        Appearance32.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance32.FontData.BoldAsString = "True"
        Appearance32.FontData.Name = "Arial"
        Appearance32.FontData.SizeInPoints = 9.0!
        Me.PriceEditableCheck.Appearance = Appearance32
        Me.PriceEditableCheck.BackColor = System.Drawing.Color.Transparent
        Me.PriceEditableCheck.BitAsociado = 0
        Me.PriceEditableCheck.BloquearEdicion = False
        Me.PriceEditableCheck.Location = New System.Drawing.Point(15, 90)
        Me.PriceEditableCheck.Name = "PrecioModif"
        Me.PriceEditableCheck.Size = New System.Drawing.Size(160, 18)
        Me.PriceEditableCheck.TabIndex = 10
        Me.PriceEditableCheck.Text = "Precio Modificable"
        '
        'MenuDishCheck
        '
        Appearance65.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance65.FontData.BoldAsString = "True"
        Appearance65.FontData.Name = "Arial"
        Appearance65.FontData.SizeInPoints = 9.0!
        Me.MenuDishCheck.Appearance = Appearance65
        Me.MenuDishCheck.BackColor = System.Drawing.Color.Transparent
        Me.MenuDishCheck.BitAsociado = 0
        Me.MenuDishCheck.BloquearEdicion = False
        Me.MenuDishCheck.Location = New System.Drawing.Point(436, 37)
        Me.MenuDishCheck.Name = "PlatoMenu"
        Me.MenuDishCheck.Size = New System.Drawing.Size(160, 18)
        Me.MenuDishCheck.TabIndex = 9
        Me.MenuDishCheck.Text = "Plato de Menú"
        '
        'WarnOnPriceChangeCheck
        '
        Appearance60.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance60.FontData.BoldAsString = "True"
        Appearance60.FontData.Name = "Arial"
        Appearance60.FontData.SizeInPoints = 9.0!
        Me.WarnOnPriceChangeCheck.Appearance = Appearance60
        Me.WarnOnPriceChangeCheck.BackColor = System.Drawing.Color.Transparent
        Me.WarnOnPriceChangeCheck.BitAsociado = 0
        Me.WarnOnPriceChangeCheck.BloquearEdicion = False
        Me.WarnOnPriceChangeCheck.Location = New System.Drawing.Point(184, 85)
        Me.WarnOnPriceChangeCheck.Name = "AvisarParaModif"
        Me.WarnOnPriceChangeCheck.Size = New System.Drawing.Size(241, 18)
        Me.WarnOnPriceChangeCheck.TabIndex = 8
        Me.WarnOnPriceChangeCheck.Text = "Avisar Para Modificar Precio y/o Uds."
        '
        'NoWarningZeroCheck
        '
        Appearance88.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance88.FontData.BoldAsString = "True"
        Appearance88.FontData.Name = "Arial"
        Appearance88.FontData.SizeInPoints = 9.0!
        Me.NoWarningZeroCheck.Appearance = Appearance88
        Me.NoWarningZeroCheck.BackColor = System.Drawing.Color.Transparent
        Me.NoWarningZeroCheck.BitAsociado = 0
        Me.NoWarningZeroCheck.BloquearEdicion = False
        Me.NoWarningZeroCheck.Location = New System.Drawing.Point(184, 61)
        Me.NoWarningZeroCheck.Name = "NoAvisar"
        Me.NoWarningZeroCheck.Size = New System.Drawing.Size(219, 18)
        Me.NoWarningZeroCheck.TabIndex = 7
        Me.NoWarningZeroCheck.Text = "No Avisar si Unidades o Precio 0"
        '
        'NoPrintZeroCheck
        '
        Appearance103.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance103.FontData.BoldAsString = "True"
        Appearance103.FontData.Name = "Arial"
        Appearance103.FontData.SizeInPoints = 9.0!
        Me.NoPrintZeroCheck.Appearance = Appearance103
        Me.NoPrintZeroCheck.BackColor = System.Drawing.Color.Transparent
        Me.NoPrintZeroCheck.BitAsociado = 0
        Me.NoPrintZeroCheck.BloquearEdicion = False
        Me.NoPrintZeroCheck.Location = New System.Drawing.Point(184, 13)
        Me.NoPrintZeroCheck.Name = "NoImprimirEnFra"
        Me.NoPrintZeroCheck.Size = New System.Drawing.Size(219, 18)
        Me.NoPrintZeroCheck.TabIndex = 6
        Me.NoPrintZeroCheck.Text = "No Imprimir en Factura si Valor 0"
        '
        'TwoForOneCheck
        '
        Appearance90.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance90.FontData.BoldAsString = "True"
        Appearance90.FontData.Name = "Arial"
        Appearance90.FontData.SizeInPoints = 9.0!
        Me.TwoForOneCheck.Appearance = Appearance90
        Me.TwoForOneCheck.BackColor = System.Drawing.Color.Transparent
        Me.TwoForOneCheck.BitAsociado = 0
        Me.TwoForOneCheck.BloquearEdicion = False
        Me.TwoForOneCheck.Location = New System.Drawing.Point(436, 13)
        Me.TwoForOneCheck.Name = "ArticuloDosUno"
        Me.TwoForOneCheck.Size = New System.Drawing.Size(160, 18)
        Me.TwoForOneCheck.TabIndex = 5
        Me.TwoForOneCheck.Text = "Artículo Dos x Uno"
        '
        'CommissionableCheck
        '
        Appearance133.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance133.FontData.BoldAsString = "True"
        Appearance133.FontData.Name = "Arial"
        Appearance133.FontData.SizeInPoints = 9.0!
        Me.CommissionableCheck.Appearance = Appearance133
        Me.CommissionableCheck.BackColor = System.Drawing.Color.Transparent
        Me.CommissionableCheck.BitAsociado = 0
        Me.CommissionableCheck.BloquearEdicion = False
        Me.CommissionableCheck.Location = New System.Drawing.Point(15, 51)
        Me.CommissionableCheck.Name = "ArticuloComisionable"
        Me.CommissionableCheck.Size = New System.Drawing.Size(160, 18)
        Me.CommissionableCheck.TabIndex = 4
        Me.CommissionableCheck.Text = "Artículo Comisionable"
        '
        'WeightItemCheck
        '
        Appearance130.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance130.FontData.BoldAsString = "True"
        Appearance130.FontData.Name = "Arial"
        Appearance130.FontData.SizeInPoints = 9.0!
        Me.WeightItemCheck.Appearance = Appearance130
        Me.WeightItemCheck.BackColor = System.Drawing.Color.Transparent
        Me.WeightItemCheck.BitAsociado = 0
        Me.WeightItemCheck.BloquearEdicion = False
        Me.WeightItemCheck.Location = New System.Drawing.Point(184, 37)
        Me.WeightItemCheck.Name = "ArticuloPeso"
        Me.WeightItemCheck.Size = New System.Drawing.Size(160, 18)
        Me.WeightItemCheck.TabIndex = 3
        Me.WeightItemCheck.Text = "Artículo de Peso"
        '
        'PriceConfirmationCheck
        '
        Appearance146.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance146.FontData.BoldAsString = "True"
        Appearance146.FontData.Name = "Arial"
        Appearance146.FontData.SizeInPoints = 9.0!
        Me.PriceConfirmationCheck.Appearance = Appearance146
        Me.PriceConfirmationCheck.BackColor = System.Drawing.Color.Transparent
        Me.PriceConfirmationCheck.BitAsociado = 0
        Me.PriceConfirmationCheck.BloquearEdicion = False
        Me.PriceConfirmationCheck.Location = New System.Drawing.Point(15, 32)
        Me.PriceConfirmationCheck.Name = "ConfirmacionPrecio"
        Me.PriceConfirmationCheck.Size = New System.Drawing.Size(160, 18)
        Me.PriceConfirmationCheck.TabIndex = 2
        Me.PriceConfirmationCheck.Text = "Confirmación Precio"
        '
        'FreeDescriptionCheck
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.FreeDescriptionCheck.Appearance = Appearance8
        Me.FreeDescriptionCheck.BackColor = System.Drawing.Color.Transparent
        Me.FreeDescriptionCheck.BitAsociado = 0
        Me.FreeDescriptionCheck.BloquearEdicion = False
        Me.FreeDescriptionCheck.Location = New System.Drawing.Point(15, 70)
        Me.FreeDescriptionCheck.Name = "DescLibre"
        Me.FreeDescriptionCheck.Size = New System.Drawing.Size(160, 18)
        Me.FreeDescriptionCheck.TabIndex = 1
        Me.FreeDescriptionCheck.Text = "Descripción Libre"
        '
        'ArticlesGrid
        '
        Me.ArticlesGrid.ArribaAbajo = False
        Me.ArticlesGrid.AsignarLayoutEdicion = True
        Me.ArticlesGrid.AsignarLayoutLectura = False
        Me.ArticlesGrid.BloquearEdicion = False
        Me.ArticlesGrid.DataSource = Me.ArticlesBindingSource
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Appearance = Appearance9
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
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ArticlesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ArticlesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance10.ForeColor = System.Drawing.Color.Black
        Me.ArticlesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance22
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.HeaderAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowAppearance = Appearance13
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance15
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance17
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance3
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance16
        Me.ArticlesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.ArticlesGrid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticlesGrid.Location = New System.Drawing.Point(6, 6)
        Me.ArticlesGrid.Name = "UG"
        Me.ArticlesGrid.Size = New System.Drawing.Size(1000, 252)
        Me.ArticlesGrid.TabIndex = 73
        '
        'ArticlesBindingSource
        '
        Me.ArticlesBindingSource.DataMember = "Articulos"
        Me.ArticlesBindingSource.DataSource = Me.ArticlesDataSet
        '
        'ArticlesDataSet
        '
        Me.ArticlesDataSet.DataSetName = "DsEntradaMasivaArticulos"
        Me.ArticlesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClearScreenButton
        '
        Me.ClearScreenButton.Appearance = Appearance4
        Me.ClearScreenButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearScreenButton.ConHover = True
        Me.ClearScreenButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearScreenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearScreenButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearScreenButton.Image = Nothing
        Me.ClearScreenButton.Location = New System.Drawing.Point(240, 11)
        Me.ClearScreenButton.Name = "btn_borrar_pantalla"
        Me.ClearScreenButton.PressedAppearance = Appearance4
        Me.ClearScreenButton.Size = New System.Drawing.Size(146, 30)
        Me.ClearScreenButton.TabIndex = 89
        Me.ClearScreenButton.Text = "Borrar Pantalla"
        Me.ClearScreenButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearScreenButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'UpdateButton
        '
        Me.UpdateButton.Appearance = Appearance6
        Me.UpdateButton.BackColor = System.Drawing.Color.Transparent
        Me.UpdateButton.ConHover = True
        Me.UpdateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpdateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.UpdateButton.Image = Nothing
        Me.UpdateButton.Location = New System.Drawing.Point(621, 11)
        Me.UpdateButton.Name = "btn_actualizar"
        Me.UpdateButton.PressedAppearance = Appearance6
        Me.UpdateButton.Size = New System.Drawing.Size(146, 30)
        Me.UpdateButton.TabIndex = 90
        Me.UpdateButton.Text = "Actualizar"
        Me.UpdateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpdateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance7
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(44, 11)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance7
        Me.HelpButton.Size = New System.Drawing.Size(146, 30)
        Me.HelpButton.TabIndex = 91
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance14
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(818, 11)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance14
        Me.ExitButton.Size = New System.Drawing.Size(146, 30)
        Me.ExitButton.TabIndex = 92
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ShowKeyboardButton
        '
        Me.ShowKeyboardButton.Appearance = Appearance18
        Me.ShowKeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowKeyboardButton.ConHover = True
        Me.ShowKeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ShowKeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowKeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ShowKeyboardButton.Image = Nothing
        Me.ShowKeyboardButton.Location = New System.Drawing.Point(431, 9)
        Me.ShowKeyboardButton.Name = "btn_MostrarTeclado"
        Me.ShowKeyboardButton.PressedAppearance = Appearance18
        Me.ShowKeyboardButton.Size = New System.Drawing.Size(146, 34)
        Me.ShowKeyboardButton.TabIndex = 99
        Me.ShowKeyboardButton.Text = "Mostrar Teclado"
        Me.ShowKeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowKeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TouchKeyboard
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(5, 264)
        Me.TouchKeyboard.Name = "ZTecladoTactil1"
        Me.TouchKeyboard.Size = New System.Drawing.Size(1003, 260)
        Me.TouchKeyboard.TabIndex = 76
        Me.TouchKeyboard.Visible = False
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Nothing
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = False
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'NoInvitationSaleCheck
        '
        Appearance35.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance35.FontData.BoldAsString = "True"
        Appearance35.FontData.Name = "Arial"
        Appearance35.FontData.SizeInPoints = 9.0!
        Me.NoInvitationSaleCheck.Appearance = Appearance35
        Me.NoInvitationSaleCheck.BackColor = System.Drawing.Color.Transparent
        Me.NoInvitationSaleCheck.BitAsociado = 0
        Me.NoInvitationSaleCheck.BloquearEdicion = False
        Me.NoInvitationSaleCheck.Location = New System.Drawing.Point(436, 61)
        Me.NoInvitationSaleCheck.Name = "NOVenderComoInvitacion"
        Me.NoInvitationSaleCheck.Size = New System.Drawing.Size(233, 18)
        Me.NoInvitationSaleCheck.TabIndex = 67
        Me.NoInvitationSaleCheck.Text = "No permitir vender como invitación"
        '
        'ArticleMassEntryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1013, 703)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormEntradaMasivaArticulos"
        Me.Text = "ENTRADA MASIVA DE ARTÍCULOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticlesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ArticlesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ArticlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArticlesDataSet As CapaDatosProcesos.DsEntradaMasivaArticulos
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents FreeDescriptionCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents WeightItemCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PriceConfirmationCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents NoWarningZeroCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents NoPrintZeroCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TwoForOneCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CommissionableCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PriceEditableCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents MenuDishCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents WarnOnPriceChangeCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DefaultValuesLabel As System.Windows.Forms.Label
    Friend WithEvents SuitableForMinorsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AutoCodeCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpdateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearScreenButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ShowKeyboardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents NoInvitationSaleCheck As CapaUtil.TellaNoEditorCheck
End Class
