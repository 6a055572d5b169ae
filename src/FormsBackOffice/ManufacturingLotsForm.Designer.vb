<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManufacturingLotsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTCabIngred", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NLin")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodArticulo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsAsignadas")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trazabilidad")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DTCabIngred_DTLinIngred")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTCabIngred_DTLinIngred", 0)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NLin")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NSubLin")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsSeleccionadas")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StockActual")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaCaducidad")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Caducidad")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaConsumoPreferente")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConsumoPreferente")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaEnvasado")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaProduccion")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lugar_despiece")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta1")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta2")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta3")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta4")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta5")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta6")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta7")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta8")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta9")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta10")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta_Extensa")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTCabProductos", -1)
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trazabilidad")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AceptarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AyudaButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DesasignarTodosButton = New CapaUtil.TellaNoBotonClick()
        Me.AsignarTodosButton = New CapaUtil.TellaNoBotonClick()
        Me.UG2 = New CapaUtil.TellaNoGrid()
        Me.IngredientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LotesDataSet = New CapaDatos_Stocks.DsFabricacionesLotes()
        Me.UG1 = New CapaUtil.TellaNoGrid()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FabricacionDataSet = New CapaDatos_Stocks.DsFabricacion()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.UG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngredientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LotesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FabricacionDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AceptarButton)
        Me.PanelPie.Controls.Add(Me.AyudaButton)
        Me.PanelPie.Controls.Add(Me.CancelarButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 565)
        Me.PanelPie.Size = New System.Drawing.Size(796, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(796, 634)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "ORDEN DE FABRICACIÓN"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 194)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(166, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "INGREDIENTES NECESARIOS"
        '
        'AceptarButton
        '
        Me.AceptarButton.Appearance = Appearance1
        Me.AceptarButton.BackColor = System.Drawing.Color.Transparent
        Me.AceptarButton.ConHover = True
        Me.AceptarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AceptarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AceptarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.AceptarButton.Image = Nothing
        Me.AceptarButton.Location = New System.Drawing.Point(628, 15)
        Me.AceptarButton.Name = "btnAceptar"
        Me.AceptarButton.PressedAppearance = Appearance1
        Me.AceptarButton.Size = New System.Drawing.Size(141, 36)
        Me.AceptarButton.TabIndex = 2
        Me.AceptarButton.Text = "ACEPTAR"
        Me.AceptarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AceptarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelarButton
        '
        Me.CancelarButton.Appearance = Appearance2
        Me.CancelarButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelarButton.ConHover = True
        Me.CancelarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelarButton.Image = Nothing
        Me.CancelarButton.Location = New System.Drawing.Point(41, 15)
        Me.CancelarButton.Name = "btnCancel"
        Me.CancelarButton.PressedAppearance = Appearance2
        Me.CancelarButton.Size = New System.Drawing.Size(141, 36)
        Me.CancelarButton.TabIndex = 1
        Me.CancelarButton.Text = "CANCELAR"
        Me.CancelarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AyudaButton
        '
        Me.AyudaButton.Appearance = Appearance3
        Me.AyudaButton.BackColor = System.Drawing.Color.Transparent
        Me.AyudaButton.ConHover = True
        Me.AyudaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AyudaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AyudaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Interrogacion
        Me.AyudaButton.Image = Nothing
        Me.AyudaButton.Location = New System.Drawing.Point(330, 15)
        Me.AyudaButton.Name = "btnAyuda"
        Me.AyudaButton.PressedAppearance = Appearance3
        Me.AyudaButton.Size = New System.Drawing.Size(141, 36)
        Me.AyudaButton.TabIndex = 0
        Me.AyudaButton.Text = "AYUDA"
        Me.AyudaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AyudaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'DesasignarTodosButton
        '
        Me.DesasignarTodosButton.BackColor = System.Drawing.Color.Transparent
        Me.DesasignarTodosButton.CausesValidation = False
        Me.DesasignarTodosButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesasignarTodosButton.Location = New System.Drawing.Point(635, 182)
        Me.DesasignarTodosButton.Name = "btnBorrarTodo"
        Me.DesasignarTodosButton.Size = New System.Drawing.Size(141, 27)
        Me.DesasignarTodosButton.TabIndex = 6
        Me.DesasignarTodosButton.TabStop = False
        Me.DesasignarTodosButton.Text = "DESASIGNAR TODOS"
        Me.DesasignarTodosButton.UseVisualStyleBackColor = True
        '
        'AsignarTodosButton
        '
        Me.AsignarTodosButton.BackColor = System.Drawing.Color.Transparent
        Me.AsignarTodosButton.CausesValidation = False
        Me.AsignarTodosButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AsignarTodosButton.Location = New System.Drawing.Point(327, 182)
        Me.AsignarTodosButton.Name = "btnAsignarTodo"
        Me.AsignarTodosButton.Size = New System.Drawing.Size(302, 27)
        Me.AsignarTodosButton.TabIndex = 5
        Me.AsignarTodosButton.TabStop = False
        Me.AsignarTodosButton.Text = "ASIGNAR TODOS POR FECHA DE CADUCIDAD"
        Me.AsignarTodosButton.UseVisualStyleBackColor = True
        '
        'UG2
        '
        Me.UG2.ArribaAbajo = False
        Me.UG2.AsignarLayoutEdicion = True
        Me.UG2.AsignarLayoutLectura = False
        Me.UG2.BloquearEdicion = False
        Me.UG2.DataSource = Me.IngredientsBindingSource
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG2.DisplayLayout.Appearance = Appearance4
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn4.Header.VisiblePosition = 5
        UltraGridColumn4.Width = 225
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn7.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        UltraGridColumn8.Header.VisiblePosition = 0
        UltraGridColumn9.Header.VisiblePosition = 1
        UltraGridColumn10.Header.VisiblePosition = 2
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn12.Header.VisiblePosition = 4
        UltraGridColumn13.Header.VisiblePosition = 5
        UltraGridColumn14.Header.VisiblePosition = 6
        UltraGridColumn15.Header.VisiblePosition = 7
        UltraGridColumn16.Header.VisiblePosition = 8
        UltraGridColumn17.Header.VisiblePosition = 9
        UltraGridColumn18.Header.VisiblePosition = 10
        UltraGridColumn19.Header.VisiblePosition = 11
        UltraGridColumn20.Header.VisiblePosition = 12
        UltraGridColumn21.Header.VisiblePosition = 13
        UltraGridColumn22.Header.VisiblePosition = 14
        UltraGridColumn23.Header.VisiblePosition = 15
        UltraGridColumn24.Header.VisiblePosition = 16
        UltraGridColumn25.Header.VisiblePosition = 17
        UltraGridColumn26.Header.VisiblePosition = 18
        UltraGridColumn27.Header.VisiblePosition = 19
        UltraGridColumn28.Header.VisiblePosition = 20
        UltraGridColumn29.Header.VisiblePosition = 21
        UltraGridColumn30.Header.VisiblePosition = 22
        UltraGridColumn31.Header.VisiblePosition = 23
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31})
        UltraGridBand2.UseRowLayout = True
        Me.UG2.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UG2.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.UG2.DisplayLayout.MaxColScrollRegions = 1
        Me.UG2.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.UG2.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG2.DisplayLayout.Override.FixedRowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG2.DisplayLayout.Override.HeaderAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.UG2.DisplayLayout.Override.RowAlternateAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG2.DisplayLayout.Override.RowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG2.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance13
        Me.UG2.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.UG2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.UG2.Location = New System.Drawing.Point(9, 215)
        Me.UG2.Name = "UG2"
        Me.UG2.Size = New System.Drawing.Size(767, 332)
        Me.UG2.TabIndex = 2
        '
        'IngredientsBindingSource
        '
        Me.IngredientsBindingSource.DataMember = "DTCabIngred"
        Me.IngredientsBindingSource.DataSource = Me.LotesDataSet
        '
        'LotesDataSet
        '
        Me.LotesDataSet.DataSetName = "DsFabricacionesLotes"
        Me.LotesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UG1
        '
        Me.UG1.ArribaAbajo = False
        Me.UG1.AsignarLayoutEdicion = True
        Me.UG1.AsignarLayoutLectura = False
        Me.UG1.BloquearEdicion = False
        Me.UG1.DataSource = Me.ProductosBindingSource
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG1.DisplayLayout.Appearance = Appearance14
        UltraGridColumn32.Header.VisiblePosition = 0
        UltraGridColumn33.Header.VisiblePosition = 1
        UltraGridColumn34.Header.VisiblePosition = 2
        UltraGridColumn34.Width = 152
        UltraGridColumn35.Header.VisiblePosition = 3
        UltraGridColumn35.Width = 183
        UltraGridColumn36.Header.VisiblePosition = 4
        UltraGridColumn37.Header.VisiblePosition = 5
        UltraGridColumn38.Header.VisiblePosition = 6
        UltraGridColumn39.Header.VisiblePosition = 7
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39})
        Me.UG1.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.UG1.DisplayLayout.MaxColScrollRegions = 1
        Me.UG1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance15.ForeColor = System.Drawing.Color.Black
        Me.UG1.DisplayLayout.Override.ActiveRowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG1.DisplayLayout.Override.FixedRowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG1.DisplayLayout.Override.HeaderAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.UG1.DisplayLayout.Override.RowAlternateAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG1.DisplayLayout.Override.RowAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG1.DisplayLayout.Override.RowSelectorAppearance = Appearance20
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance23
        Me.UG1.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.UG1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.UG1.Location = New System.Drawing.Point(9, 30)
        Me.UG1.Name = "UG1"
        Me.UG1.Size = New System.Drawing.Size(767, 139)
        Me.UG1.TabIndex = 1
        '
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "DTCabProductos"
        Me.ProductosBindingSource.DataSource = Me.LotesDataSet
        '
        'FabricacionDataSet
        '
        Me.FabricacionDataSet.DataSetName = "DsFabricacion"
        Me.FabricacionDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.UG1)
        Me.Panel1.Controls.Add(Me.DesasignarTodosButton)
        Me.Panel1.Controls.Add(Me.UG2)
        Me.Panel1.Controls.Add(Me.AsignarTodosButton)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 553)
        Me.Panel1.TabIndex = 7
        '
        'FormLotesFabricacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 634)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormLotesFabricacion"
        Me.Text = "ASIGNACIÓN DE LOTES EN FABRICACIÓN"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.UG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngredientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LotesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FabricacionDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FabricacionDataSet As CapaDatos_Stocks.DsFabricacion
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UG1 As CapaUtil.TellaNoGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LotesDataSet As CapaDatos_Stocks.DsFabricacionesLotes
    Friend WithEvents IngredientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UG2 As CapaUtil.TellaNoGrid
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AceptarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AyudaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AsignarTodosButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DesasignarTodosButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
