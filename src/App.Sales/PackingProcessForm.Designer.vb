<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PackingProcessForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Empaquetado", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Caducidad")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Caducidad")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Consumo_Pref")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Consumo_Pref")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Envasado")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Produccion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lugar_Despiece")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta1")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta2")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta3")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta4")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta5")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pregunta1")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pregunta2")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pregunta3")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pregunta4")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pregunta5")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Articulo")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Articulo")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Kilo")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peso")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Total")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEti")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEti2")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEti3")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEti4")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEti5")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CadenaEti6")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoEnvase")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PropUdSup")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioUdSup")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Transaccion")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tara")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Barras")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.ButtonSearchItems = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonSearchPrinter = New CapaUtil.TellaNoBotonClick()
        Me.LabelPrinter = New System.Windows.Forms.Label()
        Me.LabelPrinterDescription = New System.Windows.Forms.Label()
        Me.LabelDesign = New System.Windows.Forms.Label()
        Me.LabelDesignDescription = New System.Windows.Forms.Label()
        Me.LabelScale = New System.Windows.Forms.Label()
        Me.LabelScaleDescription = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonItems = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonWeigh = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonKeyboard = New CapaUtil.TellaNoBotonSinFoco()
        Me.LabelPrice = New System.Windows.Forms.Label()
        Me.LabelPriceTitle = New System.Windows.Forms.Label()
        Me.ButtonExit = New CapaUtil.TellaNoBotonSinFoco()
        Me.LabelItemCode = New System.Windows.Forms.Label()
        Me.LabelItemDescription = New System.Windows.Forms.Label()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.ItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProfileDataSet = New CapaDatos.DsPerfilDeEmpaquetado()
        Me.ButtonSearchProfile = New CapaUtil.TellaNoBotonClick()
        Me.LabelProfile = New System.Windows.Forms.Label()
        Me.LabelProfileDescription = New System.Windows.Forms.Label()
        Me.LabelProfileTitle = New System.Windows.Forms.Label()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelWeight = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureScale = New System.Windows.Forms.PictureBox()
        Me.PanelKeyboard = New System.Windows.Forms.Panel()
        Me.KeyboardControl = New CapaUtil.zTecladoTactil()
        Me.PanelActions = New System.Windows.Forms.Panel()
        Me.ButtonWeighAndPrintLabel = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonPrintLabelNoWeight = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonTare = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonZeroWeight = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonClearTare = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonRequestWeight = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonPrintLabel = New CapaUtil.TellaNoBotonSinFoco()
        Me.ContainerDepartments = New CapaUtil.zContenedorPLUs()
        Me.ContainerPlus = New CapaUtil.zContenedorPLUs()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelLabelCount = New System.Windows.Forms.Label()
        Me.ButtonLabelCount = New CapaUtil.TellaNoBotonClick()
        Me.PanelPpal.SuspendLayout()
        Me.PanelTop.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureScale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelKeyboard.SuspendLayout()
        Me.PanelActions.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(0, 722)
        Me.PanelPie.Size = New System.Drawing.Size(1022, 0)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PictureScale)
        Me.PanelPpal.Controls.Add(Me.PanelActions)
        Me.PanelPpal.Controls.Add(Me.PanelKeyboard)
        Me.PanelPpal.Controls.Add(Me.ContainerPlus)
        Me.PanelPpal.Controls.Add(Me.ContainerDepartments)
        Me.PanelPpal.Controls.Add(Me.PanelTop)
        Me.PanelPpal.Size = New System.Drawing.Size(1022, 722)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelTop, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContainerDepartments, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContainerPlus, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelKeyboard, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelActions, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PictureScale, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'KeyboardControl
        '
        Me.KeyboardControl.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardControl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardControl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardControl.Location = New System.Drawing.Point(133, 12)
        Me.KeyboardControl.Name = "Teclado"
        Me.KeyboardControl.Size = New System.Drawing.Size(730, 295)
        Me.KeyboardControl.TabIndex = 21
        Me.KeyboardControl.zColorFondoTitulo = System.Drawing.Color.White
        Me.KeyboardControl.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.KeyboardControl.zControlTexto = Nothing
        Me.KeyboardControl.zCursores = True
        Me.KeyboardControl.zEntradaTexto = False
        Me.KeyboardControl.zEnviarPulsacionToParentOwner = False
        Me.KeyboardControl.zPosicionFija = False
        Me.KeyboardControl.zTitulo = "Descripción Teclado"
        Me.KeyboardControl.zVisualizarTitulo = False
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.White
        Me.PanelTop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTop.Controls.Add(Me.ButtonSearchItems)
        Me.PanelTop.Controls.Add(Me.ButtonSearchPrinter)
        Me.PanelTop.Controls.Add(Me.LabelPrinter)
        Me.PanelTop.Controls.Add(Me.LabelPrinterDescription)
        Me.PanelTop.Controls.Add(Me.LabelDesign)
        Me.PanelTop.Controls.Add(Me.LabelDesignDescription)
        Me.PanelTop.Controls.Add(Me.LabelScale)
        Me.PanelTop.Controls.Add(Me.LabelScaleDescription)
        Me.PanelTop.Controls.Add(Me.Label2)
        Me.PanelTop.Controls.Add(Me.ButtonItems)
        Me.PanelTop.Controls.Add(Me.ButtonWeigh)
        Me.PanelTop.Controls.Add(Me.ButtonKeyboard)
        Me.PanelTop.Controls.Add(Me.LabelPrice)
        Me.PanelTop.Controls.Add(Me.LabelPriceTitle)
        Me.PanelTop.Controls.Add(Me.ButtonExit)
        Me.PanelTop.Controls.Add(Me.LabelItemCode)
        Me.PanelTop.Controls.Add(Me.LabelItemDescription)
        Me.PanelTop.Controls.Add(Me.Grid)
        Me.PanelTop.Controls.Add(Me.ButtonSearchProfile)
        Me.PanelTop.Controls.Add(Me.LabelProfile)
        Me.PanelTop.Controls.Add(Me.LabelProfileDescription)
        Me.PanelTop.Controls.Add(Me.LabelProfileTitle)
        Me.PanelTop.Location = New System.Drawing.Point(8, 7)
        Me.PanelTop.Name = "Panel1"
        Me.PanelTop.Size = New System.Drawing.Size(1007, 253)
        Me.PanelTop.TabIndex = 22
        '
        'ButtonSearchItems
        '
        Appearance7.TextHAlignAsString = "Center"
        Me.ButtonSearchItems.Appearance = Appearance7
        Me.ButtonSearchItems.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSearchItems.ConHover = True
        Me.ButtonSearchItems.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSearchItems.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonSearchItems.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSearchItems.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonSearchItems.Image = Nothing
        Me.ButtonSearchItems.Location = New System.Drawing.Point(629, 10)
        Me.ButtonSearchItems.Name = "BtnBuscarArticulos"
        Me.ButtonSearchItems.PressedAppearance = Appearance7
        Me.ButtonSearchItems.Size = New System.Drawing.Size(115, 39)
        Me.ButtonSearchItems.TabIndex = 133
        Me.ButtonSearchItems.Text = "BUSCAR ARTÍCULO"
        Me.ButtonSearchItems.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSearchItems.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonSearchPrinter
        '
        Me.ButtonSearchPrinter.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSearchPrinter.CausesValidation = False
        Me.ButtonSearchPrinter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSearchPrinter.Location = New System.Drawing.Point(842, 138)
        Me.ButtonSearchPrinter.Name = "BtnBuscarImpresora"
        Me.ButtonSearchPrinter.Size = New System.Drawing.Size(52, 25)
        Me.ButtonSearchPrinter.TabIndex = 132
        Me.ButtonSearchPrinter.TabStop = False
        Me.ButtonSearchPrinter.Text = ". . ."
        Me.ButtonSearchPrinter.UseVisualStyleBackColor = False
        '
        'LabelPrinter
        '
        Me.LabelPrinter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPrinter.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPrinter.ForeColor = System.Drawing.Color.Black
        Me.LabelPrinter.Location = New System.Drawing.Point(504, 138)
        Me.LabelPrinter.Name = "LblImpresora"
        Me.LabelPrinter.Size = New System.Drawing.Size(96, 25)
        Me.LabelPrinter.TabIndex = 131
        Me.LabelPrinter.Text = "Impresora"
        Me.LabelPrinter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPrinterDescription
        '
        Me.LabelPrinterDescription.BackColor = System.Drawing.Color.White
        Me.LabelPrinterDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPrinterDescription.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPrinterDescription.ForeColor = System.Drawing.Color.Maroon
        Me.LabelPrinterDescription.Location = New System.Drawing.Point(606, 138)
        Me.LabelPrinterDescription.Name = "DescImpresora"
        Me.LabelPrinterDescription.Size = New System.Drawing.Size(215, 25)
        Me.LabelPrinterDescription.TabIndex = 130
        Me.LabelPrinterDescription.Text = "SIN ASIGNAR"
        Me.LabelPrinterDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDesign
        '
        Me.LabelDesign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDesign.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDesign.ForeColor = System.Drawing.Color.Black
        Me.LabelDesign.Location = New System.Drawing.Point(504, 103)
        Me.LabelDesign.Name = "LblDiseno"
        Me.LabelDesign.Size = New System.Drawing.Size(96, 25)
        Me.LabelDesign.TabIndex = 129
        Me.LabelDesign.Text = "Diseño Eti."
        Me.LabelDesign.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDesignDescription
        '
        Me.LabelDesignDescription.BackColor = System.Drawing.Color.White
        Me.LabelDesignDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDesignDescription.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDesignDescription.ForeColor = System.Drawing.Color.Maroon
        Me.LabelDesignDescription.Location = New System.Drawing.Point(606, 103)
        Me.LabelDesignDescription.Name = "DescDiseno"
        Me.LabelDesignDescription.Size = New System.Drawing.Size(215, 25)
        Me.LabelDesignDescription.TabIndex = 128
        Me.LabelDesignDescription.Text = "SIN ASIGNAR"
        Me.LabelDesignDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelScale
        '
        Me.LabelScale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelScale.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScale.ForeColor = System.Drawing.Color.Black
        Me.LabelScale.Location = New System.Drawing.Point(504, 67)
        Me.LabelScale.Name = "LblBalanza"
        Me.LabelScale.Size = New System.Drawing.Size(96, 25)
        Me.LabelScale.TabIndex = 127
        Me.LabelScale.Text = "Balanza"
        Me.LabelScale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelScaleDescription
        '
        Me.LabelScaleDescription.BackColor = System.Drawing.Color.White
        Me.LabelScaleDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelScaleDescription.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScaleDescription.ForeColor = System.Drawing.Color.Maroon
        Me.LabelScaleDescription.Location = New System.Drawing.Point(606, 67)
        Me.LabelScaleDescription.Name = "DescBalanza"
        Me.LabelScaleDescription.Size = New System.Drawing.Size(215, 25)
        Me.LabelScaleDescription.TabIndex = 126
        Me.LabelScaleDescription.Text = "SIN ASIGNAR"
        Me.LabelScaleDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(504, 177)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 25)
        Me.Label2.TabIndex = 125
        Me.Label2.Text = "Artículo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonItems
        '
        Appearance8.TextHAlignAsString = "Center"
        Me.ButtonItems.Appearance = Appearance8
        Me.ButtonItems.BackColor = System.Drawing.Color.Transparent
        Me.ButtonItems.ConHover = True
        Me.ButtonItems.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonItems.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonItems.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonItems.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonItems.Image = Nothing
        Me.ButtonItems.Location = New System.Drawing.Point(504, 10)
        Me.ButtonItems.Name = "BtnArticulos"
        Me.ButtonItems.PressedAppearance = Appearance8
        Me.ButtonItems.Size = New System.Drawing.Size(115, 39)
        Me.ButtonItems.TabIndex = 124
        Me.ButtonItems.Text = "ARTÍCULOS"
        Me.ButtonItems.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonItems.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonWeigh
        '
        Appearance9.TextHAlignAsString = "Center"
        Me.ButtonWeigh.Appearance = Appearance9
        Me.ButtonWeigh.BackColor = System.Drawing.Color.Transparent
        Me.ButtonWeigh.ConHover = True
        Me.ButtonWeigh.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonWeigh.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonWeigh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWeigh.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonWeigh.Image = Nothing
        Me.ButtonWeigh.Location = New System.Drawing.Point(882, 10)
        Me.ButtonWeigh.Name = "BtnPesar"
        Me.ButtonWeigh.PressedAppearance = Appearance9
        Me.ButtonWeigh.Size = New System.Drawing.Size(115, 39)
        Me.ButtonWeigh.TabIndex = 123
        Me.ButtonWeigh.Text = "PESAR"
        Me.ButtonWeigh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonWeigh.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonKeyboard
        '
        Appearance10.TextHAlignAsString = "Center"
        Me.ButtonKeyboard.Appearance = Appearance10
        Me.ButtonKeyboard.BackColor = System.Drawing.Color.Transparent
        Me.ButtonKeyboard.ConHover = True
        Me.ButtonKeyboard.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonKeyboard.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonKeyboard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonKeyboard.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonKeyboard.Image = Nothing
        Me.ButtonKeyboard.Location = New System.Drawing.Point(753, 10)
        Me.ButtonKeyboard.Name = "BtnTeclado"
        Me.ButtonKeyboard.PressedAppearance = Appearance10
        Me.ButtonKeyboard.Size = New System.Drawing.Size(115, 39)
        Me.ButtonKeyboard.TabIndex = 118
        Me.ButtonKeyboard.Text = "CONFIGURAR"
        Me.ButtonKeyboard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonKeyboard.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LabelPrice
        '
        Me.LabelPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPrice.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPrice.ForeColor = System.Drawing.Color.Maroon
        Me.LabelPrice.Location = New System.Drawing.Point(606, 216)
        Me.LabelPrice.Name = "Precio"
        Me.LabelPrice.Size = New System.Drawing.Size(112, 25)
        Me.LabelPrice.TabIndex = 115
        Me.LabelPrice.Text = "3.15"
        Me.LabelPrice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPriceTitle
        '
        Me.LabelPriceTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPriceTitle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriceTitle.ForeColor = System.Drawing.Color.Black
        Me.LabelPriceTitle.Location = New System.Drawing.Point(504, 216)
        Me.LabelPriceTitle.Name = "Label9"
        Me.LabelPriceTitle.Size = New System.Drawing.Size(96, 25)
        Me.LabelPriceTitle.TabIndex = 114
        Me.LabelPriceTitle.Text = "Precio Art."
        Me.LabelPriceTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonExit
        '
        Appearance1.TextHAlignAsString = "Center"
        Me.ButtonExit.Appearance = Appearance1
        Me.ButtonExit.BackColor = System.Drawing.Color.Transparent
        Me.ButtonExit.ConHover = True
        Me.ButtonExit.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonExit.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonExit.Image = Nothing
        Me.ButtonExit.Location = New System.Drawing.Point(842, 89)
        Me.ButtonExit.Name = "BtnSalir"
        Me.ButtonExit.PressedAppearance = Appearance1
        Me.ButtonExit.Size = New System.Drawing.Size(150, 39)
        Me.ButtonExit.TabIndex = 51
        Me.ButtonExit.Text = "SALIR"
        Me.ButtonExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonExit.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LabelItemCode
        '
        Me.LabelItemCode.BackColor = System.Drawing.Color.White
        Me.LabelItemCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelItemCode.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItemCode.ForeColor = System.Drawing.Color.Maroon
        Me.LabelItemCode.Location = New System.Drawing.Point(606, 177)
        Me.LabelItemCode.Name = "Articulo"
        Me.LabelItemCode.Size = New System.Drawing.Size(112, 25)
        Me.LabelItemCode.TabIndex = 107
        Me.LabelItemCode.Text = "1001"
        Me.LabelItemCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelItemDescription
        '
        Me.LabelItemDescription.BackColor = System.Drawing.Color.White
        Me.LabelItemDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelItemDescription.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItemDescription.ForeColor = System.Drawing.Color.Maroon
        Me.LabelItemDescription.Location = New System.Drawing.Point(724, 177)
        Me.LabelItemDescription.Name = "DescArticulo"
        Me.LabelItemDescription.Size = New System.Drawing.Size(268, 25)
        Me.LabelItemDescription.TabIndex = 106
        Me.LabelItemDescription.Text = "TOMATES"
        Me.LabelItemDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.ItemsBindingSource
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance2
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
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn29.Header.VisiblePosition = 28
        UltraGridColumn30.Header.VisiblePosition = 29
        UltraGridColumn31.Header.VisiblePosition = 30
        UltraGridColumn32.Header.VisiblePosition = 31
        UltraGridColumn33.Header.VisiblePosition = 32
        UltraGridColumn34.Header.VisiblePosition = 33
        UltraGridColumn35.Header.VisiblePosition = 34
        UltraGridColumn36.Header.VisiblePosition = 35
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance18.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance23
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance26
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid.Location = New System.Drawing.Point(8, 38)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(473, 204)
        Me.Grid.TabIndex = 104
        '
        'ItemsBindingSource
        '
        Me.ItemsBindingSource.DataMember = "Empaquetado"
        Me.ItemsBindingSource.DataSource = Me.ProfileDataSet
        '
        'ProfileDataSet
        '
        Me.ProfileDataSet.DataSetName = "DsPerfilDeEmpaquetado"
        Me.ProfileDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonSearchProfile
        '
        Me.ButtonSearchProfile.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSearchProfile.CausesValidation = False
        Me.ButtonSearchProfile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSearchProfile.Location = New System.Drawing.Point(131, 10)
        Me.ButtonSearchProfile.Name = "BuscarPerfil"
        Me.ButtonSearchProfile.Size = New System.Drawing.Size(45, 22)
        Me.ButtonSearchProfile.TabIndex = 104
        Me.ButtonSearchProfile.TabStop = False
        Me.ButtonSearchProfile.Text = ". . ."
        Me.ButtonSearchProfile.UseVisualStyleBackColor = False
        '
        'LabelProfile
        '
        Me.LabelProfile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelProfile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelProfile.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProfile.Location = New System.Drawing.Point(68, 10)
        Me.LabelProfile.Name = "Perfil"
        Me.LabelProfile.Size = New System.Drawing.Size(57, 22)
        Me.LabelProfile.TabIndex = 24
        Me.LabelProfile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelProfileDescription
        '
        Me.LabelProfileDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelProfileDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelProfileDescription.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProfileDescription.Location = New System.Drawing.Point(182, 10)
        Me.LabelProfileDescription.Name = "DescPerfil"
        Me.LabelProfileDescription.Size = New System.Drawing.Size(299, 22)
        Me.LabelProfileDescription.TabIndex = 23
        Me.LabelProfileDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelProfileTitle
        '
        Me.LabelProfileTitle.AutoSize = True
        Me.LabelProfileTitle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProfileTitle.Location = New System.Drawing.Point(16, 12)
        Me.LabelProfileTitle.Name = "Label1"
        Me.LabelProfileTitle.Size = New System.Drawing.Size(58, 22)
        Me.LabelProfileTitle.TabIndex = 22
        Me.LabelProfileTitle.Text = "Perfil"
        '
        'LabelTotal
        '
        Me.LabelTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTotal.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotal.Location = New System.Drawing.Point(167, 132)
        Me.LabelTotal.Name = "Total"
        Me.LabelTotal.Size = New System.Drawing.Size(169, 55)
        Me.LabelTotal.TabIndex = 113
        Me.LabelTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(21, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 55)
        Me.Label8.TabIndex = 112
        Me.Label8.Text = "IMPORTE TOTAL"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelWeight
        '
        Me.LabelWeight.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelWeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelWeight.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWeight.ForeColor = System.Drawing.Color.Black
        Me.LabelWeight.Location = New System.Drawing.Point(167, 59)
        Me.LabelWeight.Name = "Peso"
        Me.LabelWeight.Size = New System.Drawing.Size(169, 55)
        Me.LabelWeight.TabIndex = 110
        Me.LabelWeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 55)
        Me.Label6.TabIndex = 109
        Me.Label6.Text = "PESO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureScale
        '
        Me.PictureScale.Location = New System.Drawing.Point(0, 596)
        Me.PictureScale.Name = "PictureBalanzaPC"
        Me.PictureScale.Size = New System.Drawing.Size(1024, 127)
        Me.PictureScale.TabIndex = 124
        Me.PictureScale.TabStop = False
        Me.PictureScale.Visible = False
        '
        'PanelKeyboard
        '
        Me.PanelKeyboard.BackColor = System.Drawing.Color.White
        Me.PanelKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelKeyboard.Controls.Add(Me.KeyboardControl)
        Me.PanelKeyboard.Location = New System.Drawing.Point(8, 265)
        Me.PanelKeyboard.Name = "Panel2"
        Me.PanelKeyboard.Size = New System.Drawing.Size(1007, 326)
        Me.PanelKeyboard.TabIndex = 127
        '
        'PanelActions
        '
        Me.PanelActions.BackColor = System.Drawing.Color.White
        Me.PanelActions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelActions.Controls.Add(Me.ButtonLabelCount)
        Me.PanelActions.Controls.Add(Me.Label3)
        Me.PanelActions.Controls.Add(Me.LabelLabelCount)
        Me.PanelActions.Controls.Add(Me.ButtonWeighAndPrintLabel)
        Me.PanelActions.Controls.Add(Me.ButtonPrintLabelNoWeight)
        Me.PanelActions.Controls.Add(Me.ButtonTare)
        Me.PanelActions.Controls.Add(Me.Label6)
        Me.PanelActions.Controls.Add(Me.ButtonZeroWeight)
        Me.PanelActions.Controls.Add(Me.LabelWeight)
        Me.PanelActions.Controls.Add(Me.ButtonClearTare)
        Me.PanelActions.Controls.Add(Me.Label8)
        Me.PanelActions.Controls.Add(Me.LabelTotal)
        Me.PanelActions.Controls.Add(Me.ButtonRequestWeight)
        Me.PanelActions.Controls.Add(Me.ButtonPrintLabel)
        Me.PanelActions.Location = New System.Drawing.Point(8, 264)
        Me.PanelActions.Name = "Panel3"
        Me.PanelActions.Size = New System.Drawing.Size(1007, 327)
        Me.PanelActions.TabIndex = 130
        '
        'ButtonWeighAndPrintLabel
        '
        Appearance27.TextHAlignAsString = "Center"
        Me.ButtonWeighAndPrintLabel.Appearance = Appearance27
        Me.ButtonWeighAndPrintLabel.BackColor = System.Drawing.Color.Transparent
        Me.ButtonWeighAndPrintLabel.ConHover = True
        Me.ButtonWeighAndPrintLabel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonWeighAndPrintLabel.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonWeighAndPrintLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWeighAndPrintLabel.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonWeighAndPrintLabel.Image = Nothing
        Me.ButtonWeighAndPrintLabel.Location = New System.Drawing.Point(504, 247)
        Me.ButtonWeighAndPrintLabel.Name = "BtnPesarEmitirEtiqueta"
        Me.ButtonWeighAndPrintLabel.PressedAppearance = Appearance27
        Me.ButtonWeighAndPrintLabel.Size = New System.Drawing.Size(165, 75)
        Me.ButtonWeighAndPrintLabel.TabIndex = 124
        Me.ButtonWeighAndPrintLabel.Text = "PESAR Y EMITIR ETIQUETA"
        Me.ButtonWeighAndPrintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonWeighAndPrintLabel.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonPrintLabelNoWeight
        '
        Appearance28.TextHAlignAsString = "Center"
        Me.ButtonPrintLabelNoWeight.Appearance = Appearance28
        Me.ButtonPrintLabelNoWeight.BackColor = System.Drawing.Color.Transparent
        Me.ButtonPrintLabelNoWeight.ConHover = True
        Me.ButtonPrintLabelNoWeight.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonPrintLabelNoWeight.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonPrintLabelNoWeight.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrintLabelNoWeight.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonPrintLabelNoWeight.Image = Nothing
        Me.ButtonPrintLabelNoWeight.Location = New System.Drawing.Point(804, 73)
        Me.ButtonPrintLabelNoWeight.Name = "BtnEtiquetaSinPeso"
        Me.ButtonPrintLabelNoWeight.PressedAppearance = Appearance28
        Me.ButtonPrintLabelNoWeight.Size = New System.Drawing.Size(165, 73)
        Me.ButtonPrintLabelNoWeight.TabIndex = 123
        Me.ButtonPrintLabelNoWeight.Text = "EMITIR ETIQUETA SIN PESO"
        Me.ButtonPrintLabelNoWeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonPrintLabelNoWeight.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonTare
        '
        Appearance29.TextHAlignAsString = "Center"
        Me.ButtonTare.Appearance = Appearance29
        Me.ButtonTare.BackColor = System.Drawing.Color.Transparent
        Me.ButtonTare.ConHover = True
        Me.ButtonTare.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonTare.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonTare.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTare.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonTare.Image = Nothing
        Me.ButtonTare.Location = New System.Drawing.Point(432, 176)
        Me.ButtonTare.Name = "BtnTarar"
        Me.ButtonTare.PressedAppearance = Appearance29
        Me.ButtonTare.Size = New System.Drawing.Size(165, 73)
        Me.ButtonTare.TabIndex = 120
        Me.ButtonTare.Text = "TARAR"
        Me.ButtonTare.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonTare.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.ButtonTare.Visible = False
        '
        'ButtonZeroWeight
        '
        Appearance30.TextHAlignAsString = "Center"
        Me.ButtonZeroWeight.Appearance = Appearance30
        Me.ButtonZeroWeight.BackColor = System.Drawing.Color.Transparent
        Me.ButtonZeroWeight.ConHover = True
        Me.ButtonZeroWeight.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonZeroWeight.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonZeroWeight.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonZeroWeight.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonZeroWeight.Image = Nothing
        Me.ButtonZeroWeight.Location = New System.Drawing.Point(804, 176)
        Me.ButtonZeroWeight.Name = "BtnPesoCero"
        Me.ButtonZeroWeight.PressedAppearance = Appearance30
        Me.ButtonZeroWeight.Size = New System.Drawing.Size(165, 73)
        Me.ButtonZeroWeight.TabIndex = 122
        Me.ButtonZeroWeight.Text = "PESO CERO"
        Me.ButtonZeroWeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonZeroWeight.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.ButtonZeroWeight.Visible = False
        '
        'ButtonClearTare
        '
        Appearance31.TextHAlignAsString = "Center"
        Me.ButtonClearTare.Appearance = Appearance31
        Me.ButtonClearTare.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClearTare.ConHover = True
        Me.ButtonClearTare.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonClearTare.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonClearTare.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClearTare.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonClearTare.Image = Nothing
        Me.ButtonClearTare.Location = New System.Drawing.Point(618, 176)
        Me.ButtonClearTare.Name = "BtnBorrarTara"
        Me.ButtonClearTare.PressedAppearance = Appearance31
        Me.ButtonClearTare.Size = New System.Drawing.Size(165, 75)
        Me.ButtonClearTare.TabIndex = 121
        Me.ButtonClearTare.Text = "BORRAR TARA"
        Me.ButtonClearTare.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonClearTare.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.ButtonClearTare.Visible = False
        '
        'ButtonRequestWeight
        '
        Appearance32.TextHAlignAsString = "Center"
        Me.ButtonRequestWeight.Appearance = Appearance32
        Me.ButtonRequestWeight.BackColor = System.Drawing.Color.Transparent
        Me.ButtonRequestWeight.ConHover = True
        Me.ButtonRequestWeight.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonRequestWeight.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonRequestWeight.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRequestWeight.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonRequestWeight.Image = Nothing
        Me.ButtonRequestWeight.Location = New System.Drawing.Point(432, 73)
        Me.ButtonRequestWeight.Name = "BtnPedirPeso"
        Me.ButtonRequestWeight.PressedAppearance = Appearance32
        Me.ButtonRequestWeight.Size = New System.Drawing.Size(165, 75)
        Me.ButtonRequestWeight.TabIndex = 116
        Me.ButtonRequestWeight.Text = "PESAR"
        Me.ButtonRequestWeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonRequestWeight.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonPrintLabel
        '
        Appearance33.TextHAlignAsString = "Center"
        Me.ButtonPrintLabel.Appearance = Appearance33
        Me.ButtonPrintLabel.BackColor = System.Drawing.Color.Transparent
        Me.ButtonPrintLabel.ConHover = True
        Me.ButtonPrintLabel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonPrintLabel.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ButtonPrintLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrintLabel.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ButtonPrintLabel.Image = Nothing
        Me.ButtonPrintLabel.Location = New System.Drawing.Point(618, 73)
        Me.ButtonPrintLabel.Name = "BtnEmitirEtiqueta"
        Me.ButtonPrintLabel.PressedAppearance = Appearance33
        Me.ButtonPrintLabel.Size = New System.Drawing.Size(165, 75)
        Me.ButtonPrintLabel.TabIndex = 117
        Me.ButtonPrintLabel.Text = "EMITIR ETIQUETA"
        Me.ButtonPrintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonPrintLabel.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ContainerDepartments
        '
        Me.ContainerDepartments.BackColorInterior = System.Drawing.Color.Teal
        Me.ContainerDepartments.BorderColor = System.Drawing.Color.Black
        Me.ContainerDepartments.BorderRadius = 0
        Me.ContainerDepartments.BorderSize = 1
        Me.ContainerDepartments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContainerDepartments.ColorBordePLUs = System.Drawing.Color.Black
        Me.ContainerDepartments.ColorDegradadoPLUs = False
        Me.ContainerDepartments.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.ContainerDepartments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContainerDepartments.ImagenPluHeight = 56
        Me.ContainerDepartments.ImagenPluWidth = 56
        Me.ContainerDepartments.Location = New System.Drawing.Point(30, 267)
        Me.ContainerDepartments.MargenHor = 5
        Me.ContainerDepartments.MargenVer = 5
        Me.ContainerDepartments.Multipagina = True
        Me.ContainerDepartments.Name = "Contenedor_Departamentos"
        Me.ContainerDepartments.Pagina = 0
        Me.ContainerDepartments.PlusConSubtitulo = False
        Me.ContainerDepartments.RadioImgPorcentaje = 0
        Me.ContainerDepartments.SeparacionMinimaHor = 3
        Me.ContainerDepartments.SeparacionMinimaVer = 3
        Me.ContainerDepartments.Size = New System.Drawing.Size(248, 321)
        Me.ContainerDepartments.TabIndex = 0
        Me.ContainerDepartments.TabStop = False
        Me.ContainerDepartments.TamanyoBordePLUs = 1
        Me.ContainerDepartments.Text = "ZContenedorPLUs1"
        Me.ContainerDepartments.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.ContainerDepartments.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'ContainerPlus
        '
        Me.ContainerPlus.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ContainerPlus.BorderColor = System.Drawing.Color.Black
        Me.ContainerPlus.BorderRadius = 0
        Me.ContainerPlus.BorderSize = 1
        Me.ContainerPlus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContainerPlus.ColorBordePLUs = System.Drawing.Color.Black
        Me.ContainerPlus.ColorDegradadoPLUs = False
        Me.ContainerPlus.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.ContainerPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContainerPlus.ImagenPluHeight = 75
        Me.ContainerPlus.ImagenPluWidth = 75
        Me.ContainerPlus.Location = New System.Drawing.Point(284, 267)
        Me.ContainerPlus.MargenHor = 5
        Me.ContainerPlus.MargenVer = 5
        Me.ContainerPlus.Multipagina = True
        Me.ContainerPlus.Name = "ContenedorPLUs"
        Me.ContainerPlus.Pagina = 0
        Me.ContainerPlus.PlusConSubtitulo = False
        Me.ContainerPlus.RadioImgPorcentaje = 0
        Me.ContainerPlus.SeparacionMinimaHor = 3
        Me.ContainerPlus.SeparacionMinimaVer = 3
        Me.ContainerPlus.Size = New System.Drawing.Size(709, 321)
        Me.ContainerPlus.TabIndex = 0
        Me.ContainerPlus.TabStop = False
        Me.ContainerPlus.TamanyoBordePLUs = 1
        Me.ContainerPlus.Text = "ZContenedorPLUs2"
        Me.ContainerPlus.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.ContainerPlus.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 204)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 55)
        Me.Label3.TabIndex = 125
        Me.Label3.Text = "NÚMERO DE ETIQUETAS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLabelCount
        '
        Me.LabelLabelCount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelLabelCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLabelCount.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLabelCount.Location = New System.Drawing.Point(167, 204)
        Me.LabelLabelCount.Name = "NumeroEtiquetas"
        Me.LabelLabelCount.Size = New System.Drawing.Size(169, 55)
        Me.LabelLabelCount.TabIndex = 126
        Me.LabelLabelCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonLabelCount
        '
        Me.ButtonLabelCount.BackColor = System.Drawing.Color.Transparent
        Me.ButtonLabelCount.CausesValidation = False
        Me.ButtonLabelCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLabelCount.Location = New System.Drawing.Point(342, 204)
        Me.ButtonLabelCount.Name = "BtnNumeroEtiquetas"
        Me.ButtonLabelCount.Size = New System.Drawing.Size(57, 55)
        Me.ButtonLabelCount.TabIndex = 133
        Me.ButtonLabelCount.TabStop = False
        Me.ButtonLabelCount.Text = ". . ."
        Me.ButtonLabelCount.UseVisualStyleBackColor = False
        '
        'PackingProcessForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 722)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormProcesoDeEmpaquetado"
        Me.ShowInTaskbar = False
        Me.Text = "PROCESO DE EMPAQUETADO"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureScale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelKeyboard.ResumeLayout(False)
        Me.PanelActions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KeyboardControl As CapaUtil.zTecladoTactil
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents ButtonExit As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelProfile As System.Windows.Forms.Label
    Friend WithEvents LabelProfileDescription As System.Windows.Forms.Label
    Friend WithEvents LabelProfileTitle As System.Windows.Forms.Label
    Friend WithEvents ButtonSearchProfile As CapaUtil.TellaNoBotonClick
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents ItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProfileDataSet As CapaDatos.DsPerfilDeEmpaquetado
    Friend WithEvents LabelItemCode As System.Windows.Forms.Label
    Friend WithEvents LabelItemDescription As System.Windows.Forms.Label
    Friend WithEvents LabelWeight As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonRequestWeight As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelPrice As System.Windows.Forms.Label
    Friend WithEvents LabelPriceTitle As System.Windows.Forms.Label
    Friend WithEvents ButtonPrintLabel As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonKeyboard As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonZeroWeight As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonClearTare As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonTare As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PictureScale As System.Windows.Forms.PictureBox
    Friend WithEvents PanelKeyboard As System.Windows.Forms.Panel
    Friend WithEvents ContainerPlus As CapaUtil.zContenedorPLUs
    Friend WithEvents ContainerDepartments As CapaUtil.zContenedorPLUs
    Friend WithEvents ButtonWeigh As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonItems As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PanelActions As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelDesign As System.Windows.Forms.Label
    Friend WithEvents LabelDesignDescription As System.Windows.Forms.Label
    Friend WithEvents LabelScale As System.Windows.Forms.Label
    Friend WithEvents LabelScaleDescription As System.Windows.Forms.Label
    Friend WithEvents LabelPrinter As System.Windows.Forms.Label
    Friend WithEvents LabelPrinterDescription As System.Windows.Forms.Label
    Friend WithEvents ButtonSearchPrinter As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonPrintLabelNoWeight As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonWeighAndPrintLabel As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonSearchItems As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelLabelCount As System.Windows.Forms.Label
    Friend WithEvents ButtonLabelCount As CapaUtil.TellaNoBotonClick

End Class
