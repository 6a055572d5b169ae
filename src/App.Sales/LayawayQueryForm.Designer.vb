<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LayawayQueryForm
    Inherits CapaUtil.FormBaseVisual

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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("LibretaEncargos_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Comentario1")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario1")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Comentario1")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Comentario2")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario2")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Comentario2")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Comentario3")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario3")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Comentario3")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("LibretaEncargos_Cabecera", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Encargo")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Creacion")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrega_A_Cuenta")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pendiente")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pedir_A_Central")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pedido_A_Central")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Documento")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LibretaEncargos_Cabecera_LibretaEncargos_Lineas")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("LibretaEncargos_Cabecera_LibretaEncargos_Lineas", 0)
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Comentario1")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario1")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Comentario1")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Comentario2")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario2")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Comentario2")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Comentario3")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario3")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Comentario3")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ParametersPanel = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.LoadButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AllTypesButton = New CapaUtil.TellaNoBotonClick
        Me.TypeButton9 = New CapaUtil.TellaNoBotonClick
        Me.TypeButton8 = New CapaUtil.TellaNoBotonClick
        Me.TypeButton7 = New CapaUtil.TellaNoBotonClick
        Me.TypeButton6 = New CapaUtil.TellaNoBotonClick
        Me.TypeButton5 = New CapaUtil.TellaNoBotonClick
        Me.TypeButton4 = New CapaUtil.TellaNoBotonClick
        Me.TypeButton3 = New CapaUtil.TellaNoBotonClick
        Me.TypeButton2 = New CapaUtil.TellaNoBotonClick
        Me.Label6 = New System.Windows.Forms.Label
        Me.TypeButton1 = New CapaUtil.TellaNoBotonClick
        Me.EndDateButton = New CapaUtil.TellaNoBotonClick
        Me.EndDateLabel = New CapaUtil.TellaNoLabelFormat
        Me.Label2 = New System.Windows.Forms.Label
        Me.StartDateButton = New CapaUtil.TellaNoBotonClick
        Me.StartDateLabel = New CapaUtil.TellaNoLabelFormat
        Me.StartDateTitleLabel = New System.Windows.Forms.Label
        Me.ResultsPanel = New System.Windows.Forms.Panel
        Me.AmountPanel = New System.Windows.Forms.Panel
        Me.AmountTitleLabel = New System.Windows.Forms.Label
        Me.AmountLabel = New CapaUtil.TellaNoLabelFormat
        Me.PaidPanel = New System.Windows.Forms.Panel
        Me.PaidAmountLabel = New CapaUtil.TellaNoLabelFormat
        Me.PaidTitleLabel = New System.Windows.Forms.Label
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.LinesEndButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LinesTopButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LinesDownButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LinesUpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HeaderEndButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HeaderTopButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HeaderDownButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HeaderUpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LinesGrid = New CapaUtil.TellaNoGrid
        Me.LineBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LayawayDataSet = New CapaDatos.DsLibretaEncargos
        Me.HeaderGrid = New CapaUtil.TellaNoGrid
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActionsPanel = New System.Windows.Forms.Panel
        Me.RequestFromCentralButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DeleteOrderButton = New CapaUtil.TellaNoBotonSinFoco
        Me.SelectButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PrintReceiptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PrintPanel = New System.Windows.Forms.Panel
        Me.PrintByProductButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Label3 = New System.Windows.Forms.Label
        Me.PrintByCustomerButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DeletePanel = New System.Windows.Forms.Panel
        Me.DeleteAllOrdersButton = New CapaUtil.TellaNoBotonSinFoco
        Me.KeyboardControl = New CapaUtil.zTecladoTactil
        Me.NameFilterTextBox = New System.Windows.Forms.TextBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.KeyboardPanel = New System.Windows.Forms.Panel
        Me.CommandPanel = New System.Windows.Forms.Panel
        Me.NewButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPpal.SuspendLayout()
        Me.ParametersPanel.SuspendLayout()
        Me.ResultsPanel.SuspendLayout()
        Me.AmountPanel.SuspendLayout()
        Me.PaidPanel.SuspendLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayawayDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ActionsPanel.SuspendLayout()
        Me.PrintPanel.SuspendLayout()
        Me.DeletePanel.SuspendLayout()
        Me.KeyboardPanel.SuspendLayout()
        Me.CommandPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CommandPanel)
        Me.PanelPpal.Controls.Add(Me.KeyboardPanel)
        Me.PanelPpal.Controls.Add(Me.DeletePanel)
        Me.PanelPpal.Controls.Add(Me.PrintPanel)
        Me.PanelPpal.Controls.Add(Me.ActionsPanel)
        Me.PanelPpal.Controls.Add(Me.ResultsPanel)
        Me.PanelPpal.Controls.Add(Me.ParametersPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 722)
        '
        'Panel1
        '
        Me.ParametersPanel.BackColor = System.Drawing.Color.White
        Me.ParametersPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParametersPanel.Controls.Add(Me.Label4)
        Me.ParametersPanel.Controls.Add(Me.LoadButton)
        Me.ParametersPanel.Controls.Add(Me.AllTypesButton)
        Me.ParametersPanel.Controls.Add(Me.TypeButton9)
        Me.ParametersPanel.Controls.Add(Me.TypeButton8)
        Me.ParametersPanel.Controls.Add(Me.TypeButton7)
        Me.ParametersPanel.Controls.Add(Me.TypeButton6)
        Me.ParametersPanel.Controls.Add(Me.TypeButton5)
        Me.ParametersPanel.Controls.Add(Me.TypeButton4)
        Me.ParametersPanel.Controls.Add(Me.TypeButton3)
        Me.ParametersPanel.Controls.Add(Me.TypeButton2)
        Me.ParametersPanel.Controls.Add(Me.Label6)
        Me.ParametersPanel.Controls.Add(Me.TypeButton1)
        Me.ParametersPanel.Controls.Add(Me.EndDateButton)
        Me.ParametersPanel.Controls.Add(Me.EndDateLabel)
        Me.ParametersPanel.Controls.Add(Me.Label2)
        Me.ParametersPanel.Controls.Add(Me.StartDateButton)
        Me.ParametersPanel.Controls.Add(Me.StartDateLabel)
        Me.ParametersPanel.Controls.Add(Me.StartDateTitleLabel)
        Me.ParametersPanel.Location = New System.Drawing.Point(8, 4)
        Me.ParametersPanel.Name = "Panel1"
        Me.ParametersPanel.Size = New System.Drawing.Size(795, 109)
        Me.ParametersPanel.TabIndex = 25
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 14)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "Parámetros de selección"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LoadButton
        '
        Me.LoadButton.Appearance = Appearance1
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.ConHover = True
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(671, 27)
        Me.LoadButton.Name = "BtnCargar"
        Me.LoadButton.PressedAppearance = Appearance1
        Me.LoadButton.Size = New System.Drawing.Size(100, 65)
        Me.LoadButton.TabIndex = 174
        Me.LoadButton.Text = "CARGAR"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'AllTypesButton
        '
        Me.AllTypesButton.BackColor = System.Drawing.Color.Transparent
        Me.AllTypesButton.CausesValidation = False
        Me.AllTypesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllTypesButton.Location = New System.Drawing.Point(76, 69)
        Me.AllTypesButton.Name = "BtnTipoT"
        Me.AllTypesButton.Size = New System.Drawing.Size(50, 23)
        Me.AllTypesButton.TabIndex = 173
        Me.AllTypesButton.TabStop = False
        Me.AllTypesButton.Text = "Todos"
        Me.AllTypesButton.UseVisualStyleBackColor = False
        '
        'TypeButton9
        '
        Me.TypeButton9.BackColor = System.Drawing.Color.Transparent
        Me.TypeButton9.CausesValidation = False
        Me.TypeButton9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeButton9.Location = New System.Drawing.Point(598, 69)
        Me.TypeButton9.Name = "BtnTipo9"
        Me.TypeButton9.Size = New System.Drawing.Size(50, 23)
        Me.TypeButton9.TabIndex = 172
        Me.TypeButton9.TabStop = False
        Me.TypeButton9.Text = "9"
        Me.TypeButton9.UseVisualStyleBackColor = False
        '
        'TypeButton8
        '
        Me.TypeButton8.BackColor = System.Drawing.Color.Transparent
        Me.TypeButton8.CausesValidation = False
        Me.TypeButton8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeButton8.Location = New System.Drawing.Point(540, 69)
        Me.TypeButton8.Name = "BtnTipo8"
        Me.TypeButton8.Size = New System.Drawing.Size(50, 23)
        Me.TypeButton8.TabIndex = 171
        Me.TypeButton8.TabStop = False
        Me.TypeButton8.Text = "8"
        Me.TypeButton8.UseVisualStyleBackColor = False
        '
        'TypeButton7
        '
        Me.TypeButton7.BackColor = System.Drawing.Color.Transparent
        Me.TypeButton7.CausesValidation = False
        Me.TypeButton7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeButton7.Location = New System.Drawing.Point(482, 69)
        Me.TypeButton7.Name = "BtnTipo7"
        Me.TypeButton7.Size = New System.Drawing.Size(50, 23)
        Me.TypeButton7.TabIndex = 170
        Me.TypeButton7.TabStop = False
        Me.TypeButton7.Text = "7"
        Me.TypeButton7.UseVisualStyleBackColor = False
        '
        'TypeButton6
        '
        Me.TypeButton6.BackColor = System.Drawing.Color.Transparent
        Me.TypeButton6.CausesValidation = False
        Me.TypeButton6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeButton6.Location = New System.Drawing.Point(424, 69)
        Me.TypeButton6.Name = "BtnTipo6"
        Me.TypeButton6.Size = New System.Drawing.Size(50, 23)
        Me.TypeButton6.TabIndex = 169
        Me.TypeButton6.TabStop = False
        Me.TypeButton6.Text = "6"
        Me.TypeButton6.UseVisualStyleBackColor = False
        '
        'TypeButton5
        '
        Me.TypeButton5.BackColor = System.Drawing.Color.Transparent
        Me.TypeButton5.CausesValidation = False
        Me.TypeButton5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeButton5.Location = New System.Drawing.Point(366, 69)
        Me.TypeButton5.Name = "BtnTipo5"
        Me.TypeButton5.Size = New System.Drawing.Size(50, 23)
        Me.TypeButton5.TabIndex = 168
        Me.TypeButton5.TabStop = False
        Me.TypeButton5.Text = "5"
        Me.TypeButton5.UseVisualStyleBackColor = False
        '
        'TypeButton4
        '
        Me.TypeButton4.BackColor = System.Drawing.Color.Transparent
        Me.TypeButton4.CausesValidation = False
        Me.TypeButton4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeButton4.Location = New System.Drawing.Point(308, 69)
        Me.TypeButton4.Name = "BtnTipo4"
        Me.TypeButton4.Size = New System.Drawing.Size(50, 23)
        Me.TypeButton4.TabIndex = 167
        Me.TypeButton4.TabStop = False
        Me.TypeButton4.Text = "4"
        Me.TypeButton4.UseVisualStyleBackColor = False
        '
        'TypeButton3
        '
        Me.TypeButton3.BackColor = System.Drawing.Color.Transparent
        Me.TypeButton3.CausesValidation = False
        Me.TypeButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeButton3.Location = New System.Drawing.Point(250, 69)
        Me.TypeButton3.Name = "BtnTipo3"
        Me.TypeButton3.Size = New System.Drawing.Size(50, 23)
        Me.TypeButton3.TabIndex = 166
        Me.TypeButton3.TabStop = False
        Me.TypeButton3.Text = "3"
        Me.TypeButton3.UseVisualStyleBackColor = False
        '
        'TypeButton2
        '
        Me.TypeButton2.BackColor = System.Drawing.Color.Transparent
        Me.TypeButton2.CausesValidation = False
        Me.TypeButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeButton2.Location = New System.Drawing.Point(192, 69)
        Me.TypeButton2.Name = "BtnTipo2"
        Me.TypeButton2.Size = New System.Drawing.Size(50, 23)
        Me.TypeButton2.TabIndex = 165
        Me.TypeButton2.TabStop = False
        Me.TypeButton2.Text = "2"
        Me.TypeButton2.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 23)
        Me.Label6.TabIndex = 164
        Me.Label6.Text = "Tipo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TypeButton1
        '
        Me.TypeButton1.BackColor = System.Drawing.Color.Transparent
        Me.TypeButton1.CausesValidation = False
        Me.TypeButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeButton1.Location = New System.Drawing.Point(134, 69)
        Me.TypeButton1.Name = "BtnTipo1"
        Me.TypeButton1.Size = New System.Drawing.Size(50, 23)
        Me.TypeButton1.TabIndex = 163
        Me.TypeButton1.TabStop = False
        Me.TypeButton1.Text = "1"
        Me.TypeButton1.UseVisualStyleBackColor = False
        '
        'EndDateButton
        '
        Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateButton.CausesValidation = False
        Me.EndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateButton.Location = New System.Drawing.Point(603, 27)
        Me.EndDateButton.Name = "BtnFechaFin"
        Me.EndDateButton.Size = New System.Drawing.Size(45, 23)
        Me.EndDateButton.TabIndex = 134
        Me.EndDateButton.TabStop = False
        Me.EndDateButton.Text = ". . ."
        Me.EndDateButton.UseVisualStyleBackColor = False
        '
        'EndDateLabel
        '
        Me.EndDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(518, 27)
        Me.EndDateLabel.Name = "LblFechaFin"
        Me.EndDateLabel.Size = New System.Drawing.Size(79, 23)
        Me.EndDateLabel.TabIndex = 133
        Me.EndDateLabel.Text = "27/10/2009"
        Me.EndDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateLabel.Value = New Date(2009, 10, 27, 0, 0, 0, 0)
        Me.EndDateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.EndDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(434, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 23)
        Me.Label2.TabIndex = 132
        Me.Label2.Text = "Fecha Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDateButton
        '
        Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateButton.CausesValidation = False
        Me.StartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateButton.Location = New System.Drawing.Point(196, 27)
        Me.StartDateButton.Name = "BtnFechaIni"
        Me.StartDateButton.Size = New System.Drawing.Size(45, 23)
        Me.StartDateButton.TabIndex = 131
        Me.StartDateButton.TabStop = False
        Me.StartDateButton.Text = ". . ."
        Me.StartDateButton.UseVisualStyleBackColor = False
        '
        'StartDateLabel
        '
        Me.StartDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(111, 27)
        Me.StartDateLabel.Name = "LblFechaIni"
        Me.StartDateLabel.Size = New System.Drawing.Size(79, 23)
        Me.StartDateLabel.TabIndex = 130
        Me.StartDateLabel.Text = "27/10/2009"
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartDateLabel.Value = New Date(2009, 10, 27, 0, 0, 0, 0)
        Me.StartDateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.StartDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartDateTitleLabel
        '
        Me.StartDateTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateTitleLabel.Location = New System.Drawing.Point(21, 27)
        Me.StartDateTitleLabel.Name = "Label14"
        Me.StartDateTitleLabel.Size = New System.Drawing.Size(84, 23)
        Me.StartDateTitleLabel.TabIndex = 129
        Me.StartDateTitleLabel.Text = "Fecha Inicial"
        Me.StartDateTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.ResultsPanel.BackColor = System.Drawing.Color.White
        Me.ResultsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultsPanel.Controls.Add(Me.AmountPanel)
        Me.ResultsPanel.Controls.Add(Me.PaidPanel)
        Me.ResultsPanel.Controls.Add(Me.TotalLabel)
        Me.ResultsPanel.Controls.Add(Me.LinesEndButton)
        Me.ResultsPanel.Controls.Add(Me.LinesTopButton)
        Me.ResultsPanel.Controls.Add(Me.LinesDownButton)
        Me.ResultsPanel.Controls.Add(Me.LinesUpButton)
        Me.ResultsPanel.Controls.Add(Me.HeaderEndButton)
        Me.ResultsPanel.Controls.Add(Me.HeaderTopButton)
        Me.ResultsPanel.Controls.Add(Me.HeaderDownButton)
        Me.ResultsPanel.Controls.Add(Me.HeaderUpButton)
        Me.ResultsPanel.Controls.Add(Me.LinesGrid)
        Me.ResultsPanel.Controls.Add(Me.HeaderGrid)
        Me.ResultsPanel.Location = New System.Drawing.Point(8, 119)
        Me.ResultsPanel.Name = "Panel2"
        Me.ResultsPanel.Size = New System.Drawing.Size(795, 326)
        Me.ResultsPanel.TabIndex = 26
        '
        'Panel7
        '
        Me.AmountPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AmountPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountPanel.Controls.Add(Me.AmountTitleLabel)
        Me.AmountPanel.Controls.Add(Me.AmountLabel)
        Me.AmountPanel.Location = New System.Drawing.Point(410, 299)
        Me.AmountPanel.Name = "Panel7"
        Me.AmountPanel.Size = New System.Drawing.Size(164, 18)
        Me.AmountPanel.TabIndex = 180
        '
        'LblImporteT
        '
        Me.AmountTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountTitleLabel.Location = New System.Drawing.Point(13, 0)
        Me.AmountTitleLabel.Name = "LblImporteT"
        Me.AmountTitleLabel.Size = New System.Drawing.Size(67, 15)
        Me.AmountTitleLabel.TabIndex = 180
        Me.AmountTitleLabel.Text = "Importe"
        '
        'LblImporteC
        '
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(72, 0)
        Me.AmountLabel.Name = "LblImporteC"
        Me.AmountLabel.Size = New System.Drawing.Size(78, 15)
        Me.AmountLabel.TabIndex = 180
        Me.AmountLabel.Text = "88888,88 €"
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountLabel.Value = New Decimal(New Integer() {8888888, 0, 0, 131072})
        Me.AmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.AmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.AmountLabel.VerMoneda = True
        '
        'Panel6
        '
        Me.PaidPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaidPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaidPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaidPanel.Controls.Add(Me.PaidAmountLabel)
        Me.PaidPanel.Controls.Add(Me.PaidTitleLabel)
        Me.PaidPanel.Location = New System.Drawing.Point(573, 299)
        Me.PaidPanel.Name = "Panel6"
        Me.PaidPanel.Size = New System.Drawing.Size(162, 18)
        Me.PaidPanel.TabIndex = 179
        '
        'LblACuentaC
        '
        Me.PaidAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidAmountLabel.Location = New System.Drawing.Point(80, 0)
        Me.PaidAmountLabel.Name = "LblACuentaC"
        Me.PaidAmountLabel.Size = New System.Drawing.Size(68, 15)
        Me.PaidAmountLabel.TabIndex = 182
        Me.PaidAmountLabel.Text = "8888,88 €"
        Me.PaidAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaidAmountLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.PaidAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.PaidAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PaidAmountLabel.VerMoneda = True
        '
        'LblACuentaT
        '
        Me.PaidTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidTitleLabel.Location = New System.Drawing.Point(13, 0)
        Me.PaidTitleLabel.Name = "LblACuentaT"
        Me.PaidTitleLabel.Size = New System.Drawing.Size(64, 15)
        Me.PaidTitleLabel.TabIndex = 181
        Me.PaidTitleLabel.Text = "A cuenta"
        '
        'LblTotalEncargos
        '
        Me.TotalLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalLabel.BackColor = System.Drawing.Color.Azure
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(12, 299)
        Me.TotalLabel.Name = "LblTotalEncargos"
        Me.TotalLabel.Size = New System.Drawing.Size(326, 18)
        Me.TotalLabel.TabIndex = 178
        Me.TotalLabel.Text = "Total: 5 encargos"
        '
        'BtnFinL
        '
        Me.LinesEndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinesEndButton.Appearance = Appearance2
        Me.LinesEndButton.BackColor = System.Drawing.Color.Transparent
        Me.LinesEndButton.ConHover = True
        Me.LinesEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LinesEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.LinesEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.LinesEndButton.Image = Nothing
        Me.LinesEndButton.Location = New System.Drawing.Point(741, 277)
        Me.LinesEndButton.Name = "BtnFinL"
        Me.LinesEndButton.PressedAppearance = Appearance2
        Me.LinesEndButton.Size = New System.Drawing.Size(40, 40)
        Me.LinesEndButton.TabIndex = 101
        Me.LinesEndButton.Text = Nothing
        Me.LinesEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinesEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'BtnInicioL
        '
        Me.LinesTopButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinesTopButton.Appearance = Appearance3
        Me.LinesTopButton.BackColor = System.Drawing.Color.Transparent
        Me.LinesTopButton.ConHover = True
        Me.LinesTopButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LinesTopButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.LinesTopButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesTopButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.LinesTopButton.Image = Nothing
        Me.LinesTopButton.Location = New System.Drawing.Point(741, 8)
        Me.LinesTopButton.Name = "BtnInicioL"
        Me.LinesTopButton.PressedAppearance = Appearance3
        Me.LinesTopButton.Size = New System.Drawing.Size(40, 40)
        Me.LinesTopButton.TabIndex = 98
        Me.LinesTopButton.Text = Nothing
        Me.LinesTopButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinesTopButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'BtnDownL
        '
        Me.LinesDownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinesDownButton.Appearance = Appearance4
        Me.LinesDownButton.BackColor = System.Drawing.Color.Transparent
        Me.LinesDownButton.ConHover = True
        Me.LinesDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LinesDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.LinesDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.LinesDownButton.Image = Nothing
        Me.LinesDownButton.Location = New System.Drawing.Point(741, 231)
        Me.LinesDownButton.Name = "BtnDownL"
        Me.LinesDownButton.PressedAppearance = Appearance4
        Me.LinesDownButton.Size = New System.Drawing.Size(40, 40)
        Me.LinesDownButton.TabIndex = 100
        Me.LinesDownButton.Text = Nothing
        Me.LinesDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinesDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BtnUpL
        '
        Me.LinesUpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinesUpButton.Appearance = Appearance5
        Me.LinesUpButton.BackColor = System.Drawing.Color.Transparent
        Me.LinesUpButton.ConHover = True
        Me.LinesUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LinesUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.LinesUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.LinesUpButton.Image = Nothing
        Me.LinesUpButton.Location = New System.Drawing.Point(741, 54)
        Me.LinesUpButton.Name = "BtnUpL"
        Me.LinesUpButton.PressedAppearance = Appearance5
        Me.LinesUpButton.Size = New System.Drawing.Size(40, 40)
        Me.LinesUpButton.TabIndex = 99
        Me.LinesUpButton.Text = Nothing
        Me.LinesUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinesUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'BtnFinC
        '
        Me.HeaderEndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderEndButton.Appearance = Appearance6
        Me.HeaderEndButton.BackColor = System.Drawing.Color.Transparent
        Me.HeaderEndButton.ConHover = True
        Me.HeaderEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HeaderEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.HeaderEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.HeaderEndButton.Image = Nothing
        Me.HeaderEndButton.Location = New System.Drawing.Point(343, 277)
        Me.HeaderEndButton.Name = "BtnFinC"
        Me.HeaderEndButton.PressedAppearance = Appearance6
        Me.HeaderEndButton.Size = New System.Drawing.Size(42, 40)
        Me.HeaderEndButton.TabIndex = 97
        Me.HeaderEndButton.Text = Nothing
        Me.HeaderEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HeaderEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'BtnInicioC
        '
        Me.HeaderTopButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderTopButton.Appearance = Appearance7
        Me.HeaderTopButton.BackColor = System.Drawing.Color.Transparent
        Me.HeaderTopButton.ConHover = True
        Me.HeaderTopButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HeaderTopButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.HeaderTopButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderTopButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.HeaderTopButton.Image = Nothing
        Me.HeaderTopButton.Location = New System.Drawing.Point(343, 8)
        Me.HeaderTopButton.Name = "BtnInicioC"
        Me.HeaderTopButton.PressedAppearance = Appearance7
        Me.HeaderTopButton.Size = New System.Drawing.Size(42, 40)
        Me.HeaderTopButton.TabIndex = 94
        Me.HeaderTopButton.Text = Nothing
        Me.HeaderTopButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HeaderTopButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'BtnDownC
        '
        Me.HeaderDownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderDownButton.Appearance = Appearance8
        Me.HeaderDownButton.BackColor = System.Drawing.Color.Transparent
        Me.HeaderDownButton.ConHover = True
        Me.HeaderDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HeaderDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.HeaderDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.HeaderDownButton.Image = Nothing
        Me.HeaderDownButton.Location = New System.Drawing.Point(343, 231)
        Me.HeaderDownButton.Name = "BtnDownC"
        Me.HeaderDownButton.PressedAppearance = Appearance8
        Me.HeaderDownButton.Size = New System.Drawing.Size(42, 40)
        Me.HeaderDownButton.TabIndex = 96
        Me.HeaderDownButton.Text = Nothing
        Me.HeaderDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HeaderDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BtnUpC
        '
        Me.HeaderUpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderUpButton.Appearance = Appearance9
        Me.HeaderUpButton.BackColor = System.Drawing.Color.Transparent
        Me.HeaderUpButton.ConHover = True
        Me.HeaderUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HeaderUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.HeaderUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.HeaderUpButton.Image = Nothing
        Me.HeaderUpButton.Location = New System.Drawing.Point(343, 54)
        Me.HeaderUpButton.Name = "BtnUpC"
        Me.HeaderUpButton.PressedAppearance = Appearance9
        Me.HeaderUpButton.Size = New System.Drawing.Size(42, 40)
        Me.HeaderUpButton.TabIndex = 95
        Me.HeaderUpButton.Text = Nothing
        Me.HeaderUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HeaderUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'GridLineas
        '
        Me.LinesGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = False
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LineBindingSource
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Appearance = Appearance10
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.Caption = "Descripción"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 263
        UltraGridColumn5.Header.Caption = "Uds"
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn5.Width = 60
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.Caption = "Comentario 1"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.Caption = "Comentario 2"
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.Caption = "Comentario 3"
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        Appearance11.FontData.BoldAsString = "True"
        UltraGridBand1.Override.RowAppearance = Appearance11
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.LinesGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.LinesGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.LinesGrid.DisplayLayout.InterBandSpacing = 0
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Me.LinesGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.LinesGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.LinesGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.LinesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.LinesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.LinesGrid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Appearance13.BackColor2 = System.Drawing.Color.SlateGray
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.FontData.BoldAsString = "False"
        Appearance13.ForeColor = System.Drawing.Color.Black
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.LinesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance14.BackColor = System.Drawing.Color.Azure
        Appearance14.FontData.Name = "Arial"
        Appearance14.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.Lavender
        Appearance15.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance15.FontData.Name = "Arial"
        Appearance15.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance15
        Me.LinesGrid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.LinesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.LinesGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.LinesGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.LinesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.LinesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.LinesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesGrid.Location = New System.Drawing.Point(410, 8)
        Me.LinesGrid.Name = "GridLineas"
        Me.LinesGrid.Size = New System.Drawing.Size(325, 292)
        Me.LinesGrid.TabIndex = 93
        '
        'BindingSource1
        '
        Me.LineBindingSource.DataMember = "LibretaEncargos_Lineas"
        Me.LineBindingSource.DataSource = Me.LayawayDataSet
        '
        'DsLibretaEncargos
        '
        Me.LayawayDataSet.DataSetName = "DsLibretaEncargos"
        Me.LayawayDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridCabeceras
        '
        Me.HeaderGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HeaderGrid.ArribaAbajo = False
        Me.HeaderGrid.AsignarLayoutEdicion = False
        Me.HeaderGrid.AsignarLayoutLectura = False
        Me.HeaderGrid.BloquearEdicion = False
        Me.HeaderGrid.DataSource = Me.HeaderBindingSource
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.Color.Black
        Me.HeaderGrid.DisplayLayout.Appearance = Appearance16
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.Caption = "T"
        UltraGridColumn18.Header.VisiblePosition = 5
        UltraGridColumn18.Width = 20
        UltraGridColumn19.Header.VisiblePosition = 1
        UltraGridColumn20.Header.VisiblePosition = 3
        UltraGridColumn21.Header.VisiblePosition = 2
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.Caption = "Cliente"
        UltraGridColumn22.Header.VisiblePosition = 4
        UltraGridColumn22.Width = 229
        UltraGridColumn23.Header.VisiblePosition = 6
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 7
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 8
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 9
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 10
        UltraGridColumn28.Header.VisiblePosition = 11
        UltraGridColumn29.Header.VisiblePosition = 12
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29})
        UltraGridBand2.Indentation = 0
        UltraGridColumn30.Header.VisiblePosition = 0
        UltraGridColumn31.Header.VisiblePosition = 1
        UltraGridColumn32.Header.VisiblePosition = 2
        UltraGridColumn33.Header.VisiblePosition = 3
        UltraGridColumn34.Header.VisiblePosition = 4
        UltraGridColumn35.Header.VisiblePosition = 5
        UltraGridColumn36.Header.VisiblePosition = 6
        UltraGridColumn37.Header.VisiblePosition = 7
        UltraGridColumn38.Header.VisiblePosition = 8
        UltraGridColumn39.Header.VisiblePosition = 9
        UltraGridColumn40.Header.VisiblePosition = 10
        UltraGridColumn41.Header.VisiblePosition = 11
        UltraGridColumn42.Header.VisiblePosition = 12
        UltraGridColumn43.Header.VisiblePosition = 13
        UltraGridColumn44.Header.VisiblePosition = 14
        UltraGridColumn45.Header.VisiblePosition = 15
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45})
        UltraGridBand3.Hidden = True
        Me.HeaderGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.HeaderGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.HeaderGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.HeaderGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False
        Me.HeaderGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.HeaderGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.HeaderGrid.DisplayLayout.GroupByBox.Appearance = Appearance17
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.HeaderGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance18
        Me.HeaderGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.HeaderGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance19.BackColor2 = System.Drawing.SystemColors.Control
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.HeaderGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance19
        Me.HeaderGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.HeaderGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HeaderGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HeaderGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance21
        Me.HeaderGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.HeaderGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.HeaderGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.HeaderGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.HeaderGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.HeaderGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.HeaderGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.HeaderGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Me.HeaderGrid.DisplayLayout.Override.CardAreaAppearance = Appearance22
        Appearance23.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.HeaderGrid.DisplayLayout.Override.CellAppearance = Appearance23
        Me.HeaderGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.HeaderGrid.DisplayLayout.Override.CellPadding = 0
        Appearance24.BackColor = System.Drawing.SystemColors.Control
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.HeaderGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.Lavender
        Appearance25.BackColor2 = System.Drawing.Color.SlateGray
        Appearance25.ForeColor = System.Drawing.Color.Black
        Appearance25.TextHAlign = Infragistics.Win.HAlign.Left
        Me.HeaderGrid.DisplayLayout.Override.HeaderAppearance = Appearance25
        Me.HeaderGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance26.BackColor = System.Drawing.Color.Azure
        Me.HeaderGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.Lavender
        Appearance27.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.HeaderGrid.DisplayLayout.Override.RowAppearance = Appearance27
        Me.HeaderGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.HeaderGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.HeaderGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.HeaderGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.HeaderGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLight
        Me.HeaderGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance28
        Me.HeaderGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.HeaderGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.HeaderGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.HeaderGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.HeaderGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderGrid.Location = New System.Drawing.Point(12, 8)
        Me.HeaderGrid.Name = "GridCabeceras"
        Me.HeaderGrid.Size = New System.Drawing.Size(326, 292)
        Me.HeaderGrid.TabIndex = 0
        '
        'BindingSource2
        '
        Me.HeaderBindingSource.DataMember = "LibretaEncargos_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.LayawayDataSet
        '
        'Panel3
        '
        Me.ActionsPanel.BackColor = System.Drawing.Color.White
        Me.ActionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionsPanel.Controls.Add(Me.RequestFromCentralButton)
        Me.ActionsPanel.Controls.Add(Me.DeleteOrderButton)
        Me.ActionsPanel.Controls.Add(Me.SelectButton)
        Me.ActionsPanel.Controls.Add(Me.PrintReceiptButton)
        Me.ActionsPanel.Location = New System.Drawing.Point(810, 442)
        Me.ActionsPanel.Name = "Panel3"
        Me.ActionsPanel.Size = New System.Drawing.Size(174, 275)
        Me.ActionsPanel.TabIndex = 69
        '
        'BtnPedirACentral
        '
        Me.RequestFromCentralButton.Appearance = Appearance29
        Me.RequestFromCentralButton.BackColor = System.Drawing.Color.Transparent
        Me.RequestFromCentralButton.ConHover = True
        Me.RequestFromCentralButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RequestFromCentralButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.RequestFromCentralButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequestFromCentralButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.RequestFromCentralButton.Image = Nothing
        Me.RequestFromCentralButton.Location = New System.Drawing.Point(11, 67)
        Me.RequestFromCentralButton.Name = "BtnPedirACentral"
        Me.RequestFromCentralButton.PressedAppearance = Appearance29
        Me.RequestFromCentralButton.Size = New System.Drawing.Size(148, 39)
        Me.RequestFromCentralButton.TabIndex = 71
        Me.RequestFromCentralButton.Text = "Pedir a la Central"
        Me.RequestFromCentralButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RequestFromCentralButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'BtnBorrarEncargo
        '
        Me.DeleteOrderButton.Appearance = Appearance30
        Me.DeleteOrderButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteOrderButton.ConHover = True
        Me.DeleteOrderButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteOrderButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.DeleteOrderButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteOrderButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.DeleteOrderButton.Image = Nothing
        Me.DeleteOrderButton.Location = New System.Drawing.Point(11, 17)
        Me.DeleteOrderButton.Name = "BtnBorrarEncargo"
        Me.DeleteOrderButton.PressedAppearance = Appearance30
        Me.DeleteOrderButton.Size = New System.Drawing.Size(148, 39)
        Me.DeleteOrderButton.TabIndex = 70
        Me.DeleteOrderButton.Text = "Borrar Encargo"
        Me.DeleteOrderButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteOrderButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'BtnSeleccionar
        '
        Me.SelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SelectButton.Appearance = Appearance31
        Me.SelectButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectButton.ConHover = True
        Me.SelectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.SelectButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.SelectButton.Image = Nothing
        Me.SelectButton.Location = New System.Drawing.Point(11, 188)
        Me.SelectButton.Name = "BtnSeleccionar"
        Me.SelectButton.PressedAppearance = Appearance31
        Me.SelectButton.Size = New System.Drawing.Size(148, 69)
        Me.SelectButton.TabIndex = 70
        Me.SelectButton.Text = "SELECCIONAR"
        Me.SelectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'BtnComprobante
        '
        Me.PrintReceiptButton.Appearance = Appearance32
        Me.PrintReceiptButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintReceiptButton.ConHover = True
        Me.PrintReceiptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintReceiptButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.PrintReceiptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintReceiptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.PrintReceiptButton.Image = Nothing
        Me.PrintReceiptButton.Location = New System.Drawing.Point(11, 117)
        Me.PrintReceiptButton.Name = "BtnComprobante"
        Me.PrintReceiptButton.PressedAppearance = Appearance32
        Me.PrintReceiptButton.Size = New System.Drawing.Size(148, 39)
        Me.PrintReceiptButton.TabIndex = 69
        Me.PrintReceiptButton.Text = "Imprimir Comprobante"
        Me.PrintReceiptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintReceiptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'BtnSalir
        '
        Me.ExitButton.Appearance = Appearance33
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(11, 95)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance33
        Me.ExitButton.Size = New System.Drawing.Size(150, 69)
        Me.ExitButton.TabIndex = 68
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'Panel4
        '
        Me.PrintPanel.BackColor = System.Drawing.Color.White
        Me.PrintPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrintPanel.Controls.Add(Me.PrintByProductButton)
        Me.PrintPanel.Controls.Add(Me.Label3)
        Me.PrintPanel.Controls.Add(Me.PrintByCustomerButton)
        Me.PrintPanel.Location = New System.Drawing.Point(810, 187)
        Me.PrintPanel.Name = "Panel4"
        Me.PrintPanel.Size = New System.Drawing.Size(174, 164)
        Me.PrintPanel.TabIndex = 70
        '
        'BtnImprimirPorProducto
        '
        Me.PrintByProductButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintByProductButton.Appearance = Appearance34
        Me.PrintByProductButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintByProductButton.ConHover = True
        Me.PrintByProductButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintByProductButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.PrintByProductButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintByProductButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.PrintByProductButton.Image = Nothing
        Me.PrintByProductButton.Location = New System.Drawing.Point(11, 95)
        Me.PrintByProductButton.Name = "BtnImprimirPorProducto"
        Me.PrintByProductButton.PressedAppearance = Appearance34
        Me.PrintByProductButton.Size = New System.Drawing.Size(148, 39)
        Me.PrintByProductButton.TabIndex = 177
        Me.PrintByProductButton.Text = "Encargos por Producto"
        Me.PrintByProductButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintByProductButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(3, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 14)
        Me.Label3.TabIndex = 176
        Me.Label3.Text = "Imprimir"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnImprimirPorCliente
        '
        Me.PrintByCustomerButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintByCustomerButton.Appearance = Appearance35
        Me.PrintByCustomerButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintByCustomerButton.ConHover = True
        Me.PrintByCustomerButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintByCustomerButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.PrintByCustomerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintByCustomerButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.PrintByCustomerButton.Image = Nothing
        Me.PrintByCustomerButton.Location = New System.Drawing.Point(11, 39)
        Me.PrintByCustomerButton.Name = "BtnImprimirPorCliente"
        Me.PrintByCustomerButton.PressedAppearance = Appearance35
        Me.PrintByCustomerButton.Size = New System.Drawing.Size(148, 39)
        Me.PrintByCustomerButton.TabIndex = 175
        Me.PrintByCustomerButton.Text = "Encargos por Cliente"
        Me.PrintByCustomerButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintByCustomerButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'Panel5
        '
        Me.DeletePanel.BackColor = System.Drawing.Color.White
        Me.DeletePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeletePanel.Controls.Add(Me.DeleteAllOrdersButton)
        Me.DeletePanel.Location = New System.Drawing.Point(809, 356)
        Me.DeletePanel.Name = "Panel5"
        Me.DeletePanel.Size = New System.Drawing.Size(174, 79)
        Me.DeletePanel.TabIndex = 71
        '
        'BtnBorrarEncargos
        '
        Me.DeleteAllOrdersButton.Appearance = Appearance36
        Me.DeleteAllOrdersButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteAllOrdersButton.ConHover = True
        Me.DeleteAllOrdersButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteAllOrdersButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.DeleteAllOrdersButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteAllOrdersButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.DeleteAllOrdersButton.Image = Nothing
        Me.DeleteAllOrdersButton.Location = New System.Drawing.Point(11, 20)
        Me.DeleteAllOrdersButton.Name = "BtnBorrarEncargos"
        Me.DeleteAllOrdersButton.PressedAppearance = Appearance36
        Me.DeleteAllOrdersButton.Size = New System.Drawing.Size(148, 39)
        Me.DeleteAllOrdersButton.TabIndex = 178
        Me.DeleteAllOrdersButton.Text = "Borrar Encargos"
        Me.DeleteAllOrdersButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteAllOrdersButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'ZTecladoTactil1
        '
        Me.KeyboardControl.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardControl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardControl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardControl.Location = New System.Drawing.Point(10, 35)
        Me.KeyboardControl.Margin = New System.Windows.Forms.Padding(4)
        Me.KeyboardControl.Name = "ZTecladoTactil1"
        Me.KeyboardControl.Size = New System.Drawing.Size(773, 225)
        Me.KeyboardControl.TabIndex = 74
        Me.KeyboardControl.zColorFondoTitulo = System.Drawing.Color.White
        Me.KeyboardControl.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.KeyboardControl.zControlTexto = Me.NameFilterTextBox
        Me.KeyboardControl.zCursores = True
        Me.KeyboardControl.zEntradaTexto = False
        Me.KeyboardControl.zEnviarPulsacionToParentOwner = False
        Me.KeyboardControl.zPosicionFija = False
        Me.KeyboardControl.zTitulo = "Descripción Teclado"
        Me.KeyboardControl.zVisualizarTitulo = False
        '
        'TextoFiltrarNombre
        '
        Me.NameFilterTextBox.BackColor = System.Drawing.Color.Black
        Me.NameFilterTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameFilterTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameFilterTextBox.ForeColor = System.Drawing.Color.White
        Me.NameFilterTextBox.Location = New System.Drawing.Point(223, 6)
        Me.NameFilterTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.NameFilterTextBox.Name = "TextoFiltrarNombre"
        Me.NameFilterTextBox.Size = New System.Drawing.Size(560, 25)
        Me.NameFilterTextBox.TabIndex = 73
        '
        'Label5
        '
        Me.NameLabel.BackColor = System.Drawing.Color.Azure
        Me.NameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(10, 6)
        Me.NameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NameLabel.Name = "Label5"
        Me.NameLabel.Size = New System.Drawing.Size(205, 24)
        Me.NameLabel.TabIndex = 72
        Me.NameLabel.Text = "NOMBRE"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.KeyboardPanel.BackColor = System.Drawing.Color.White
        Me.KeyboardPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeyboardPanel.Controls.Add(Me.NameLabel)
        Me.KeyboardPanel.Controls.Add(Me.KeyboardControl)
        Me.KeyboardPanel.Controls.Add(Me.NameFilterTextBox)
        Me.KeyboardPanel.Location = New System.Drawing.Point(8, 451)
        Me.KeyboardPanel.Name = "Panel8"
        Me.KeyboardPanel.Size = New System.Drawing.Size(796, 267)
        Me.KeyboardPanel.TabIndex = 75
        '
        'Panel10
        '
        Me.CommandPanel.BackColor = System.Drawing.Color.White
        Me.CommandPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CommandPanel.Controls.Add(Me.NewButton)
        Me.CommandPanel.Controls.Add(Me.ExitButton)
        Me.CommandPanel.Location = New System.Drawing.Point(810, 4)
        Me.CommandPanel.Name = "Panel10"
        Me.CommandPanel.Size = New System.Drawing.Size(174, 177)
        Me.CommandPanel.TabIndex = 77
        '
        'BtnNuevo
        '
        Me.NewButton.Appearance = Appearance37
        Me.NewButton.BackColor = System.Drawing.Color.Transparent
        Me.NewButton.ConHover = True
        Me.NewButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NewButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.NewButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.NewButton.Image = Nothing
        Me.NewButton.Location = New System.Drawing.Point(11, 11)
        Me.NewButton.Name = "BtnNuevo"
        Me.NewButton.PressedAppearance = Appearance37
        Me.NewButton.Size = New System.Drawing.Size(150, 69)
        Me.NewButton.TabIndex = 69
        Me.NewButton.Text = "NUEVO"
        Me.NewButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NewButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'LayawayQueryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 722)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvLibretaEncargosConsultar"
        Me.ShowInTaskbar = False
        Me.Text = "CONSULTA Y SELECCIÓN DE ENCARGOS"
        Me.PanelPpal.ResumeLayout(False)
        Me.ParametersPanel.ResumeLayout(False)
        Me.ParametersPanel.PerformLayout()
        Me.ResultsPanel.ResumeLayout(False)
        Me.AmountPanel.ResumeLayout(False)
        Me.PaidPanel.ResumeLayout(False)
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayawayDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ActionsPanel.ResumeLayout(False)
        Me.PrintPanel.ResumeLayout(False)
        Me.PrintPanel.PerformLayout()
        Me.DeletePanel.ResumeLayout(False)
        Me.KeyboardPanel.ResumeLayout(False)
        Me.KeyboardPanel.PerformLayout()
        Me.CommandPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ParametersPanel As System.Windows.Forms.Panel
    Friend WithEvents ResultsPanel As System.Windows.Forms.Panel
    Friend WithEvents ActionsPanel As System.Windows.Forms.Panel
    Friend WithEvents SelectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintReceiptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartDateTitleLabel As System.Windows.Forms.Label
    Friend WithEvents AllTypesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeButton9 As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeButton8 As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeButton7 As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeButton6 As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeButton5 As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeButton4 As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeButton3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TypeButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteOrderButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintPanel As System.Windows.Forms.Panel
    Friend WithEvents PrintByProductButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PrintByCustomerButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeletePanel As System.Windows.Forms.Panel
    Friend WithEvents DeleteAllOrdersButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LayawayDataSet As CapaDatos.DsLibretaEncargos
    Friend WithEvents LineBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinesEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LinesTopButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LinesDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LinesUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HeaderEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HeaderTopButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HeaderDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HeaderUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents AmountPanel As System.Windows.Forms.Panel
    Friend WithEvents AmountTitleLabel As System.Windows.Forms.Label
    Friend WithEvents AmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaidPanel As System.Windows.Forms.Panel
    Friend WithEvents PaidAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaidTitleLabel As System.Windows.Forms.Label
    Friend WithEvents RequestFromCentralButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents KeyboardControl As CapaUtil.zTecladoTactil
    Friend WithEvents NameFilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents KeyboardPanel As System.Windows.Forms.Panel
    Friend WithEvents CommandPanel As System.Windows.Forms.Panel
    Friend WithEvents NewButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HeaderGrid As CapaUtil.TellaNoGrid
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
End Class
