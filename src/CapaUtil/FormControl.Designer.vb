<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormControl
    Inherits CapaUtil.FormBaseVisual

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim AnchuraPapelLabel As System.Windows.Forms.Label
        Dim ImprimirSeccionVaciaTellaNoEditorCheckAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SubstituirCerosXBlancosTellaNoEditorCheckAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EsMetrologicoTellaNoEditorCheckAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ButtonSalir = New CapaUtil.TellaNoBotonClick()
        Me.ButtonCargar = New CapaUtil.TellaNoBotonClick()
        Me.ButtonGuardar = New CapaUtil.TellaNoBotonClick()
        Me.ButtonCodigoDeBarras = New CapaUtil.TellaNoBotonClick()
        Me.ButtonImagen = New CapaUtil.TellaNoBotonClick()
        Me.ButtonCampoAsociado = New CapaUtil.TellaNoBotonClick()
        Me.ButtonLineaVertical = New CapaUtil.TellaNoBotonClick()
        Me.ButtonLineaHorizontal = New CapaUtil.TellaNoBotonClick()
        Me.ButtonRectangulo = New CapaUtil.TellaNoBotonClick()
        Me.ButtonTexto = New CapaUtil.TellaNoBotonClick()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AnchuraPapelMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.ListaPapelesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AlturaPapelMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.ComboBoxPapel = New System.Windows.Forms.ComboBox()
        Me.CheckBoxRespetarPie = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ImprimirSeccionVaciaTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.SeccionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetConfigDisenyo = New CapaUtil.zDsConfiguracionDisenyo()
        Me.ComboBoxSeccion = New System.Windows.Forms.ComboBox()
        Me.AlturaMMDefectoLabel = New System.Windows.Forms.Label()
        Me.AlturaMMMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBoxPagina = New System.Windows.Forms.GroupBox()
        Me.SubstituirCerosXBlancosTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ZClsImpresion_OpcionesCLPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBoxCopias = New System.Windows.Forms.GroupBox()
        Me.CopiasMatrizEntregaUltraMasked = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.CopiasMatrizEntregaLabel = New System.Windows.Forms.Label()
        Me.EsMetrologicoTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.CopiasLabel = New System.Windows.Forms.Label()
        Me.CopiasUltraMaskedEdit = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.ButtonOpcionesCocina = New CapaUtil.TellaNoBotonClick()
        Me.ButtonAyuda = New CapaUtil.TellaNoBotonClick()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        AnchuraPapelLabel = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ListaPapelesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.SeccionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetConfigDisenyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPagina.SuspendLayout()
        CType(Me.ZClsImpresion_OpcionesCLPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCopias.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelPpal.Controls.Add(Me.ButtonAyuda)
        Me.PanelPpal.Controls.Add(Me.ButtonOpcionesCocina)
        Me.PanelPpal.Controls.Add(Me.GroupBoxCopias)
        Me.PanelPpal.Controls.Add(Me.GroupBoxPagina)
        Me.PanelPpal.Controls.Add(Me.GroupBox3)
        Me.PanelPpal.Controls.Add(Me.GroupBox4)
        Me.PanelPpal.Controls.Add(Me.ButtonCargar)
        Me.PanelPpal.Controls.Add(Me.ButtonGuardar)
        Me.PanelPpal.Controls.Add(Me.ButtonSalir)
        Me.PanelPpal.Size = New System.Drawing.Size(786, 139)
        '
        'AnchuraPapelLabel
        '
        AnchuraPapelLabel.AutoSize = True
        AnchuraPapelLabel.Location = New System.Drawing.Point(112, 53)
        AnchuraPapelLabel.Name = "AnchuraPapelLabel"
        AnchuraPapelLabel.Size = New System.Drawing.Size(32, 16)
        AnchuraPapelLabel.TabIndex = 18
        AnchuraPapelLabel.Text = "mm"
        '
        'ButtonSalir
        '
        Me.ButtonSalir.CausesValidation = False
        Me.ButtonSalir.Location = New System.Drawing.Point(704, 100)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.Size = New System.Drawing.Size(78, 32)
        Me.ButtonSalir.TabIndex = 8
        Me.ButtonSalir.TabStop = False
        Me.ButtonSalir.Text = "Salir"
        Me.ButtonSalir.UseVisualStyleBackColor = True
        '
        'ButtonCargar
        '
        Me.ButtonCargar.CausesValidation = False
        Me.ButtonCargar.Location = New System.Drawing.Point(459, 100)
        Me.ButtonCargar.Name = "ButtonCargar"
        Me.ButtonCargar.Size = New System.Drawing.Size(75, 32)
        Me.ButtonCargar.TabIndex = 5
        Me.ButtonCargar.TabStop = False
        Me.ButtonCargar.Text = "Cargar"
        Me.ButtonCargar.UseVisualStyleBackColor = True
        '
        'ButtonGuardar
        '
        Me.ButtonGuardar.CausesValidation = False
        Me.ButtonGuardar.Location = New System.Drawing.Point(540, 100)
        Me.ButtonGuardar.Name = "ButtonGuardar"
        Me.ButtonGuardar.Size = New System.Drawing.Size(75, 32)
        Me.ButtonGuardar.TabIndex = 6
        Me.ButtonGuardar.TabStop = False
        Me.ButtonGuardar.Text = "Guardar"
        Me.ButtonGuardar.UseVisualStyleBackColor = True
        '
        'ButtonCodigoDeBarras
        '
        Me.ButtonCodigoDeBarras.CausesValidation = False
        Me.ButtonCodigoDeBarras.Image = My.Resources.Resources.old_ico_codbarras_32
        Me.ButtonCodigoDeBarras.Location = New System.Drawing.Point(253, 3)
        Me.ButtonCodigoDeBarras.Name = "ButtonCodigoDeBarras"
        Me.ButtonCodigoDeBarras.Size = New System.Drawing.Size(44, 41)
        Me.ButtonCodigoDeBarras.TabIndex = 5
        Me.ButtonCodigoDeBarras.TabStop = False
        Me.ButtonCodigoDeBarras.UseVisualStyleBackColor = True
        '
        'ButtonImagen
        '
        Me.ButtonImagen.CausesValidation = False
        Me.ButtonImagen.Image = My.Resources.Resources.old_ico_res_bmp_32
        Me.ButtonImagen.Location = New System.Drawing.Point(303, 3)
        Me.ButtonImagen.Name = "ButtonImagen"
        Me.ButtonImagen.Size = New System.Drawing.Size(44, 41)
        Me.ButtonImagen.TabIndex = 6
        Me.ButtonImagen.TabStop = False
        Me.ButtonImagen.UseVisualStyleBackColor = True
        '
        'ButtonCampoAsociado
        '
        Me.ButtonCampoAsociado.CausesValidation = False
        Me.ButtonCampoAsociado.Image = My.Resources.Resources.old_ico_bd_enlace_32
        Me.ButtonCampoAsociado.Location = New System.Drawing.Point(203, 3)
        Me.ButtonCampoAsociado.Name = "ButtonCampoAsociado"
        Me.ButtonCampoAsociado.Size = New System.Drawing.Size(44, 41)
        Me.ButtonCampoAsociado.TabIndex = 4
        Me.ButtonCampoAsociado.TabStop = False
        Me.ButtonCampoAsociado.UseVisualStyleBackColor = True
        '
        'ButtonLineaVertical
        '
        Me.ButtonLineaVertical.CausesValidation = False
        Me.ButtonLineaVertical.Image = My.Resources.Resources.linea_v
        Me.ButtonLineaVertical.Location = New System.Drawing.Point(103, 3)
        Me.ButtonLineaVertical.Name = "ButtonLineaVertical"
        Me.ButtonLineaVertical.Size = New System.Drawing.Size(44, 41)
        Me.ButtonLineaVertical.TabIndex = 2
        Me.ButtonLineaVertical.TabStop = False
        Me.ButtonLineaVertical.UseVisualStyleBackColor = True
        '
        'ButtonLineaHorizontal
        '
        Me.ButtonLineaHorizontal.CausesValidation = False
        Me.ButtonLineaHorizontal.Image = My.Resources.Resources.linea_h
        Me.ButtonLineaHorizontal.Location = New System.Drawing.Point(153, 3)
        Me.ButtonLineaHorizontal.Name = "ButtonLineaHorizontal"
        Me.ButtonLineaHorizontal.Size = New System.Drawing.Size(44, 41)
        Me.ButtonLineaHorizontal.TabIndex = 3
        Me.ButtonLineaHorizontal.TabStop = False
        Me.ButtonLineaHorizontal.UseVisualStyleBackColor = True
        '
        'ButtonRectangulo
        '
        Me.ButtonRectangulo.CausesValidation = False
        Me.ButtonRectangulo.Image = My.Resources.Resources.old_ico_cuadrado_32
        Me.ButtonRectangulo.Location = New System.Drawing.Point(53, 3)
        Me.ButtonRectangulo.Name = "ButtonRectangulo"
        Me.ButtonRectangulo.Size = New System.Drawing.Size(44, 41)
        Me.ButtonRectangulo.TabIndex = 1
        Me.ButtonRectangulo.TabStop = False
        Me.ButtonRectangulo.UseVisualStyleBackColor = True
        '
        'ButtonTexto
        '
        Me.ButtonTexto.CausesValidation = False
        Me.ButtonTexto.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTexto.ForeColor = System.Drawing.Color.Navy
        Me.ButtonTexto.Location = New System.Drawing.Point(3, 3)
        Me.ButtonTexto.Name = "ButtonTexto"
        Me.ButtonTexto.Size = New System.Drawing.Size(44, 41)
        Me.ButtonTexto.TabIndex = 0
        Me.ButtonTexto.TabStop = False
        Me.ButtonTexto.Text = "A"
        Me.ButtonTexto.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(AnchuraPapelLabel)
        Me.GroupBox3.Controls.Add(Me.AnchuraPapelMaskedTextBox)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.AlturaPapelMaskedTextBox)
        Me.GroupBox3.Controls.Add(Me.ComboBoxPapel)
        Me.GroupBox3.Location = New System.Drawing.Point(201, 1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(167, 81)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Papel"
        '
        'AnchuraPapelMaskedTextBox
        '
        Me.AnchuraPapelMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListaPapelesBindingSource, "AnchuraPapel", True))
        Me.AnchuraPapelMaskedTextBox.Location = New System.Drawing.Point(16, 50)
        Me.AnchuraPapelMaskedTextBox.Mask = "000"
        Me.AnchuraPapelMaskedTextBox.Name = "AnchuraPapelMaskedTextBox"
        Me.AnchuraPapelMaskedTextBox.Size = New System.Drawing.Size(30, 22)
        Me.AnchuraPapelMaskedTextBox.TabIndex = 1
        Me.AnchuraPapelMaskedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AnchuraPapelMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'ListaPapelesBindingSource
        '
        Me.ListaPapelesBindingSource.DataSource = GetType(CapaUtil.zModImpresionDeclaracions.PapelesDefinidos.Papel)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 16)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "x"
        '
        'AlturaPapelMaskedTextBox
        '
        Me.AlturaPapelMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.AlturaPapelMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListaPapelesBindingSource, "AlturaPapel", True))
        Me.AlturaPapelMaskedTextBox.HidePromptOnLeave = True
        Me.AlturaPapelMaskedTextBox.Location = New System.Drawing.Point(71, 50)
        Me.AlturaPapelMaskedTextBox.Mask = "000"
        Me.AlturaPapelMaskedTextBox.Name = "AlturaPapelMaskedTextBox"
        Me.AlturaPapelMaskedTextBox.Size = New System.Drawing.Size(30, 22)
        Me.AlturaPapelMaskedTextBox.TabIndex = 2
        Me.AlturaPapelMaskedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AlturaPapelMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'ComboBoxPapel
        '
        Me.ComboBoxPapel.DataSource = Me.ListaPapelesBindingSource
        Me.ComboBoxPapel.DisplayMember = "Nombre"
        Me.ComboBoxPapel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPapel.DropDownWidth = 500
        Me.ComboBoxPapel.Location = New System.Drawing.Point(9, 19)
        Me.ComboBoxPapel.Name = "ComboBoxPapel"
        Me.ComboBoxPapel.Size = New System.Drawing.Size(148, 24)
        Me.ComboBoxPapel.TabIndex = 0
        Me.ComboBoxPapel.ValueMember = "TamanyoEnMM"
        '
        'CheckBoxRespetarPie
        '
        Me.CheckBoxRespetarPie.AutoSize = True
        Me.CheckBoxRespetarPie.Location = New System.Drawing.Point(21, 24)
        Me.CheckBoxRespetarPie.Name = "CheckBoxRespetarPie"
        Me.CheckBoxRespetarPie.Size = New System.Drawing.Size(108, 20)
        Me.CheckBoxRespetarPie.TabIndex = 0
        Me.CheckBoxRespetarPie.TabStop = False
        Me.CheckBoxRespetarPie.Text = "Respetar Pie"
        Me.CheckBoxRespetarPie.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ImprimirSeccionVaciaTellaNoEditorCheck)
        Me.GroupBox4.Controls.Add(Me.ComboBoxSeccion)
        Me.GroupBox4.Controls.Add(Me.AlturaMMDefectoLabel)
        Me.GroupBox4.Controls.Add(Me.AlturaMMMaskedTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(374, 1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(241, 93)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Secciones"
        '
        'ImprimirSeccionVaciaTellaNoEditorCheck
        '
        ImprimirSeccionVaciaTellaNoEditorCheckAppearance.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ImprimirSeccionVaciaTellaNoEditorCheck.Appearance = ImprimirSeccionVaciaTellaNoEditorCheckAppearance
        Me.ImprimirSeccionVaciaTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ImprimirSeccionVaciaTellaNoEditorCheck.BitAsociado = 0
        Me.ImprimirSeccionVaciaTellaNoEditorCheck.BloquearEdicion = False
        Me.ImprimirSeccionVaciaTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeccionBindingSource, "ImprimirSeccionVacia", True))
        Me.ImprimirSeccionVaciaTellaNoEditorCheck.Location = New System.Drawing.Point(21, 46)
        Me.ImprimirSeccionVaciaTellaNoEditorCheck.Name = "ImprimirSeccionVaciaTellaNoEditorCheck"
        Me.ImprimirSeccionVaciaTellaNoEditorCheck.Size = New System.Drawing.Size(199, 20)
        Me.ImprimirSeccionVaciaTellaNoEditorCheck.TabIndex = 18
        Me.ImprimirSeccionVaciaTellaNoEditorCheck.Text = "Imprimir Sección sin Texto"
        '
        'SeccionBindingSource
        '
        Me.SeccionBindingSource.DataMember = "Seccion"
        Me.SeccionBindingSource.DataSource = Me.DataSetConfigDisenyo
        '
        'DataSetConfigDisenyo
        '
        Me.DataSetConfigDisenyo.DataSetName = "DataSetConfigDisenyo"
        Me.DataSetConfigDisenyo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBoxSeccion
        '
        Me.ComboBoxSeccion.DataSource = Me.SeccionBindingSource
        Me.ComboBoxSeccion.DisplayMember = "NombreSeccion"
        Me.ComboBoxSeccion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSeccion.Location = New System.Drawing.Point(21, 18)
        Me.ComboBoxSeccion.Name = "ComboBoxSeccion"
        Me.ComboBoxSeccion.Size = New System.Drawing.Size(199, 24)
        Me.ComboBoxSeccion.TabIndex = 0
        Me.ComboBoxSeccion.ValueMember = "codSeccion"
        '
        'AlturaMMDefectoLabel
        '
        Me.AlturaMMDefectoLabel.AutoSize = True
        Me.AlturaMMDefectoLabel.Location = New System.Drawing.Point(18, 70)
        Me.AlturaMMDefectoLabel.Name = "AlturaMMDefectoLabel"
        Me.AlturaMMDefectoLabel.Size = New System.Drawing.Size(46, 16)
        Me.AlturaMMDefectoLabel.TabIndex = 17
        Me.AlturaMMDefectoLabel.Text = "Altura"
        '
        'AlturaMMMaskedTextBox
        '
        Me.AlturaMMMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeccionBindingSource, "AlturaMM", True))
        Me.AlturaMMMaskedTextBox.Location = New System.Drawing.Point(75, 67)
        Me.AlturaMMMaskedTextBox.Mask = "999 mm"
        Me.AlturaMMMaskedTextBox.Name = "AlturaMMMaskedTextBox"
        Me.AlturaMMMaskedTextBox.Size = New System.Drawing.Size(62, 22)
        Me.AlturaMMMaskedTextBox.TabIndex = 1
        Me.AlturaMMMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'GroupBoxPagina
        '
        Me.GroupBoxPagina.Controls.Add(Me.SubstituirCerosXBlancosTellaNoEditorCheck)
        Me.GroupBoxPagina.Controls.Add(Me.CheckBoxRespetarPie)
        Me.GroupBoxPagina.Location = New System.Drawing.Point(621, 1)
        Me.GroupBoxPagina.Name = "GroupBoxPagina"
        Me.GroupBoxPagina.Size = New System.Drawing.Size(161, 93)
        Me.GroupBoxPagina.TabIndex = 3
        Me.GroupBoxPagina.TabStop = False
        Me.GroupBoxPagina.Text = "Página"
        '
        'SubstituirCerosXBlancosTellaNoEditorCheck
        '
        SubstituirCerosXBlancosTellaNoEditorCheckAppearance.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SubstituirCerosXBlancosTellaNoEditorCheck.Appearance = SubstituirCerosXBlancosTellaNoEditorCheckAppearance
        Me.SubstituirCerosXBlancosTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.SubstituirCerosXBlancosTellaNoEditorCheck.BitAsociado = 0
        Me.SubstituirCerosXBlancosTellaNoEditorCheck.BloquearEdicion = False
        Me.SubstituirCerosXBlancosTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ZClsImpresion_OpcionesCLPBindingSource, "SubstituirCerosXBlancos", True))
        Me.SubstituirCerosXBlancosTellaNoEditorCheck.Location = New System.Drawing.Point(21, 48)
        Me.SubstituirCerosXBlancosTellaNoEditorCheck.Name = "SubstituirCerosXBlancosTellaNoEditorCheck"
        Me.SubstituirCerosXBlancosTellaNoEditorCheck.Size = New System.Drawing.Size(119, 31)
        Me.SubstituirCerosXBlancosTellaNoEditorCheck.TabIndex = 1
        Me.SubstituirCerosXBlancosTellaNoEditorCheck.Text = "Cambiar Ceros por Blancos"
        '
        'ZClsImpresion_OpcionesCLPBindingSource
        '
        Me.ZClsImpresion_OpcionesCLPBindingSource.DataSource = GetType(CapaUtil.zClsImpresion.OpcionesCLP)
        '
        'GroupBoxCopias
        '
        Me.GroupBoxCopias.Controls.Add(Me.CopiasMatrizEntregaUltraMasked)
        Me.GroupBoxCopias.Controls.Add(Me.CopiasMatrizEntregaLabel)
        Me.GroupBoxCopias.Controls.Add(Me.EsMetrologicoTellaNoEditorCheck)
        Me.GroupBoxCopias.Controls.Add(Me.CopiasLabel)
        Me.GroupBoxCopias.Controls.Add(Me.CopiasUltraMaskedEdit)
        Me.GroupBoxCopias.Location = New System.Drawing.Point(4, 1)
        Me.GroupBoxCopias.Name = "GroupBoxCopias"
        Me.GroupBoxCopias.Size = New System.Drawing.Size(193, 81)
        Me.GroupBoxCopias.TabIndex = 0
        Me.GroupBoxCopias.TabStop = False
        '
        'CopiasMatrizEntregaUltraMasked
        '
        Me.CopiasMatrizEntregaUltraMasked.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ZClsImpresion_OpcionesCLPBindingSource, "CopiasMatrizEntrega", True))
        Me.CopiasMatrizEntregaUltraMasked.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[Integer]
        Me.CopiasMatrizEntregaUltraMasked.InputMask = "nn"
        Me.CopiasMatrizEntregaUltraMasked.Location = New System.Drawing.Point(162, 56)
        Me.CopiasMatrizEntregaUltraMasked.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CopiasMatrizEntregaUltraMasked.Name = "CopiasMatrizEntregaUltraMasked"
        Me.CopiasMatrizEntregaUltraMasked.Size = New System.Drawing.Size(23, 22)
        Me.CopiasMatrizEntregaUltraMasked.TabIndex = 2
        Me.CopiasMatrizEntregaUltraMasked.Visible = False
        '
        'CopiasMatrizEntregaLabel
        '
        Me.CopiasMatrizEntregaLabel.AutoSize = True
        Me.CopiasMatrizEntregaLabel.Location = New System.Drawing.Point(6, 59)
        Me.CopiasMatrizEntregaLabel.Name = "CopiasMatrizEntregaLabel"
        Me.CopiasMatrizEntregaLabel.Size = New System.Drawing.Size(147, 16)
        Me.CopiasMatrizEntregaLabel.TabIndex = 23
        Me.CopiasMatrizEntregaLabel.Text = "Copias Matriz Entrega"
        Me.CopiasMatrizEntregaLabel.Visible = False
        '
        'EsMetrologicoTellaNoEditorCheck
        '
        EsMetrologicoTellaNoEditorCheckAppearance.BackColorDisabled = System.Drawing.Color.Transparent
        Me.EsMetrologicoTellaNoEditorCheck.Appearance = EsMetrologicoTellaNoEditorCheckAppearance
        Me.EsMetrologicoTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.EsMetrologicoTellaNoEditorCheck.BitAsociado = 0
        Me.EsMetrologicoTellaNoEditorCheck.BloquearEdicion = False
        Me.EsMetrologicoTellaNoEditorCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EsMetrologicoTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ZClsImpresion_OpcionesCLPBindingSource, "EsMetrologico", True))
        Me.EsMetrologicoTellaNoEditorCheck.Location = New System.Drawing.Point(6, 10)
        Me.EsMetrologicoTellaNoEditorCheck.Name = "EsMetrologicoTellaNoEditorCheck"
        Me.EsMetrologicoTellaNoEditorCheck.Size = New System.Drawing.Size(174, 20)
        Me.EsMetrologicoTellaNoEditorCheck.TabIndex = 0
        Me.EsMetrologicoTellaNoEditorCheck.Text = "Metrológico"
        '
        'CopiasLabel
        '
        Me.CopiasLabel.AutoSize = True
        Me.CopiasLabel.Location = New System.Drawing.Point(6, 34)
        Me.CopiasLabel.Name = "CopiasLabel"
        Me.CopiasLabel.Size = New System.Drawing.Size(51, 16)
        Me.CopiasLabel.TabIndex = 22
        Me.CopiasLabel.Text = "Copias"
        '
        'CopiasUltraMaskedEdit
        '
        Me.CopiasUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ZClsImpresion_OpcionesCLPBindingSource, "Copias", True))
        Me.CopiasUltraMaskedEdit.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[Integer]
        Me.CopiasUltraMaskedEdit.InputMask = "nn"
        Me.CopiasUltraMaskedEdit.Location = New System.Drawing.Point(162, 31)
        Me.CopiasUltraMaskedEdit.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CopiasUltraMaskedEdit.Name = "CopiasUltraMaskedEdit"
        Me.CopiasUltraMaskedEdit.Size = New System.Drawing.Size(23, 22)
        Me.CopiasUltraMaskedEdit.TabIndex = 1
        '
        'ButtonOpcionesCocina
        '
        Me.ButtonOpcionesCocina.CausesValidation = False
        Me.ButtonOpcionesCocina.Location = New System.Drawing.Point(374, 100)
        Me.ButtonOpcionesCocina.Name = "ButtonOpcionesCocina"
        Me.ButtonOpcionesCocina.Size = New System.Drawing.Size(79, 32)
        Me.ButtonOpcionesCocina.TabIndex = 9
        Me.ButtonOpcionesCocina.TabStop = False
        Me.ButtonOpcionesCocina.Text = "Opciones"
        Me.ButtonOpcionesCocina.UseVisualStyleBackColor = True
        '
        'ButtonAyuda
        '
        Me.ButtonAyuda.CausesValidation = False
        Me.ButtonAyuda.Location = New System.Drawing.Point(621, 100)
        Me.ButtonAyuda.Name = "ButtonAyuda"
        Me.ButtonAyuda.Size = New System.Drawing.Size(78, 32)
        Me.ButtonAyuda.TabIndex = 7
        Me.ButtonAyuda.TabStop = False
        Me.ButtonAyuda.Text = "Ayuda"
        Me.ButtonAyuda.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Controls.Add(Me.ButtonTexto)
        Me.FlowLayoutPanel1.Controls.Add(Me.ButtonRectangulo)
        Me.FlowLayoutPanel1.Controls.Add(Me.ButtonLineaVertical)
        Me.FlowLayoutPanel1.Controls.Add(Me.ButtonLineaHorizontal)
        Me.FlowLayoutPanel1.Controls.Add(Me.ButtonCampoAsociado)
        Me.FlowLayoutPanel1.Controls.Add(Me.ButtonCodigoDeBarras)
        Me.FlowLayoutPanel1.Controls.Add(Me.ButtonImagen)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(9, 88)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(352, 49)
        Me.FlowLayoutPanel1.TabIndex = 4
        '
        'FormControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(786, 139)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(798, 175)
        Me.MinimumSize = New System.Drawing.Size(798, 165)
        Me.Name = "FormControl"
        Me.ShowInTaskbar = False
        Me.Text = "Herramientas"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ListaPapelesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.SeccionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetConfigDisenyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxPagina.ResumeLayout(False)
        Me.GroupBoxPagina.PerformLayout()
        CType(Me.ZClsImpresion_OpcionesCLPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCopias.ResumeLayout(False)
        Me.GroupBoxCopias.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonSalir As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonCargar As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonGuardar As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonLineaVertical As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonLineaHorizontal As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonRectangulo As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonTexto As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonCampoAsociado As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonImagen As CapaUtil.TellaNoBotonClick
    Friend WithEvents ComboBoxSeccion As System.Windows.Forms.ComboBox
    Friend WithEvents DataSetConfigDisenyo As CapaUtil.zDsConfiguracionDisenyo
    Friend WithEvents SeccionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlturaMMMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ComboBoxPapel As System.Windows.Forms.ComboBox
    Friend WithEvents ListaPapelesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AnchuraPapelMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AlturaPapelMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CheckBoxRespetarPie As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPagina As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxCopias As System.Windows.Forms.GroupBox
    Friend WithEvents ZClsImpresion_OpcionesCLPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonOpcionesCocina As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonAyuda As CapaUtil.TellaNoBotonClick
    Friend WithEvents SubstituirCerosXBlancosTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EsMetrologicoTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ButtonCodigoDeBarras As CapaUtil.TellaNoBotonClick
    Friend WithEvents ImprimirSeccionVaciaTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Private WithEvents AlturaMMDefectoLabel As System.Windows.Forms.Label
    Private WithEvents CopiasLabel As System.Windows.Forms.Label
    Private WithEvents CopiasUltraMaskedEdit As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Private WithEvents CopiasMatrizEntregaUltraMasked As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents CopiasMatrizEntregaLabel As System.Windows.Forms.Label
End Class
