<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FichaSaludViewer
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraDataBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FichaSalud_Lineas", -1)
        Dim UltraDataColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraDataColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nlinea")
        Dim UltraDataColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Cliente")
        Dim UltraDataColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pregunta")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraDataColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.FichaGrid = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFichaSalud = New CapaDatos.DsFichaSalud()
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.KeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ConnectTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PreviousButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NextButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FichaValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ClientValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.FichaGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFichaSalud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConnectTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConnectTabControl.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SaveButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.KeyboardButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.DeleteButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 596)
        Me.PanelPie.Size = New System.Drawing.Size(801, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(801, 665)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.FichaGrid)
        Me.UltraTabPageControl1.Controls.Add(Me.TouchKeyboard)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 27)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(772, 429)
        '
        'FichaGrid
        '
        Me.FichaGrid.ArribaAbajo = False
        Me.FichaGrid.AsignarLayoutEdicion = False
        Me.FichaGrid.AsignarLayoutLectura = False
        Me.FichaGrid.BloquearEdicion = False
        Me.FichaGrid.DataSource = Me.LinesBindingSource
        Me.FichaGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraDataBand1.ColHeadersVisible = False
        UltraDataColumn3.Header.VisiblePosition = 0
        UltraDataColumn3.Width = 140
        UltraDataColumn2.Header.VisiblePosition = 1
        UltraDataColumn2.Width = 134
        UltraDataColumn5.Header.VisiblePosition = 4
        UltraDataColumn5.Width = 155
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.ItalicAsString = "True"
        Appearance1.ForeColor = System.Drawing.Color.Red
        UltraDataColumn6.CellAppearance = Appearance1
        Appearance3.FontData.BoldAsString = "True"
        UltraDataColumn6.Header.Appearance = Appearance3
        UltraDataColumn6.Header.VisiblePosition = 2
        UltraDataColumn6.Width = 134
        UltraDataColumn4.Header.Caption = ""
        UltraDataColumn4.Header.VisiblePosition = 3
        UltraDataColumn4.MaxLength = 100
        UltraDataColumn4.Width = 184
        UltraDataBand1.Columns.AddRange(New Object() {UltraDataColumn3, UltraDataColumn2, UltraDataColumn5, UltraDataColumn6, UltraDataColumn4})
        Me.FichaGrid.DisplayLayout.BandsSerializer.Add(UltraDataBand1)
        Me.FichaGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.ExtendRowSelector
        Me.FichaGrid.DisplayLayout.GroupByBox.Hidden = True
        Me.FichaGrid.DisplayLayout.GroupByBox.Style = Infragistics.Win.UltraWinGrid.GroupByBoxStyle.Compact
        Me.FichaGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.FichaGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.FichaGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.FichaGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.ItalicAsString = "True"
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.FichaGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance2
        Me.FichaGrid.DisplayLayout.Override.GroupByRowDescriptionMask = "[value]"
        Me.FichaGrid.DisplayLayout.Override.GroupByRowExpansionStyle = Infragistics.Win.UltraWinGrid.GroupByRowExpansionStyle.Disabled
        Me.FichaGrid.DisplayLayout.Override.GroupBySummaryDisplayStyle = Infragistics.Win.UltraWinGrid.GroupBySummaryDisplayStyle.SummaryCells
        Me.FichaGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.FichaGrid.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.FichaGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.None
        Me.FichaGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.FichaGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FichaGrid.Location = New System.Drawing.Point(7, 13)
        Me.FichaGrid.Name = "ug_ficha"
        Me.FichaGrid.Size = New System.Drawing.Size(749, 407)
        Me.FichaGrid.TabIndex = 15
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FichaSalud_Lineas"
        Me.LinesBindingSource.DataSource = Me.DsFichaSalud
        '
        'DsFichaSalud
        '
        Me.DsFichaSalud.DataSetName = "DsFichaSalud"
        Me.DsFichaSalud.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TouchKeyboard
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(7, 186)
        Me.TouchKeyboard.Name = "zteclado"
        Me.TouchKeyboard.Size = New System.Drawing.Size(749, 234)
        Me.TouchKeyboard.TabIndex = 72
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
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance4
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.SaveButton.Image = Nothing
        Me.SaveButton.Location = New System.Drawing.Point(639, 13)
        Me.SaveButton.Name = "btn_grabar"
        Me.SaveButton.PressedAppearance = Appearance4
        Me.SaveButton.Size = New System.Drawing.Size(138, 40)
        Me.SaveButton.TabIndex = 19
        Me.SaveButton.Text = "GRABAR"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'KeyboardButton
        '
        Me.KeyboardButton.Appearance = Appearance5
        Me.KeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.KeyboardButton.ConHover = True
        Me.KeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.KeyboardButton.Image = Nothing
        Me.KeyboardButton.Location = New System.Drawing.Point(152, 13)
        Me.KeyboardButton.Name = "btn_teclado"
        Me.KeyboardButton.PressedAppearance = Appearance5
        Me.KeyboardButton.Size = New System.Drawing.Size(104, 40)
        Me.KeyboardButton.TabIndex = 18
        Me.KeyboardButton.Text = "TECLADO"
        Me.KeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.ninguno
        '
        'DeleteButton
        '
        Me.DeleteButton.Appearance = Appearance6
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(495, 13)
        Me.DeleteButton.Name = "btn_borrar"
        Me.DeleteButton.PressedAppearance = Appearance6
        Me.DeleteButton.Size = New System.Drawing.Size(138, 40)
        Me.DeleteButton.TabIndex = 17
        Me.DeleteButton.Text = "BORRAR"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.ninguno
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance7
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(639, 13)
        Me.AcceptButton.Name = "btn_aceptar"
        Me.AcceptButton.PressedAppearance = Appearance7
        Me.AcceptButton.Size = New System.Drawing.Size(138, 40)
        Me.AcceptButton.TabIndex = 16
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance9
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(21, 13)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance9
        Me.HelpButton.Size = New System.Drawing.Size(125, 40)
        Me.HelpButton.TabIndex = 15
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.ayuda
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance8
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(351, 13)
        Me.CancelButton.Name = "btn_cancelar"
        Me.CancelButton.PressedAppearance = Appearance8
        Me.CancelButton.Size = New System.Drawing.Size(138, 40)
        Me.CancelButton.TabIndex = 12
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.cancelar
        '
        'ConnectTabControl
        '
        Me.ConnectTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.ConnectTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.ConnectTabControl.Location = New System.Drawing.Point(7, 119)
        Me.ConnectTabControl.Name = "ut_conectarA"
        Me.ConnectTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.ConnectTabControl.Size = New System.Drawing.Size(776, 459)
        Me.ConnectTabControl.TabIndex = 0
        UltraTab1.Key = "general"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "General"
        Me.ConnectTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(772, 429)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Cliente"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(371, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Ficha"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PreviousButton)
        Me.GroupBox2.Controls.Add(Me.NextButton)
        Me.GroupBox2.Controls.Add(Me.FichaValueLabel)
        Me.GroupBox2.Controls.Add(Me.ClientValueLabel)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(774, 75)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = False
        '
        'PreviousButton
        '
        Me.PreviousButton.Appearance = Appearance10
        Me.PreviousButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousButton.ConHover = True
        Me.PreviousButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.PreviousButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anterior
        Me.PreviousButton.Image = Nothing
        Me.PreviousButton.Location = New System.Drawing.Point(684, 41)
        Me.PreviousButton.Name = "btn_anterior"
        Me.PreviousButton.PressedAppearance = Appearance10
        Me.PreviousButton.Size = New System.Drawing.Size(35, 28)
        Me.PreviousButton.TabIndex = 72
        Me.PreviousButton.Text = Nothing
        Me.PreviousButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Retroceder
        '
        'NextButton
        '
        Me.NextButton.Appearance = Appearance11
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(725, 41)
        Me.NextButton.Name = "btn_siguiente"
        Me.NextButton.PressedAppearance = Appearance11
        Me.NextButton.Size = New System.Drawing.Size(35, 28)
        Me.NextButton.TabIndex = 18
        Me.NextButton.Text = Nothing
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Avanzar
        '
        'FichaValueLabel
        '
        Me.FichaValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FichaValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FichaValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FichaValueLabel.Location = New System.Drawing.Point(415, 15)
        Me.FichaValueLabel.Name = "lb_ficha"
        Me.FichaValueLabel.Size = New System.Drawing.Size(346, 23)
        Me.FichaValueLabel.TabIndex = 71
        Me.FichaValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FichaValueLabel.Value = Nothing
        Me.FichaValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'ClientValueLabel
        '
        Me.ClientValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientValueLabel.Location = New System.Drawing.Point(65, 15)
        Me.ClientValueLabel.Name = "lbl_cliente"
        Me.ClientValueLabel.Size = New System.Drawing.Size(290, 23)
        Me.ClientValueLabel.TabIndex = 70
        Me.ClientValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClientValueLabel.Value = Nothing
        Me.ClientValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(92, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(605, 36)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Lea detalladamente la información sobre protección de datos en parámetros general" &
    "es por si hay que activar el control de acceso."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.ConnectTabControl)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(790, 585)
        Me.Panel1.TabIndex = 74
        '
        'FormFichaSalud_Visualizar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(801, 665)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormFichaSalud_Visualizar"
        Me.ShowInTaskbar = False
        Me.Text = "FICHA TÉCNICA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.FichaGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFichaSalud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConnectTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConnectTabControl.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConnectTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FichaGrid As CapaUtil.TellaNoGrid
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFichaSalud As CapaDatos.DsFichaSalud
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ClientValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FichaValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents KeyboardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
