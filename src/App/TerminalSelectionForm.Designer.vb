<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TerminalSelectionForm
    Inherits [CapaUtil].FormBaseVisual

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
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Locales", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Identificacion_Local")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Identificacion_Local_Jalsavelnda")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TermLineControl", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Local")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Conexion")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ip")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LoadButton = New [CapaUtil].TellaNoBotonSinFoco()
        Me.NoneLocalesButton = New [CapaUtil].TellaNoBotonSinFoco()
        Me.AllLocalesButton = New [CapaUtil].TellaNoBotonSinFoco()
        Me.LocalesGrid = New [CapaUtil].TellaNoGrid()
        Me.LocalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocalesDataSet = New CapaDatos.DsLocales()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TerminalsGrid = New [CapaUtil].TellaNoGrid()
        Me.TerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalsDataSet = New CapaDatos_Comunicaciones.DsTermLineControl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NoneTerminalsButton = New [CapaUtil].TellaNoBotonSinFoco()
        Me.AllTerminalsButton = New [CapaUtil].TellaNoBotonSinFoco()
        Me.CancelButton = New [CapaUtil].TellaNoBotonSinFoco()
        Me.AcceptButton = New [CapaUtil].TellaNoBotonSinFoco()
        Me.HelpButton = New [CapaUtil].TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LocalesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocalesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.HelpButton)
        Me.PanelPpal.Controls.Add(Me.AcceptButton)
        Me.PanelPpal.Controls.Add(Me.CancelButton)
        Me.PanelPpal.Controls.Add(Me.GroupBox1)
        Me.PanelPpal.Controls.Add(Me.GroupBox2)
        Me.PanelPpal.Size = New System.Drawing.Size(793, 635)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.LoadButton)
        Me.GroupBox1.Controls.Add(Me.NoneLocalesButton)
        Me.GroupBox1.Controls.Add(Me.AllLocalesButton)
        Me.GroupBox1.Controls.Add(Me.LocalesGrid)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 541)
        Me.GroupBox1.TabIndex = 70
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(12, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 19)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Locales"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LoadButton
        '
        Me.LoadButton.Appearance = Appearance1
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.ConHover = True
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(6, 461)
        Me.LoadButton.Name = "btn_cargar"
        Me.LoadButton.PressedAppearance = Appearance1
        Me.LoadButton.Size = New System.Drawing.Size(246, 32)
        Me.LoadButton.TabIndex = 69
        Me.LoadButton.Tag = "2"
        Me.LoadButton.Text = ">>> CARGAR >>>"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'NoneLocalesButton
        '
        Me.NoneLocalesButton.Appearance = Appearance2
        Me.NoneLocalesButton.BackColor = System.Drawing.Color.Transparent
        Me.NoneLocalesButton.ConHover = True
        Me.NoneLocalesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoneLocalesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.NoneLocalesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoneLocalesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.NoneLocalesButton.Image = Nothing
        Me.NoneLocalesButton.Location = New System.Drawing.Point(153, 499)
        Me.NoneLocalesButton.Name = "btn_ninguno_locales"
        Me.NoneLocalesButton.PressedAppearance = Appearance2
        Me.NoneLocalesButton.Size = New System.Drawing.Size(99, 30)
        Me.NoneLocalesButton.TabIndex = 68
        Me.NoneLocalesButton.Tag = "2"
        Me.NoneLocalesButton.Text = "NINGUNO"
        Me.NoneLocalesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoneLocalesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AllLocalesButton
        '
        Me.AllLocalesButton.Appearance = Appearance3
        Me.AllLocalesButton.BackColor = System.Drawing.Color.Transparent
        Me.AllLocalesButton.ConHover = True
        Me.AllLocalesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AllLocalesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.AllLocalesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllLocalesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.AllLocalesButton.Image = Nothing
        Me.AllLocalesButton.Location = New System.Drawing.Point(6, 499)
        Me.AllLocalesButton.Name = "btn_todos_locales"
        Me.AllLocalesButton.PressedAppearance = Appearance3
        Me.AllLocalesButton.Size = New System.Drawing.Size(103, 30)
        Me.AllLocalesButton.TabIndex = 67
        Me.AllLocalesButton.Tag = "2"
        Me.AllLocalesButton.Text = "TODOS"
        Me.AllLocalesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AllLocalesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LocalesGrid
        '
        Me.LocalesGrid.ArribaAbajo = False
        Me.LocalesGrid.AsignarLayoutEdicion = False
        Me.LocalesGrid.AsignarLayoutLectura = True
        Me.LocalesGrid.BloquearEdicion = False
        Me.LocalesGrid.DataSource = Me.LocalesBindingSource
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Width = 95
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn2.Width = 125
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 24
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 105
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.LocalesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.LocalesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Appearance4.BackColor2 = System.Drawing.Color.SlateGray
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Appearance4.ForeColor = System.Drawing.Color.Black
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LocalesGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.LocalesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LocalesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Appearance6.ForeColor = System.Drawing.Color.Black
        Me.LocalesGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Me.LocalesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Me.LocalesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance8.BackColor = System.Drawing.Color.SlateGray
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Me.LocalesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance8
        Me.LocalesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalesGrid.Location = New System.Drawing.Point(11, 44)
        Me.LocalesGrid.Name = "ug_Locales"
        Me.LocalesGrid.Size = New System.Drawing.Size(241, 411)
        Me.LocalesGrid.TabIndex = 66
        '
        'LocalesBindingSource
        '
        Me.LocalesBindingSource.DataMember = "Locales"
        Me.LocalesBindingSource.DataSource = Me.LocalesDataSet
        '
        'LocalesDataSet
        '
        Me.LocalesDataSet.DataSetName = "DsLocales"
        Me.LocalesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.TerminalsGrid)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.NoneTerminalsButton)
        Me.GroupBox2.Controls.Add(Me.AllTerminalsButton)
        Me.GroupBox2.Location = New System.Drawing.Point(276, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(509, 541)
        Me.GroupBox2.TabIndex = 71
        Me.GroupBox2.TabStop = False
        '
        'TerminalsGrid
        '
        Me.TerminalsGrid.ArribaAbajo = False
        Me.TerminalsGrid.AsignarLayoutEdicion = False
        Me.TerminalsGrid.AsignarLayoutLectura = True
        Me.TerminalsGrid.BloquearEdicion = False
        Me.TerminalsGrid.DataSource = Me.TerminalsBindingSource
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Width = 66
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.Width = 69
        UltraGridColumn7.Header.VisiblePosition = 2
        UltraGridColumn7.Width = 97
        UltraGridColumn8.Header.VisiblePosition = 3
        UltraGridColumn8.Width = 97
        UltraGridColumn9.Header.VisiblePosition = 4
        UltraGridColumn9.Width = 83
        UltraGridColumn10.Header.VisiblePosition = 5
        UltraGridColumn10.Width = 64
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        Me.TerminalsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.TerminalsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.BackColor2 = System.Drawing.Color.SlateGray
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TerminalsGrid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.TerminalsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TerminalsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.TerminalsGrid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.Lavender
        Me.TerminalsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Me.TerminalsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance13.BackColor = System.Drawing.Color.SlateGray
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Appearance13.ForeColor = System.Drawing.Color.White
        Me.TerminalsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance13
        Me.TerminalsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalsGrid.Location = New System.Drawing.Point(6, 44)
        Me.TerminalsGrid.Name = "ug_terminales"
        Me.TerminalsGrid.Size = New System.Drawing.Size(497, 455)
        Me.TerminalsGrid.TabIndex = 84
        '
        'TerminalsBindingSource
        '
        Me.TerminalsBindingSource.DataMember = "TermLineControl"
        Me.TerminalsBindingSource.DataSource = Me.TerminalsDataSet
        '
        'TerminalsDataSet
        '
        Me.TerminalsDataSet.DataSetName = "DsTermLineControl"
        Me.TerminalsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(491, 19)
        Me.Label4.TabIndex = 84
        Me.Label4.Text = "Terminales"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoneTerminalsButton
        '
        Me.NoneTerminalsButton.Appearance = Appearance14
        Me.NoneTerminalsButton.BackColor = System.Drawing.Color.Transparent
        Me.NoneTerminalsButton.ConHover = True
        Me.NoneTerminalsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoneTerminalsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.NoneTerminalsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoneTerminalsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.NoneTerminalsButton.Image = Nothing
        Me.NoneTerminalsButton.Location = New System.Drawing.Point(388, 505)
        Me.NoneTerminalsButton.Name = "btn_ninguno_terminales"
        Me.NoneTerminalsButton.PressedAppearance = Appearance14
        Me.NoneTerminalsButton.Size = New System.Drawing.Size(115, 30)
        Me.NoneTerminalsButton.TabIndex = 70
        Me.NoneTerminalsButton.Tag = "2"
        Me.NoneTerminalsButton.Text = "NINGUNO"
        Me.NoneTerminalsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoneTerminalsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AllTerminalsButton
        '
        Me.AllTerminalsButton.Appearance = Appearance15
        Me.AllTerminalsButton.BackColor = System.Drawing.Color.Transparent
        Me.AllTerminalsButton.ConHover = True
        Me.AllTerminalsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AllTerminalsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.AllTerminalsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllTerminalsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.AllTerminalsButton.Image = Nothing
        Me.AllTerminalsButton.Location = New System.Drawing.Point(6, 505)
        Me.AllTerminalsButton.Name = "btn_todos_terminales"
        Me.AllTerminalsButton.PressedAppearance = Appearance15
        Me.AllTerminalsButton.Size = New System.Drawing.Size(126, 30)
        Me.AllTerminalsButton.TabIndex = 69
        Me.AllTerminalsButton.Tag = "2"
        Me.AllTerminalsButton.Text = "TODOS"
        Me.AllTerminalsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AllTerminalsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance16
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(666, 592)
        Me.CancelButton.Name = "btn_cancelar"
        Me.CancelButton.PressedAppearance = Appearance16
        Me.CancelButton.Size = New System.Drawing.Size(115, 30)
        Me.CancelButton.TabIndex = 85
        Me.CancelButton.Tag = "2"
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance17
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(545, 592)
        Me.AcceptButton.Name = "btn_aceptar"
        Me.AcceptButton.PressedAppearance = Appearance17
        Me.AcceptButton.Size = New System.Drawing.Size(115, 30)
        Me.AcceptButton.TabIndex = 86
        Me.AcceptButton.Tag = "2"
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance18
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(20, 592)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance18
        Me.HelpButton.Size = New System.Drawing.Size(115, 30)
        Me.HelpButton.TabIndex = 87
        Me.HelpButton.Tag = "2"
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FormLineCSeleccionTerm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 635)
        Me.Name = "FormLineCSeleccionTerm"
        Me.ShowInTaskbar = False
        Me.Text = "SELECCIÓN DE TERMINALES"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.LocalesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocalesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoneLocalesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AllLocalesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LocalesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TerminalsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NoneTerminalsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AllTerminalsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LocalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LocalesDataSet As CapaDatos.DsLocales
    Friend WithEvents TerminalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TerminalsDataSet As CapaDatos_Comunicaciones.DsTermLineControl
End Class
