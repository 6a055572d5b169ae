<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SalesNoteExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExportingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.SupplierCodeButton = New CapaUtil.TellaNoBotonClick()
        Me.SupplierCodeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SupplierNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SupplierPickButton = New CapaUtil.TellaNoBotonClick()
        Me.DeliveryNoteCodeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DateCaption = New System.Windows.Forms.Label()
        Me.DatePickButton = New CapaUtil.TellaNoBotonClick()
        Me.DeliveryDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DeliveryDatePickButton = New CapaUtil.TellaNoBotonClick()
        Me.TypeNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.TypePickButton = New CapaUtil.TellaNoBotonClick()
        Me.TypeCodeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.VatExemptCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PathPickButton = New CapaUtil.TellaNoBotonClick()
        Me.ExportFolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.EndCodePickButton = New CapaUtil.TellaNoBotonClick()
        Me.EndCodeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.StartCodePickButton = New CapaUtil.TellaNoBotonClick()
        Me.StartCodeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SeriesPickButton = New CapaUtil.TellaNoBotonClick()
        Me.SeriesLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 409)
        Me.PanelPie.Size = New System.Drawing.Size(732, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ExportingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(732, 478)
        Me.PanelPpal.Controls.SetChildIndex(Me.ExportingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'btn_salir
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(14, 15)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(165, 36)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'btn_exportar
        '
        Me.ExportButton.Appearance = Appearance2
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(546, 15)
        Me.ExportButton.Name = "btn_exportar"
        Me.ExportButton.PressedAppearance = Appearance2
        Me.ExportButton.Size = New System.Drawing.Size(165, 36)
        Me.ExportButton.TabIndex = 6
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'btn_ayuda
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(280, 15)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(165, 36)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'lbl_envio
        '
        Appearance4.BackColor = System.Drawing.Color.Black
        Appearance4.BackColor2 = System.Drawing.Color.Black
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Appearance4.BorderColor3DBase = System.Drawing.Color.Red
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ExportingLabel.Appearance = Appearance4
        Me.ExportingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ExportingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ExportingLabel.Location = New System.Drawing.Point(7, 358)
        Me.ExportingLabel.Name = "lbl_envio"
        Me.ExportingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExportingLabel.Size = New System.Drawing.Size(716, 42)
        Me.ExportingLabel.TabIndex = 65
        Me.ExportingLabel.Text = "EXPORTANDO . . ."
        Me.ExportingLabel.Visible = False
        '
        'btn_Cod_Proveedor
        '
        Me.SupplierCodeButton.BackColor = System.Drawing.Color.Transparent
        Me.SupplierCodeButton.CausesValidation = False
        Me.SupplierCodeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierCodeButton.Location = New System.Drawing.Point(265, 20)
        Me.SupplierCodeButton.Name = "btn_Cod_Proveedor"
        Me.SupplierCodeButton.Size = New System.Drawing.Size(46, 23)
        Me.SupplierCodeButton.TabIndex = 107
        Me.SupplierCodeButton.TabStop = False
        Me.SupplierCodeButton.Tag = "1"
        Me.SupplierCodeButton.Text = ". . ."
        Me.SupplierCodeButton.UseVisualStyleBackColor = True
        '
        'lbl_Cod_Proveedor
        '
        Me.SupplierCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SupplierCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierCodeLabel.Cfg01_ControlEnlace = Nothing
        Me.SupplierCodeLabel.cfg02_TablaLectura = Nothing
        Me.SupplierCodeLabel.cfg03_ColumnaLectura = Nothing
        Me.SupplierCodeLabel.cfg04_ColumnaMostrar = Nothing
        Me.SupplierCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierCodeLabel.Location = New System.Drawing.Point(122, 20)
        Me.SupplierCodeLabel.Name = "lbl_Cod_Proveedor"
        Me.SupplierCodeLabel.Size = New System.Drawing.Size(136, 23)
        Me.SupplierCodeLabel.TabIndex = 106
        Me.SupplierCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SupplierCodeLabel.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 23)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "Cód. Proveedor"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Prov_Asociado
        '
        Me.SupplierNameLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SupplierNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierNameLabel.Cfg01_ControlEnlace = Nothing
        Me.SupplierNameLabel.cfg02_TablaLectura = Nothing
        Me.SupplierNameLabel.cfg03_ColumnaLectura = Nothing
        Me.SupplierNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.SupplierNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierNameLabel.Location = New System.Drawing.Point(324, 20)
        Me.SupplierNameLabel.Name = "lbl_Prov_Asociado"
        Me.SupplierNameLabel.Size = New System.Drawing.Size(375, 23)
        Me.SupplierNameLabel.TabIndex = 108
        Me.SupplierNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SupplierNameLabel.UseMnemonic = False
        '
        'btn_Alba_Prov
        '
        Me.SupplierPickButton.BackColor = System.Drawing.Color.Transparent
        Me.SupplierPickButton.CausesValidation = False
        Me.SupplierPickButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierPickButton.Location = New System.Drawing.Point(324, 54)
        Me.SupplierPickButton.Name = "btn_Alba_Prov"
        Me.SupplierPickButton.Size = New System.Drawing.Size(46, 23)
        Me.SupplierPickButton.TabIndex = 111
        Me.SupplierPickButton.TabStop = False
        Me.SupplierPickButton.Tag = "1"
        Me.SupplierPickButton.Text = ". . ."
        Me.SupplierPickButton.UseVisualStyleBackColor = True
        '
        'lbl_Alba_prov
        '
        Me.DeliveryNoteCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeliveryNoteCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeliveryNoteCodeLabel.Cfg01_ControlEnlace = Nothing
        Me.DeliveryNoteCodeLabel.cfg02_TablaLectura = Nothing
        Me.DeliveryNoteCodeLabel.cfg03_ColumnaLectura = Nothing
        Me.DeliveryNoteCodeLabel.cfg04_ColumnaMostrar = Nothing
        Me.DeliveryNoteCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryNoteCodeLabel.Location = New System.Drawing.Point(122, 54)
        Me.DeliveryNoteCodeLabel.Name = "lbl_Alba_prov"
        Me.DeliveryNoteCodeLabel.Size = New System.Drawing.Size(189, 23)
        Me.DeliveryNoteCodeLabel.TabIndex = 110
        Me.DeliveryNoteCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeliveryNoteCodeLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 23)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "Cód. Alba. Prov."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Fecha_Alba
        '
        Me.DateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(122, 88)
        Me.DateLabel.Name = "lbl_Fecha_Alba"
        Me.DateLabel.Size = New System.Drawing.Size(84, 23)
        Me.DateLabel.TabIndex = 113
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateLabel.Value = Nothing
        Me.DateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'lblFechaini
        '
        Me.DateCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaption.Location = New System.Drawing.Point(13, 88)
        Me.DateCaption.Name = "lblFechaini"
        Me.DateCaption.Size = New System.Drawing.Size(103, 23)
        Me.DateCaption.TabIndex = 112
        Me.DateCaption.Text = "Fecha Albarán"
        Me.DateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Fecha_Alba
        '
        Me.DatePickButton.BackColor = System.Drawing.Color.Transparent
        Me.DatePickButton.CausesValidation = False
        Me.DatePickButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatePickButton.Location = New System.Drawing.Point(212, 88)
        Me.DatePickButton.Name = "btn_Fecha_Alba"
        Me.DatePickButton.Size = New System.Drawing.Size(46, 23)
        Me.DatePickButton.TabIndex = 114
        Me.DatePickButton.TabStop = False
        Me.DatePickButton.Tag = "1"
        Me.DatePickButton.Text = ". . ."
        Me.DatePickButton.UseVisualStyleBackColor = True
        '
        'lbl_Fecha_Entrega
        '
        Me.DeliveryDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeliveryDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeliveryDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryDateLabel.Location = New System.Drawing.Point(431, 88)
        Me.DeliveryDateLabel.Name = "lbl_Fecha_Entrega"
        Me.DeliveryDateLabel.Size = New System.Drawing.Size(84, 23)
        Me.DeliveryDateLabel.TabIndex = 116
        Me.DeliveryDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeliveryDateLabel.Value = Nothing
        Me.DeliveryDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(324, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 23)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "Fecha Entrega"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Fecha_Entrega
        '
        Me.DeliveryDatePickButton.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryDatePickButton.CausesValidation = False
        Me.DeliveryDatePickButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryDatePickButton.Location = New System.Drawing.Point(521, 88)
        Me.DeliveryDatePickButton.Name = "btn_Fecha_Entrega"
        Me.DeliveryDatePickButton.Size = New System.Drawing.Size(46, 23)
        Me.DeliveryDatePickButton.TabIndex = 117
        Me.DeliveryDatePickButton.TabStop = False
        Me.DeliveryDatePickButton.Tag = "1"
        Me.DeliveryDatePickButton.Text = ". . ."
        Me.DeliveryDatePickButton.UseVisualStyleBackColor = True
        '
        'lbl_Tipo_Asociado
        '
        Me.TypeNameLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TypeNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TypeNameLabel.Cfg01_ControlEnlace = Nothing
        Me.TypeNameLabel.cfg02_TablaLectura = Nothing
        Me.TypeNameLabel.cfg03_ColumnaLectura = Nothing
        Me.TypeNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.TypeNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeNameLabel.Location = New System.Drawing.Point(216, 122)
        Me.TypeNameLabel.Name = "lbl_Tipo_Asociado"
        Me.TypeNameLabel.Size = New System.Drawing.Size(351, 23)
        Me.TypeNameLabel.TabIndex = 121
        Me.TypeNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TypeNameLabel.UseMnemonic = False
        '
        'btn_Tipo_Alba
        '
        Me.TypePickButton.BackColor = System.Drawing.Color.Transparent
        Me.TypePickButton.CausesValidation = False
        Me.TypePickButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypePickButton.Location = New System.Drawing.Point(164, 122)
        Me.TypePickButton.Name = "btn_Tipo_Alba"
        Me.TypePickButton.Size = New System.Drawing.Size(46, 23)
        Me.TypePickButton.TabIndex = 120
        Me.TypePickButton.TabStop = False
        Me.TypePickButton.Tag = "1"
        Me.TypePickButton.Text = ". . ."
        Me.TypePickButton.UseVisualStyleBackColor = True
        '
        'lbl_Tipo_Alba
        '
        Me.TypeCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TypeCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TypeCodeLabel.Cfg01_ControlEnlace = Nothing
        Me.TypeCodeLabel.cfg02_TablaLectura = Nothing
        Me.TypeCodeLabel.cfg03_ColumnaLectura = Nothing
        Me.TypeCodeLabel.cfg04_ColumnaMostrar = Nothing
        Me.TypeCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeCodeLabel.Location = New System.Drawing.Point(122, 122)
        Me.TypeCodeLabel.Name = "lbl_Tipo_Alba"
        Me.TypeCodeLabel.Size = New System.Drawing.Size(36, 23)
        Me.TypeCodeLabel.TabIndex = 119
        Me.TypeCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TypeCodeLabel.UseMnemonic = False
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 23)
        Me.Label7.TabIndex = 118
        Me.Label7.Text = "Tipo Albarán"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkIVAExento
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.VatExemptCheck.Appearance = Appearance5
        Me.VatExemptCheck.BackColor = System.Drawing.Color.Transparent
        Me.VatExemptCheck.BitAsociado = 0
        Me.VatExemptCheck.BloquearEdicion = False
        Me.VatExemptCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VatExemptCheck.Location = New System.Drawing.Point(13, 156)
        Me.VatExemptCheck.Name = "chkIVAExento"
        Me.VatExemptCheck.Size = New System.Drawing.Size(145, 23)
        Me.VatExemptCheck.TabIndex = 122
        Me.VatExemptCheck.Text = "IVA Exento"
        '
        'lbl_ruta
        '
        Me.PathLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathLabel.Cfg01_ControlEnlace = Nothing
        Me.PathLabel.cfg02_TablaLectura = Nothing
        Me.PathLabel.cfg03_ColumnaLectura = Nothing
        Me.PathLabel.cfg04_ColumnaMostrar = Nothing
        Me.PathLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.Location = New System.Drawing.Point(169, 190)
        Me.PathLabel.Name = "lbl_ruta"
        Me.PathLabel.Size = New System.Drawing.Size(416, 23)
        Me.PathLabel.TabIndex = 124
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PathLabel.UseMnemonic = False
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(148, 23)
        Me.Label8.TabIndex = 123
        Me.Label8.Text = "Ruta de Exportación"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Ruta
        '
        Me.PathPickButton.BackColor = System.Drawing.Color.Transparent
        Me.PathPickButton.CausesValidation = False
        Me.PathPickButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathPickButton.Location = New System.Drawing.Point(591, 190)
        Me.PathPickButton.Name = "btn_Ruta"
        Me.PathPickButton.Size = New System.Drawing.Size(46, 23)
        Me.PathPickButton.TabIndex = 125
        Me.PathPickButton.TabStop = False
        Me.PathPickButton.Tag = "1"
        Me.PathPickButton.Text = ". . ."
        Me.PathPickButton.UseVisualStyleBackColor = True
        '
        'btn_Cod_Alba2
        '
        Me.EndCodePickButton.BackColor = System.Drawing.Color.Transparent
        Me.EndCodePickButton.CausesValidation = False
        Me.EndCodePickButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndCodePickButton.Location = New System.Drawing.Point(566, 55)
        Me.EndCodePickButton.Name = "btn_Cod_Alba2"
        Me.EndCodePickButton.Size = New System.Drawing.Size(46, 23)
        Me.EndCodePickButton.TabIndex = 137
        Me.EndCodePickButton.TabStop = False
        Me.EndCodePickButton.Tag = "1"
        Me.EndCodePickButton.Text = ". . ."
        Me.EndCodePickButton.UseVisualStyleBackColor = True
        '
        'lbl_Cod_Alba2
        '
        Me.EndCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndCodeLabel.Cfg01_ControlEnlace = Nothing
        Me.EndCodeLabel.cfg02_TablaLectura = Nothing
        Me.EndCodeLabel.cfg03_ColumnaLectura = Nothing
        Me.EndCodeLabel.cfg04_ColumnaMostrar = Nothing
        Me.EndCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndCodeLabel.Location = New System.Drawing.Point(476, 55)
        Me.EndCodeLabel.Name = "lbl_Cod_Alba2"
        Me.EndCodeLabel.Size = New System.Drawing.Size(84, 23)
        Me.EndCodeLabel.TabIndex = 136
        Me.EndCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EndCodeLabel.UseMnemonic = False
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(330, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 23)
        Me.Label9.TabIndex = 135
        Me.Label9.Text = "Código Alba. Venta Fin."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Cod_Alba
        '
        Me.StartCodePickButton.BackColor = System.Drawing.Color.Transparent
        Me.StartCodePickButton.CausesValidation = False
        Me.StartCodePickButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartCodePickButton.Location = New System.Drawing.Point(258, 55)
        Me.StartCodePickButton.Name = "btn_Cod_Alba"
        Me.StartCodePickButton.Size = New System.Drawing.Size(46, 23)
        Me.StartCodePickButton.TabIndex = 134
        Me.StartCodePickButton.TabStop = False
        Me.StartCodePickButton.Tag = "1"
        Me.StartCodePickButton.Text = ". . ."
        Me.StartCodePickButton.UseVisualStyleBackColor = True
        '
        'lbl_Cod_Alba
        '
        Me.StartCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartCodeLabel.Cfg01_ControlEnlace = Nothing
        Me.StartCodeLabel.cfg02_TablaLectura = Nothing
        Me.StartCodeLabel.cfg03_ColumnaLectura = Nothing
        Me.StartCodeLabel.cfg04_ColumnaMostrar = Nothing
        Me.StartCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartCodeLabel.Location = New System.Drawing.Point(167, 55)
        Me.StartCodeLabel.Name = "lbl_Cod_Alba"
        Me.StartCodeLabel.Size = New System.Drawing.Size(84, 23)
        Me.StartCodeLabel.TabIndex = 133
        Me.StartCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StartCodeLabel.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 23)
        Me.Label2.TabIndex = 132
        Me.Label2.Text = "Código Alba. Venta Ini."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Serie_Alba
        '
        Me.SeriesPickButton.BackColor = System.Drawing.Color.Transparent
        Me.SeriesPickButton.CausesValidation = False
        Me.SeriesPickButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesPickButton.Location = New System.Drawing.Point(258, 21)
        Me.SeriesPickButton.Name = "btn_Serie_Alba"
        Me.SeriesPickButton.Size = New System.Drawing.Size(46, 23)
        Me.SeriesPickButton.TabIndex = 131
        Me.SeriesPickButton.TabStop = False
        Me.SeriesPickButton.Tag = "1"
        Me.SeriesPickButton.Text = ". . ."
        Me.SeriesPickButton.UseVisualStyleBackColor = True
        '
        'lbl_Serie_Alba
        '
        Me.SeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesLabel.Cfg01_ControlEnlace = Nothing
        Me.SeriesLabel.cfg02_TablaLectura = Nothing
        Me.SeriesLabel.cfg03_ColumnaLectura = Nothing
        Me.SeriesLabel.cfg04_ColumnaMostrar = Nothing
        Me.SeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesLabel.Location = New System.Drawing.Point(167, 21)
        Me.SeriesLabel.Name = "lbl_Serie_Alba"
        Me.SeriesLabel.Size = New System.Drawing.Size(84, 23)
        Me.SeriesLabel.TabIndex = 130
        Me.SeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SeriesLabel.UseMnemonic = False
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(139, 23)
        Me.Label6.TabIndex = 129
        Me.Label6.Text = "Serie Albarán Venta"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.EndCodePickButton)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.EndCodeLabel)
        Me.Panel1.Controls.Add(Me.SeriesLabel)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.SeriesPickButton)
        Me.Panel1.Controls.Add(Me.StartCodePickButton)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.StartCodeLabel)
        Me.Panel1.Location = New System.Drawing.Point(7, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(716, 100)
        Me.Panel1.TabIndex = 130
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.SupplierCodeLabel)
        Me.Panel2.Controls.Add(Me.SupplierCodeButton)
        Me.Panel2.Controls.Add(Me.PathPickButton)
        Me.Panel2.Controls.Add(Me.SupplierNameLabel)
        Me.Panel2.Controls.Add(Me.PathLabel)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.VatExemptCheck)
        Me.Panel2.Controls.Add(Me.DeliveryNoteCodeLabel)
        Me.Panel2.Controls.Add(Me.TypeNameLabel)
        Me.Panel2.Controls.Add(Me.SupplierPickButton)
        Me.Panel2.Controls.Add(Me.TypePickButton)
        Me.Panel2.Controls.Add(Me.DatePickButton)
        Me.Panel2.Controls.Add(Me.TypeCodeLabel)
        Me.Panel2.Controls.Add(Me.DateCaption)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.DateLabel)
        Me.Panel2.Controls.Add(Me.DeliveryDateLabel)
        Me.Panel2.Controls.Add(Me.DeliveryDatePickButton)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(7, 114)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(716, 234)
        Me.Panel2.TabIndex = 138
        '
        'FormExportAlbaVentas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 478)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormExportAlbaVentas"
        Me.Text = "EXPORTACIÓN DE ALBARANES DE VENTA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExportingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents SupplierCodeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SupplierCodeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SupplierNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SupplierPickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DeliveryNoteCodeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateCaption As System.Windows.Forms.Label
    Friend WithEvents DatePickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DeliveryDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DeliveryDatePickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TypePickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TypeCodeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents VatExemptCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PathPickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExportFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents EndCodePickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndCodeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents StartCodePickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartCodeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SeriesPickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SeriesLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
