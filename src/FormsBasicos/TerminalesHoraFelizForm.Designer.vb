<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TerminalesHoraFelizForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents DsTerminales As CapaDatos.DsTerminales
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TerminalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents HoraFelizGrid As CapaUtil.TellaNoGrid
    Friend WithEvents HoraFelizBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Activar_HoraFeliz As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Descripcion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents CancelConfigButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OmitirPrecio_ActivarDosxUno As CapaUtil.TellaNoEditorCheck
    Friend WithEvents HoraEditPanel As System.Windows.Forms.Panel
    Friend WithEvents MinuteDecreaseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HourIncreaseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MinuteIncreaseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HourTimeEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents HourDecreaseButton As CapaUtil.TellaNoBotonSinFoco

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tramo1_Hora1")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tramo1_Hora2")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio1")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tramo2_Hora1")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tramo2_Hora2")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio2")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tramo3_Hora1")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tramo3_Hora2")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio3")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tramo4_Hora1")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tramo4_Hora2")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio4")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HoraEditPanel = New System.Windows.Forms.Panel()
        Me.MinuteDecreaseButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HourIncreaseButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MinuteIncreaseButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HourTimeEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.HourDecreaseButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.OmitirPrecio_ActivarDosxUno = New CapaUtil.TellaNoEditorCheck()
        Me.TerminalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTerminales = New CapaDatos.DsTerminales()
        Me.Activar_HoraFeliz = New CapaUtil.TellaNoEditorCheck()
        Me.HoraFelizGrid = New CapaUtil.TellaNoGrid()
        Me.HoraFelizBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Descripcion = New CapaUtil.TellaNoLabelAsociado()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.CancelConfigButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.HoraEditPanel.SuspendLayout()
        CType(Me.HourTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTerminales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoraFelizGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoraFelizBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(801, 551)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(785, 378)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.HoraEditPanel)
        Me.GroupBox1.Controls.Add(Me.OmitirPrecio_ActivarDosxUno)
        Me.GroupBox1.Controls.Add(Me.Activar_HoraFeliz)
        Me.GroupBox1.Controls.Add(Me.HoraFelizGrid)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(771, 334)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'HoraEditPanel
        '
        Me.HoraEditPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HoraEditPanel.Controls.Add(Me.MinuteDecreaseButton)
        Me.HoraEditPanel.Controls.Add(Me.HourIncreaseButton)
        Me.HoraEditPanel.Controls.Add(Me.MinuteIncreaseButton)
        Me.HoraEditPanel.Controls.Add(Me.HourTimeEditor)
        Me.HoraEditPanel.Controls.Add(Me.HourDecreaseButton)
        Me.HoraEditPanel.Location = New System.Drawing.Point(576, 15)
        Me.HoraEditPanel.Name = "PanelEditarHora"
        Me.HoraEditPanel.Size = New System.Drawing.Size(184, 90)
        Me.HoraEditPanel.TabIndex = 14
        '
        'MinuteDecreaseButton
        '
        Me.MinuteDecreaseButton.Appearance = Appearance1
        Me.MinuteDecreaseButton.BackColor = System.Drawing.Color.Transparent
        Me.MinuteDecreaseButton.ConHover = True
        Me.MinuteDecreaseButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MinuteDecreaseButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.MinuteDecreaseButton.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinuteDecreaseButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.MinuteDecreaseButton.Image = Nothing
        Me.MinuteDecreaseButton.Location = New System.Drawing.Point(131, 47)
        Me.MinuteDecreaseButton.Margin = New System.Windows.Forms.Padding(4)
        Me.MinuteDecreaseButton.Name = "ZBotonMinutoMenos"
        Me.MinuteDecreaseButton.PressedAppearance = Appearance1
        Me.MinuteDecreaseButton.Size = New System.Drawing.Size(45, 37)
        Me.MinuteDecreaseButton.TabIndex = 63
        Me.MinuteDecreaseButton.Text = Nothing
        Me.MinuteDecreaseButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinuteDecreaseButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'HourIncreaseButton
        '
        Me.HourIncreaseButton.Appearance = Appearance2
        Me.HourIncreaseButton.BackColor = System.Drawing.Color.Transparent
        Me.HourIncreaseButton.ConHover = True
        Me.HourIncreaseButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HourIncreaseButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.HourIncreaseButton.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HourIncreaseButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.HourIncreaseButton.Image = Nothing
        Me.HourIncreaseButton.Location = New System.Drawing.Point(4, 6)
        Me.HourIncreaseButton.Margin = New System.Windows.Forms.Padding(4)
        Me.HourIncreaseButton.Name = "ZBotonHoraMas"
        Me.HourIncreaseButton.PressedAppearance = Appearance2
        Me.HourIncreaseButton.Size = New System.Drawing.Size(45, 37)
        Me.HourIncreaseButton.TabIndex = 60
        Me.HourIncreaseButton.Text = Nothing
        Me.HourIncreaseButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HourIncreaseButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'MinuteIncreaseButton
        '
        Me.MinuteIncreaseButton.Appearance = Appearance3
        Me.MinuteIncreaseButton.BackColor = System.Drawing.Color.Transparent
        Me.MinuteIncreaseButton.ConHover = True
        Me.MinuteIncreaseButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MinuteIncreaseButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.MinuteIncreaseButton.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinuteIncreaseButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.MinuteIncreaseButton.Image = Nothing
        Me.MinuteIncreaseButton.Location = New System.Drawing.Point(131, 6)
        Me.MinuteIncreaseButton.Margin = New System.Windows.Forms.Padding(4)
        Me.MinuteIncreaseButton.Name = "ZBotonMinutoMas"
        Me.MinuteIncreaseButton.PressedAppearance = Appearance3
        Me.MinuteIncreaseButton.Size = New System.Drawing.Size(45, 37)
        Me.MinuteIncreaseButton.TabIndex = 62
        Me.MinuteIncreaseButton.Text = Nothing
        Me.MinuteIncreaseButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinuteIncreaseButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'HourTimeEditor
        '
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Me.HourTimeEditor.Appearance = Appearance4
        Me.HourTimeEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.HourTimeEditor.Enabled = False
        Me.HourTimeEditor.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HourTimeEditor.FormatString = ""
        Me.HourTimeEditor.Location = New System.Drawing.Point(54, 30)
        Me.HourTimeEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.HourTimeEditor.MaskInput = "{LOC}hh:mm"
        Me.HourTimeEditor.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.HourTimeEditor.Name = "HoraUltraDateTimeEditor"
        Me.HourTimeEditor.Size = New System.Drawing.Size(69, 34)
        Me.HourTimeEditor.TabIndex = 0
        Me.HourTimeEditor.TabStop = False
        '
        'HourDecreaseButton
        '
        Me.HourDecreaseButton.Appearance = Appearance5
        Me.HourDecreaseButton.BackColor = System.Drawing.Color.Transparent
        Me.HourDecreaseButton.ConHover = True
        Me.HourDecreaseButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HourDecreaseButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.HourDecreaseButton.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HourDecreaseButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.HourDecreaseButton.Image = Nothing
        Me.HourDecreaseButton.Location = New System.Drawing.Point(4, 47)
        Me.HourDecreaseButton.Margin = New System.Windows.Forms.Padding(4)
        Me.HourDecreaseButton.Name = "ZBotonHoraMenos"
        Me.HourDecreaseButton.PressedAppearance = Appearance5
        Me.HourDecreaseButton.Size = New System.Drawing.Size(45, 37)
        Me.HourDecreaseButton.TabIndex = 61
        Me.HourDecreaseButton.Text = Nothing
        Me.HourDecreaseButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HourDecreaseButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'OmitirPrecio_ActivarDosxUno
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.OmitirPrecio_ActivarDosxUno.Appearance = Appearance6
        Me.OmitirPrecio_ActivarDosxUno.BackColor = System.Drawing.Color.Transparent
        Me.OmitirPrecio_ActivarDosxUno.BitAsociado = 0
        Me.OmitirPrecio_ActivarDosxUno.BloquearEdicion = False
        Me.OmitirPrecio_ActivarDosxUno.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OmitirPrecio_ActivarDosxUno.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalesBindingSource, "OmitirPrecio_ActivarDosxUno", True))
        Me.OmitirPrecio_ActivarDosxUno.Location = New System.Drawing.Point(217, 29)
        Me.OmitirPrecio_ActivarDosxUno.Name = "OmitirPrecio_ActivarDosxUno"
        Me.OmitirPrecio_ActivarDosxUno.Size = New System.Drawing.Size(239, 20)
        Me.OmitirPrecio_ActivarDosxUno.TabIndex = 3
        Me.OmitirPrecio_ActivarDosxUno.Text = "Omitir Precio y Activar Dos x Uno"
        '
        'TerminalesBindingSource
        '
        Me.TerminalesBindingSource.DataMember = "Terminales"
        Me.TerminalesBindingSource.DataSource = Me.DsTerminales
        '
        'DsTerminales
        '
        Me.DsTerminales.DataSetName = "DsTerminales"
        Me.DsTerminales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Activar_HoraFeliz
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.Activar_HoraFeliz.Appearance = Appearance7
        Me.Activar_HoraFeliz.BackColor = System.Drawing.Color.Transparent
        Me.Activar_HoraFeliz.BitAsociado = 0
        Me.Activar_HoraFeliz.BloquearEdicion = False
        Me.Activar_HoraFeliz.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Activar_HoraFeliz.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalesBindingSource, "Activar_HoraFeliz", True))
        Me.Activar_HoraFeliz.Location = New System.Drawing.Point(13, 29)
        Me.Activar_HoraFeliz.Name = "Activar_HoraFeliz"
        Me.Activar_HoraFeliz.Size = New System.Drawing.Size(168, 20)
        Me.Activar_HoraFeliz.TabIndex = 2
        Me.Activar_HoraFeliz.Text = "Activar Hora Feliz"
        '
        'HoraFelizGrid
        '
        Me.HoraFelizGrid.ArribaAbajo = False
        Me.HoraFelizGrid.AsignarLayoutEdicion = False
        Me.HoraFelizGrid.AsignarLayoutLectura = False
        Me.HoraFelizGrid.BloquearEdicion = False
        Me.HoraFelizGrid.DataSource = Me.HoraFelizBindingSource
        Appearance8.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.HoraFelizGrid.DisplayLayout.Appearance = Appearance8
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.Caption = "Descripción"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 100
        UltraGridColumn4.Format = ""
        UltraGridColumn4.Header.Caption = "Inicial 1"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.MaskInput = "{time}"
        UltraGridColumn4.Width = 50
        UltraGridColumn5.Header.Caption = "Final 1"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.MaskInput = "{time}"
        UltraGridColumn5.Width = 50
        UltraGridColumn6.Header.Caption = "Pr. 1"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 50
        UltraGridColumn7.Header.Caption = "Inicial 2"
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.MaskInput = "{time}"
        UltraGridColumn7.Width = 50
        UltraGridColumn8.Header.Caption = "Final 2"
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.MaskInput = "{time}"
        UltraGridColumn8.Width = 50
        UltraGridColumn9.Header.Caption = "Pr. 2"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Width = 50
        UltraGridColumn10.Header.Caption = "Inicial 3"
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.MaskInput = "{time}"
        UltraGridColumn10.Width = 50
        UltraGridColumn11.Header.Caption = "Final 3"
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.MaskInput = "{time}"
        UltraGridColumn11.Width = 50
        UltraGridColumn12.Header.Caption = "Pr. 3"
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Width = 50
        UltraGridColumn13.Header.Caption = "Inicial 4"
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.MaskInput = "{time}"
        UltraGridColumn13.Width = 50
        UltraGridColumn14.Header.Caption = "Final 4"
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.MaskInput = "{time}"
        UltraGridColumn14.Width = 50
        UltraGridColumn15.Header.Caption = "Pr. 4"
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Width = 50
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        Me.HoraFelizGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.HoraFelizGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.HoraFelizGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.Color.FromArgb(255, 216, 138)
        Appearance9.ForeColor = System.Drawing.Color.Black
        Me.HoraFelizGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.HoraFelizGrid.DisplayLayout.Override.FixedRowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(212, 207, 197)
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.HoraFelizGrid.DisplayLayout.Override.HeaderAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(255, 237, 199)
        Me.HoraFelizGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.HoraFelizGrid.DisplayLayout.Override.RowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.HoraFelizGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(212, 207, 197)
        ScrollBarLook1.ThumbAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(230, 230, 230)
        ScrollBarLook1.TrackAppearance = Appearance17
        Me.HoraFelizGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.HoraFelizGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraFelizGrid.Location = New System.Drawing.Point(13, 111)
        Me.HoraFelizGrid.Name = "Terminales_HoraFeliz"
        Me.HoraFelizGrid.Size = New System.Drawing.Size(747, 202)
        Me.HoraFelizGrid.TabIndex = 0
        '
        'HoraFelizBindingSource
        '
        Me.HoraFelizBindingSource.DataMember = "FK_Terminales_HoraFeliz_Terminales"
        Me.HoraFelizBindingSource.DataSource = Me.TerminalesBindingSource
        '
        'MainTabControl
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance18
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance20
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(4, 108)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1})
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(789, 404)
        Me.MainTabControl.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.GroupBox1)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(785, 378)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.Codigo)
        Me.Panel1.Controls.Add(Me.LblDescripcion)
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Location = New System.Drawing.Point(6, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 53)
        Me.Panel1.TabIndex = 32
        '
        'Descripcion
        '
        Me.Descripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Descripcion.Cfg01_ControlEnlace = Nothing
        Me.Descripcion.cfg02_TablaLectura = Nothing
        Me.Descripcion.cfg03_ColumnaLectura = Nothing
        Me.Descripcion.cfg04_ColumnaMostrar = Nothing
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TerminalesBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(316, 15)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(446, 21)
        Me.Descripcion.TabIndex = 86
        Me.Descripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Descripcion.UseMnemonic = False
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(155, 15)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 85
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalesBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(82, 14)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(67, 22)
        Me.Codigo.TabIndex = 2
        Me.Codigo.Value = Nothing
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(235, 18)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 2
        Me.LblDescripcion.Text = "Descripción"
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(21, 18)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(56, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Terminal"
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelConfigButton})
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 526)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(801, 25)
        Me.BottomToolStrip.TabIndex = 36
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'CancelConfigButton
        '
        Me.CancelConfigButton.Image = My.Resources.yve
        Me.CancelConfigButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CancelConfigButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CancelConfigButton.Name = "tsbAnularConf"
        Me.CancelConfigButton.Size = New System.Drawing.Size(136, 22)
        Me.CancelConfigButton.Text = "Anular Configuración"
        '
        'TerminalesHoraFelizForm
        '
        Me.ClientSize = New System.Drawing.Size(801, 551)
        Me.Name = "FormTerminalesHoraFeliz"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.HoraEditPanel.ResumeLayout(False)
        Me.HoraEditPanel.PerformLayout()
        CType(Me.HourTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTerminales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoraFelizGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoraFelizBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
