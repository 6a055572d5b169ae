<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCodigoDeBarras
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCodigoDeBarras))
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.TextBoxTextoPrueba = New System.Windows.Forms.TextBox()
        Me.Label = New System.Windows.Forms.Label()
        Me.ColorFuentePicker = New Infragistics.Win.UltraWinEditors.UltraColorPicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonCancelar = New CapaRecursos.BotonNaranja()
        Me.ButtonAceptar = New CapaRecursos.BotonNaranja()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ColorFondoPicker = New Infragistics.Win.UltraWinEditors.UltraColorPicker()
        Me.UltraComboEditorTipoCodigoBarras = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.CodigoDeBarrasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTipoCodigoBarras = New CapaUtil.DsTipoCodigoBarras()
        Me.ModoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.UltraOptionSetOrientacion = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBoxOrientacion = New System.Windows.Forms.GroupBox()
        Me.GroupBoxVistaPrevia = New System.Windows.Forms.GroupBox()
        Me.PanelVistaPrevia = New System.Windows.Forms.PictureBox()
        Me.GroupBox2D = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ModoUltraComboEditor = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.StatusStripEstado = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LabelEstado = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PanelDatosGen = New System.Windows.Forms.Panel()
        Me.ButtonBorrarCampoAsociado = New CapaUtil.TellaNoBotonClick()
        Me.LabelNombreCampoAsociado = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1D = New System.Windows.Forms.GroupBox()
        Me.GroupBoxDigitoControl = New System.Windows.Forms.GroupBox()
        Me.CheckBoxDigitoControlAuto = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMostrarDigitoControl = New System.Windows.Forms.CheckBox()
        Me.GroupBoxPropiedadesTexto = New System.Windows.Forms.GroupBox()
        Me.PanelAlineacionTexto = New System.Windows.Forms.Panel()
        Me.UltraOptionSetAlineacionTexto = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.CheckBoxMostrarTexto = New System.Windows.Forms.CheckBox()
        Me.ButtonFuente = New CapaUtil.TellaNoBotonClick()
        Me.ButtonCampoAsociado = New CapaUtil.TellaNoBotonClick()
        Me.ButtonCodigoCompuesto = New CapaUtil.TellaNoBotonClick()
        Me.DsDisenyoCondiciones = New CapaUtil.DsDisenyoCondiciones()
        Me.CodDescBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodBarras = New AbcnetDualLib.AbcnetDual(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ColorFuentePicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorFondoPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditorTipoCodigoBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoDeBarrasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTipoCodigoBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSetOrientacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxOrientacion.SuspendLayout()
        Me.GroupBoxVistaPrevia.SuspendLayout()
        CType(Me.PanelVistaPrevia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2D.SuspendLayout()
        CType(Me.ModoUltraComboEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStripEstado.SuspendLayout()
        Me.PanelDatosGen.SuspendLayout()
        Me.GroupBox1D.SuspendLayout()
        Me.GroupBoxDigitoControl.SuspendLayout()
        Me.GroupBoxPropiedadesTexto.SuspendLayout()
        Me.PanelAlineacionTexto.SuspendLayout()
        CType(Me.UltraOptionSetAlineacionTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDisenyoCondiciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodDescBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ButtonCancelar)
        Me.PanelPie.Controls.Add(Me.ButtonAceptar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 495)
        Me.PanelPie.Size = New System.Drawing.Size(737, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.StatusStripEstado)
        Me.PanelPpal.Size = New System.Drawing.Size(737, 586)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusStripEstado, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'TextBoxTextoPrueba
        '
        Me.TextBoxTextoPrueba.Location = New System.Drawing.Point(9, 70)
        Me.TextBoxTextoPrueba.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxTextoPrueba.Multiline = True
        Me.TextBoxTextoPrueba.Name = "TextBoxTextoPrueba"
        Me.TextBoxTextoPrueba.Size = New System.Drawing.Size(532, 78)
        Me.TextBoxTextoPrueba.TabIndex = 1
        Me.TextBoxTextoPrueba.Text = "1234567890"
        '
        'Label
        '
        Me.Label.AutoSize = True
        Me.Label.Location = New System.Drawing.Point(12, 44)
        Me.Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label.Name = "Label"
        Me.Label.Size = New System.Drawing.Size(48, 18)
        Me.Label.TabIndex = 2
        Me.Label.Text = "Texto"
        '
        'ColorFuentePicker
        '
        Me.ColorFuentePicker.DefaultColor = System.Drawing.Color.Black
        Me.ColorFuentePicker.Location = New System.Drawing.Point(180, 7)
        Me.ColorFuentePicker.Margin = New System.Windows.Forms.Padding(4)
        Me.ColorFuentePicker.Name = "ColorFuentePicker"
        Me.ColorFuentePicker.Size = New System.Drawing.Size(173, 26)
        Me.ColorFuentePicker.TabIndex = 8
        Me.ColorFuentePicker.Text = "Black"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 10)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 18)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Color Barras / Fuente"
        '
        'ButtonCancelar
        '
        Me.ButtonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCancelar.ConHover = True
        Me.ButtonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ButtonCancelar.Image = Nothing
        Me.ButtonCancelar.Location = New System.Drawing.Point(21, 16)
        Me.ButtonCancelar.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonCancelar.Name = "ButtonCancelar"
        Me.ButtonCancelar.Size = New System.Drawing.Size(137, 35)
        Me.ButtonCancelar.TabIndex = 10
        Me.ButtonCancelar.Text = "Cancelar"
        Me.ButtonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonAceptar
        '
        Me.ButtonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAceptar.ConHover = True
        Me.ButtonAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ButtonAceptar.Image = Nothing
        Me.ButtonAceptar.Location = New System.Drawing.Point(560, 16)
        Me.ButtonAceptar.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonAceptar.Name = "ButtonAceptar"
        Me.ButtonAceptar.Size = New System.Drawing.Size(137, 35)
        Me.ButtonAceptar.TabIndex = 11
        Me.ButtonAceptar.Text = "Aceptar"
        Me.ButtonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(422, 10)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 18)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Color Fondo"
        '
        'ColorFondoPicker
        '
        Me.ColorFondoPicker.DefaultColor = System.Drawing.Color.White
        Me.ColorFondoPicker.Location = New System.Drawing.Point(526, 7)
        Me.ColorFondoPicker.Margin = New System.Windows.Forms.Padding(4)
        Me.ColorFondoPicker.Name = "ColorFondoPicker"
        Me.ColorFondoPicker.Size = New System.Drawing.Size(173, 26)
        Me.ColorFondoPicker.TabIndex = 13
        Me.ColorFondoPicker.Text = "White"
        '
        'UltraComboEditorTipoCodigoBarras
        '
        Me.UltraComboEditorTipoCodigoBarras.DataSource = Me.CodigoDeBarrasBindingSource
        Me.UltraComboEditorTipoCodigoBarras.DisplayMember = "Descripcion"
        Me.UltraComboEditorTipoCodigoBarras.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.UltraComboEditorTipoCodigoBarras.Location = New System.Drawing.Point(238, 11)
        Me.UltraComboEditorTipoCodigoBarras.Name = "UltraComboEditorTipoCodigoBarras"
        Me.UltraComboEditorTipoCodigoBarras.Size = New System.Drawing.Size(173, 26)
        Me.UltraComboEditorTipoCodigoBarras.TabIndex = 14
        Me.UltraComboEditorTipoCodigoBarras.ValueMember = "Tipo"
        '
        'CodigoDeBarrasBindingSource
        '
        Me.CodigoDeBarrasBindingSource.DataMember = "CodigoDeBarras"
        Me.CodigoDeBarrasBindingSource.DataSource = Me.DsTipoCodigoBarras
        Me.CodigoDeBarrasBindingSource.Sort = "Descripcion"
        '
        'DsTipoCodigoBarras
        '
        Me.DsTipoCodigoBarras.DataSetName = "DsTipoCodigoBarras"
        Me.DsTipoCodigoBarras.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ModoBindingSource
        '
        Me.ModoBindingSource.DataMember = "Modo"
        Me.ModoBindingSource.DataSource = Me.DsTipoCodigoBarras
        Me.ModoBindingSource.Filter = "TipoParametros = 86"
        Me.ModoBindingSource.Sort = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(97, 14)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 18)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Código de Barras"
        '
        'UltraOptionSetOrientacion
        '
        Me.UltraOptionSetOrientacion.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetOrientacion.CheckedIndex = 0
        Me.UltraOptionSetOrientacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraOptionSetOrientacion.ItemAppearance = Appearance5
        Me.UltraOptionSetOrientacion.ItemOrigin = New System.Drawing.Point(10, 5)
        ValueListItem5.DataValue = CType(0, Short)
        ValueListItem5.DisplayText = "0º"
        ValueListItem6.DataValue = CType(90, Short)
        ValueListItem6.DisplayText = "90º"
        ValueListItem7.DataValue = CType(180, Short)
        ValueListItem7.DisplayText = "180º"
        ValueListItem8.DataValue = CType(270, Short)
        ValueListItem8.DisplayText = "270º"
        Me.UltraOptionSetOrientacion.Items.Add(ValueListItem5)
        Me.UltraOptionSetOrientacion.Items.Add(ValueListItem6)
        Me.UltraOptionSetOrientacion.Items.Add(ValueListItem7)
        Me.UltraOptionSetOrientacion.Items.Add(ValueListItem8)
        Me.UltraOptionSetOrientacion.ItemSpacingVertical = 10
        Me.UltraOptionSetOrientacion.Location = New System.Drawing.Point(3, 21)
        Me.UltraOptionSetOrientacion.Name = "UltraOptionSetOrientacion"
        Me.UltraOptionSetOrientacion.Size = New System.Drawing.Size(139, 63)
        Me.UltraOptionSetOrientacion.TabIndex = 17
        Me.UltraOptionSetOrientacion.Text = "0º"
        Me.UltraOptionSetOrientacion.TextIndentation = 5
        '
        'GroupBoxOrientacion
        '
        Me.GroupBoxOrientacion.Controls.Add(Me.UltraOptionSetOrientacion)
        Me.GroupBoxOrientacion.Location = New System.Drawing.Point(554, 61)
        Me.GroupBoxOrientacion.Margin = New System.Windows.Forms.Padding(9, 3, 3, 3)
        Me.GroupBoxOrientacion.Name = "GroupBoxOrientacion"
        Me.GroupBoxOrientacion.Size = New System.Drawing.Size(145, 87)
        Me.GroupBoxOrientacion.TabIndex = 18
        Me.GroupBoxOrientacion.TabStop = False
        Me.GroupBoxOrientacion.Text = "Orientación"
        '
        'GroupBoxVistaPrevia
        '
        Me.GroupBoxVistaPrevia.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxVistaPrevia.Controls.Add(Me.PanelVistaPrevia)
        Me.GroupBoxVistaPrevia.ForeColor = System.Drawing.Color.Navy
        Me.GroupBoxVistaPrevia.Location = New System.Drawing.Point(432, 311)
        Me.GroupBoxVistaPrevia.Name = "GroupBoxVistaPrevia"
        Me.GroupBoxVistaPrevia.Size = New System.Drawing.Size(285, 164)
        Me.GroupBoxVistaPrevia.TabIndex = 20
        Me.GroupBoxVistaPrevia.TabStop = False
        Me.GroupBoxVistaPrevia.Text = "Vista Previa"
        '
        'PanelVistaPrevia
        '
        Me.PanelVistaPrevia.BackColor = System.Drawing.Color.White
        Me.PanelVistaPrevia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelVistaPrevia.ErrorImage = CType(resources.GetObject("PanelVistaPrevia.ErrorImage"), System.Drawing.Image)
        Me.PanelVistaPrevia.Location = New System.Drawing.Point(17, 24)
        Me.PanelVistaPrevia.Name = "PanelVistaPrevia"
        Me.PanelVistaPrevia.Size = New System.Drawing.Size(250, 125)
        Me.PanelVistaPrevia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PanelVistaPrevia.TabIndex = 1
        Me.PanelVistaPrevia.TabStop = False
        '
        'GroupBox2D
        '
        Me.GroupBox2D.Controls.Add(Me.Label5)
        Me.GroupBox2D.Controls.Add(Me.ModoUltraComboEditor)
        Me.GroupBox2D.Location = New System.Drawing.Point(431, 214)
        Me.GroupBox2D.Name = "GroupBox2D"
        Me.GroupBox2D.Size = New System.Drawing.Size(285, 93)
        Me.GroupBox2D.TabIndex = 22
        Me.GroupBox2D.TabStop = False
        Me.GroupBox2D.Text = "2 D"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 23)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 18)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Tipo de Datos "
        '
        'ModoUltraComboEditor
        '
        Me.ModoUltraComboEditor.DataSource = Me.ModoBindingSource
        Me.ModoUltraComboEditor.DisplayMember = "Descripcion"
        Me.ModoUltraComboEditor.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ModoUltraComboEditor.Location = New System.Drawing.Point(17, 51)
        Me.ModoUltraComboEditor.Name = "ModoUltraComboEditor"
        Me.ModoUltraComboEditor.Size = New System.Drawing.Size(250, 26)
        Me.ModoUltraComboEditor.TabIndex = 24
        Me.ModoUltraComboEditor.ValueMember = "Modo"
        '
        'StatusStripEstado
        '
        Me.StatusStripEstado.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStripEstado.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.LabelEstado})
        Me.StatusStripEstado.Location = New System.Drawing.Point(0, 564)
        Me.StatusStripEstado.Name = "StatusStripEstado"
        Me.StatusStripEstado.Size = New System.Drawing.Size(737, 22)
        Me.StatusStripEstado.TabIndex = 25
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(40, 17)
        Me.ToolStripStatusLabel2.Text = "Estado"
        '
        'LabelEstado
        '
        Me.LabelEstado.AutoSize = False
        Me.LabelEstado.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LabelEstado.Name = "LabelEstado"
        Me.LabelEstado.Size = New System.Drawing.Size(682, 17)
        Me.LabelEstado.Spring = True
        Me.LabelEstado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelDatosGen
        '
        Me.PanelDatosGen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDatosGen.Controls.Add(Me.ButtonBorrarCampoAsociado)
        Me.PanelDatosGen.Controls.Add(Me.LabelNombreCampoAsociado)
        Me.PanelDatosGen.Controls.Add(Me.Label2)
        Me.PanelDatosGen.Controls.Add(Me.TextBoxTextoPrueba)
        Me.PanelDatosGen.Controls.Add(Me.Label)
        Me.PanelDatosGen.Controls.Add(Me.ColorFuentePicker)
        Me.PanelDatosGen.Controls.Add(Me.Label3)
        Me.PanelDatosGen.Controls.Add(Me.ColorFondoPicker)
        Me.PanelDatosGen.Controls.Add(Me.GroupBoxOrientacion)
        Me.PanelDatosGen.Location = New System.Drawing.Point(6, 48)
        Me.PanelDatosGen.Name = "PanelDatosGen"
        Me.PanelDatosGen.Size = New System.Drawing.Size(710, 160)
        Me.PanelDatosGen.TabIndex = 26
        '
        'ButtonBorrarCampoAsociado
        '
        Me.ButtonBorrarCampoAsociado.CausesValidation = False
        Me.ButtonBorrarCampoAsociado.Image = My.Resources.Resources.simbol_cancel_mini_rojo
        Me.ButtonBorrarCampoAsociado.Location = New System.Drawing.Point(106, 41)
        Me.ButtonBorrarCampoAsociado.Name = "ButtonBorrarCampoAsociado"
        Me.ButtonBorrarCampoAsociado.Size = New System.Drawing.Size(35, 24)
        Me.ButtonBorrarCampoAsociado.TabIndex = 19
        Me.ButtonBorrarCampoAsociado.TabStop = False
        Me.ButtonBorrarCampoAsociado.UseVisualStyleBackColor = True
        '
        'LabelNombreCampoAsociado
        '
        Me.LabelNombreCampoAsociado.AutoSize = True
        Me.LabelNombreCampoAsociado.Location = New System.Drawing.Point(148, 44)
        Me.LabelNombreCampoAsociado.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelNombreCampoAsociado.Name = "LabelNombreCampoAsociado"
        Me.LabelNombreCampoAsociado.Size = New System.Drawing.Size(183, 18)
        Me.LabelNombreCampoAsociado.TabIndex = 19
        Me.LabelNombreCampoAsociado.Text = "(SIN CAMPO ASOCIADO)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 18)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Alineación"
        '
        'GroupBox1D
        '
        Me.GroupBox1D.Controls.Add(Me.GroupBoxDigitoControl)
        Me.GroupBox1D.Controls.Add(Me.GroupBoxPropiedadesTexto)
        Me.GroupBox1D.Location = New System.Drawing.Point(9, 214)
        Me.GroupBox1D.Name = "GroupBox1D"
        Me.GroupBox1D.Size = New System.Drawing.Size(407, 261)
        Me.GroupBox1D.TabIndex = 21
        Me.GroupBox1D.TabStop = False
        Me.GroupBox1D.Text = "1 D"
        '
        'GroupBoxDigitoControl
        '
        Me.GroupBoxDigitoControl.Controls.Add(Me.CheckBoxDigitoControlAuto)
        Me.GroupBoxDigitoControl.Controls.Add(Me.CheckBoxMostrarDigitoControl)
        Me.GroupBoxDigitoControl.Location = New System.Drawing.Point(7, 23)
        Me.GroupBoxDigitoControl.Name = "GroupBoxDigitoControl"
        Me.GroupBoxDigitoControl.Size = New System.Drawing.Size(394, 54)
        Me.GroupBoxDigitoControl.TabIndex = 29
        Me.GroupBoxDigitoControl.TabStop = False
        Me.GroupBoxDigitoControl.Text = "Dígito de Control"
        '
        'CheckBoxDigitoControlAuto
        '
        Me.CheckBoxDigitoControlAuto.AutoSize = True
        Me.CheckBoxDigitoControlAuto.Checked = True
        Me.CheckBoxDigitoControlAuto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDigitoControlAuto.Location = New System.Drawing.Point(34, 24)
        Me.CheckBoxDigitoControlAuto.Name = "CheckBoxDigitoControlAuto"
        Me.CheckBoxDigitoControlAuto.Size = New System.Drawing.Size(85, 22)
        Me.CheckBoxDigitoControlAuto.TabIndex = 18
        Me.CheckBoxDigitoControlAuto.Text = "Calcular"
        Me.CheckBoxDigitoControlAuto.UseVisualStyleBackColor = True
        '
        'CheckBoxMostrarDigitoControl
        '
        Me.CheckBoxMostrarDigitoControl.AutoSize = True
        Me.CheckBoxMostrarDigitoControl.Checked = True
        Me.CheckBoxMostrarDigitoControl.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxMostrarDigitoControl.Location = New System.Drawing.Point(266, 24)
        Me.CheckBoxMostrarDigitoControl.Name = "CheckBoxMostrarDigitoControl"
        Me.CheckBoxMostrarDigitoControl.Size = New System.Drawing.Size(82, 22)
        Me.CheckBoxMostrarDigitoControl.TabIndex = 19
        Me.CheckBoxMostrarDigitoControl.Text = "Mostrar"
        Me.CheckBoxMostrarDigitoControl.UseVisualStyleBackColor = True
        '
        'GroupBoxPropiedadesTexto
        '
        Me.GroupBoxPropiedadesTexto.Controls.Add(Me.PanelAlineacionTexto)
        Me.GroupBoxPropiedadesTexto.Controls.Add(Me.CheckBoxMostrarTexto)
        Me.GroupBoxPropiedadesTexto.Controls.Add(Me.ButtonFuente)
        Me.GroupBoxPropiedadesTexto.Location = New System.Drawing.Point(7, 97)
        Me.GroupBoxPropiedadesTexto.Name = "GroupBoxPropiedadesTexto"
        Me.GroupBoxPropiedadesTexto.Size = New System.Drawing.Size(393, 149)
        Me.GroupBoxPropiedadesTexto.TabIndex = 28
        Me.GroupBoxPropiedadesTexto.TabStop = False
        Me.GroupBoxPropiedadesTexto.Text = "Propiedades Texto"
        '
        'PanelAlineacionTexto
        '
        Me.PanelAlineacionTexto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAlineacionTexto.Controls.Add(Me.Label6)
        Me.PanelAlineacionTexto.Controls.Add(Me.UltraOptionSetAlineacionTexto)
        Me.PanelAlineacionTexto.Location = New System.Drawing.Point(34, 71)
        Me.PanelAlineacionTexto.Name = "PanelAlineacionTexto"
        Me.PanelAlineacionTexto.Size = New System.Drawing.Size(324, 58)
        Me.PanelAlineacionTexto.TabIndex = 18
        '
        'UltraOptionSetAlineacionTexto
        '
        Me.UltraOptionSetAlineacionTexto.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetAlineacionTexto.CheckedIndex = 1
        Me.UltraOptionSetAlineacionTexto.ItemAppearance = Appearance6
        Me.UltraOptionSetAlineacionTexto.ItemOrigin = New System.Drawing.Point(3, 0)
        ValueListItem9.DataValue = CType(0, Short)
        ValueListItem9.DisplayText = "Izquierda"
        ValueListItem10.DataValue = CType(1, Short)
        ValueListItem10.DisplayText = "Centrado"
        ValueListItem11.DataValue = CType(2, Short)
        ValueListItem11.DisplayText = "Derecha"
        Me.UltraOptionSetAlineacionTexto.Items.Add(ValueListItem9)
        Me.UltraOptionSetAlineacionTexto.Items.Add(ValueListItem10)
        Me.UltraOptionSetAlineacionTexto.Items.Add(ValueListItem11)
        Me.UltraOptionSetAlineacionTexto.ItemSpacingHorizontal = 3
        Me.UltraOptionSetAlineacionTexto.Location = New System.Drawing.Point(9, 28)
        Me.UltraOptionSetAlineacionTexto.Name = "UltraOptionSetAlineacionTexto"
        Me.UltraOptionSetAlineacionTexto.Size = New System.Drawing.Size(303, 21)
        Me.UltraOptionSetAlineacionTexto.TabIndex = 20
        Me.UltraOptionSetAlineacionTexto.Text = "Centrado"
        '
        'CheckBoxMostrarTexto
        '
        Me.CheckBoxMostrarTexto.AutoSize = True
        Me.CheckBoxMostrarTexto.Checked = True
        Me.CheckBoxMostrarTexto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxMostrarTexto.Location = New System.Drawing.Point(34, 34)
        Me.CheckBoxMostrarTexto.Name = "CheckBoxMostrarTexto"
        Me.CheckBoxMostrarTexto.Size = New System.Drawing.Size(82, 22)
        Me.CheckBoxMostrarTexto.TabIndex = 17
        Me.CheckBoxMostrarTexto.Text = "Mostrar"
        Me.CheckBoxMostrarTexto.UseVisualStyleBackColor = True
        '
        'ButtonFuente
        '
        Me.ButtonFuente.CausesValidation = False
        Me.ButtonFuente.Location = New System.Drawing.Point(265, 29)
        Me.ButtonFuente.Name = "ButtonFuente"
        Me.ButtonFuente.Size = New System.Drawing.Size(93, 30)
        Me.ButtonFuente.TabIndex = 16
        Me.ButtonFuente.TabStop = False
        Me.ButtonFuente.Text = "Fuente"
        Me.ButtonFuente.UseVisualStyleBackColor = True
        '
        'ButtonCampoAsociado
        '
        Me.ButtonCampoAsociado.CausesValidation = False
        Me.ButtonCampoAsociado.Image = My.Resources.Resources.old_ico_bd_enlace_32
        Me.ButtonCampoAsociado.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonCampoAsociado.Location = New System.Drawing.Point(420, 7)
        Me.ButtonCampoAsociado.Name = "ButtonCampoAsociado"
        Me.ButtonCampoAsociado.Size = New System.Drawing.Size(41, 35)
        Me.ButtonCampoAsociado.TabIndex = 27
        Me.ButtonCampoAsociado.TabStop = False
        Me.ButtonCampoAsociado.UseVisualStyleBackColor = True
        '
        'ButtonCodigoCompuesto
        '
        Me.ButtonCodigoCompuesto.CausesValidation = False
        Me.ButtonCodigoCompuesto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCodigoCompuesto.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ButtonCodigoCompuesto.Location = New System.Drawing.Point(470, 7)
        Me.ButtonCodigoCompuesto.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonCodigoCompuesto.Name = "ButtonCodigoCompuesto"
        Me.ButtonCodigoCompuesto.Size = New System.Drawing.Size(155, 35)
        Me.ButtonCodigoCompuesto.TabIndex = 28
        Me.ButtonCodigoCompuesto.TabStop = False
        Me.ButtonCodigoCompuesto.Text = "Campo Compuesto"
        Me.ButtonCodigoCompuesto.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonCodigoCompuesto.UseVisualStyleBackColor = True
        '
        'DsDisenyoCondiciones
        '
        Me.DsDisenyoCondiciones.DataSetName = "DsDisenyoCondiciones"
        Me.DsDisenyoCondiciones.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CodDescBindingSource
        '
        Me.CodDescBindingSource.DataMember = "CodDesc"
        Me.CodDescBindingSource.DataSource = Me.DsDisenyoCondiciones
        '
        'CodBarras
        '
        Me.CodBarras.AspectFlag = AbcnetDualLib.AbcnetDual.bAspect.None
        Me.CodBarras.AutoCheckdigit = False
        Me.CodBarras.AzFlag = False
        Me.CodBarras.AzMenu = False
        Me.CodBarras.AzRvideo = False
        Me.CodBarras.BackColor = System.Drawing.Color.White
        Me.CodBarras.BarcodeHeight = 16.0!
        Me.CodBarras.BarcodeWidth = 36.0!
        Me.CodBarras.BarRatio = 2.5!
        Me.CodBarras.BearerSize = 0.0!
        Me.CodBarras.BorderWidth = 0.0!
        Me.CodBarras.BothBearers = False
        Me.CodBarras.ByteNumber = 0
        Me.CodBarras.Caption = "123"
        Me.CodBarras.CCData = "991234-abcd"
        Me.CodBarras.CodeType = AbcnetDualLib.AbcnetDual.bCode.Code128
        Me.CodBarras.CodeTypeValue = 8
        Me.CodBarras.Columns = 0
        Me.CodBarras.DefResolution = 96
        Me.CodBarras.DeutschePost = False
        Me.CodBarras.EPScorrection = 1
        Me.CodBarras.EPSPreview = 0
        Me.CodBarras.ErrorCode = 0
        Me.CodBarras.Esc = ""
        Me.CodBarras.ExtendBearers = False
        Me.CodBarras.Extra1 = False
        Me.CodBarras.Extra2 = False
        Me.CodBarras.Flag = False
        Me.CodBarras.FlagEncoding = CType(resources.GetObject("CodBarras.FlagEncoding"), System.Text.Encoding)
        Me.CodBarras.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.CodBarras.ForeColor = System.Drawing.Color.Black
        Me.CodBarras.GS1_Flag = False
        Me.CodBarras.ImageHeight = 16.0!
        Me.CodBarras.ImageWidth = 36.0!
        Me.CodBarras.Indicators = False
        Me.CodBarras.LinData = "3312345678903"
        Me.CodBarras.MarginSize = 0.0!
        Me.CodBarras.Mirror = False
        Me.CodBarras.Orientation = 0
        Me.CodBarras.PairsPerRow = 0
        Me.CodBarras.PostFlag = False
        Me.CodBarras.Reduction = 0.0!
        Me.CodBarras.SecurityLevel = 0
        Me.CodBarras.ShowCheckdigit = False
        Me.CodBarras.ShowText = True
        Me.CodBarras.StartMode = 0
        Me.CodBarras.Status = ""
        Me.CodBarras.String2 = ""
        Me.CodBarras.TextAlign = System.Drawing.StringAlignment.Center
        Me.CodBarras.Unit = System.Drawing.GraphicsUnit.Millimeter
        Me.CodBarras.Xunit = 20.0!
        Me.CodBarras.Ymultiplier = 3.0!
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.UltraComboEditorTipoCodigoBarras)
        Me.Panel1.Controls.Add(Me.ButtonCodigoCompuesto)
        Me.Panel1.Controls.Add(Me.GroupBoxVistaPrevia)
        Me.Panel1.Controls.Add(Me.ButtonCampoAsociado)
        Me.Panel1.Controls.Add(Me.GroupBox1D)
        Me.Panel1.Controls.Add(Me.PanelDatosGen)
        Me.Panel1.Controls.Add(Me.GroupBox2D)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(723, 482)
        Me.Panel1.TabIndex = 29
        '
        'FormCodigoDeBarras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(737, 586)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormCodigoDeBarras"
        Me.Text = "Código De Barras"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.ColorFuentePicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorFondoPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditorTipoCodigoBarras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoDeBarrasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTipoCodigoBarras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSetOrientacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxOrientacion.ResumeLayout(False)
        Me.GroupBoxVistaPrevia.ResumeLayout(False)
        CType(Me.PanelVistaPrevia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2D.ResumeLayout(False)
        Me.GroupBox2D.PerformLayout()
        CType(Me.ModoUltraComboEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStripEstado.ResumeLayout(False)
        Me.StatusStripEstado.PerformLayout()
        Me.PanelDatosGen.ResumeLayout(False)
        Me.PanelDatosGen.PerformLayout()
        Me.GroupBox1D.ResumeLayout(False)
        Me.GroupBoxDigitoControl.ResumeLayout(False)
        Me.GroupBoxDigitoControl.PerformLayout()
        Me.GroupBoxPropiedadesTexto.ResumeLayout(False)
        Me.GroupBoxPropiedadesTexto.PerformLayout()
        Me.PanelAlineacionTexto.ResumeLayout(False)
        Me.PanelAlineacionTexto.PerformLayout()
        CType(Me.UltraOptionSetAlineacionTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDisenyoCondiciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodDescBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBoxTextoPrueba As System.Windows.Forms.TextBox
    Friend WithEvents Label As System.Windows.Forms.Label
    Friend WithEvents ColorFuentePicker As Infragistics.Win.UltraWinEditors.UltraColorPicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents ButtonAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ColorFondoPicker As Infragistics.Win.UltraWinEditors.UltraColorPicker
    Friend WithEvents UltraComboEditorTipoCodigoBarras As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents DsTipoCodigoBarras As CapaUtil.DsTipoCodigoBarras
    Friend WithEvents CodigoDeBarrasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltraOptionSetOrientacion As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBoxOrientacion As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxVistaPrevia As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2D As System.Windows.Forms.GroupBox
    Friend WithEvents ModoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ModoUltraComboEditor As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents StatusStripEstado As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LabelEstado As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PanelDatosGen As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1D As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxPropiedadesTexto As System.Windows.Forms.GroupBox
    Friend WithEvents UltraOptionSetAlineacionTexto As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ButtonFuente As TellaNoBotonClick
    Friend WithEvents CheckBoxMostrarDigitoControl As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDigitoControlAuto As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMostrarTexto As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxDigitoControl As System.Windows.Forms.GroupBox
    Friend WithEvents PanelAlineacionTexto As System.Windows.Forms.Panel
    Friend WithEvents PanelVistaPrevia As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonCampoAsociado As TellaNoBotonClick
    Friend WithEvents LabelNombreCampoAsociado As System.Windows.Forms.Label
    Friend WithEvents ButtonBorrarCampoAsociado As TellaNoBotonClick
    Friend WithEvents ButtonCodigoCompuesto As TellaNoBotonClick
    Friend WithEvents DsDisenyoCondiciones As CapaUtil.DsDisenyoCondiciones
    Friend WithEvents CodDescBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodBarras As AbcnetDualLib.AbcnetDual
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
