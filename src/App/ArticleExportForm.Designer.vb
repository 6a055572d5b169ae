<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticleExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.StatusLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StartArticleLabel = New System.Windows.Forms.Label()
        Me.EndArticleLabel = New System.Windows.Forms.Label()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Vat4ClearButton = New CapaUtil.TellaNoBotonClick()
        Me.Vat3ClearButton = New CapaUtil.TellaNoBotonClick()
        Me.Vat2ClearButton = New CapaUtil.TellaNoBotonClick()
        Me.Vat1ClearButton = New CapaUtil.TellaNoBotonClick()
        Me.Vat0ClearButton = New CapaUtil.TellaNoBotonClick()
        Me.Vat4Value = New CapaUtil.TellaNoLabelAsociado()
        Me.Vat4SearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Vat3Value = New CapaUtil.TellaNoLabelAsociado()
        Me.Vat3SearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Vat2Value = New CapaUtil.TellaNoLabelAsociado()
        Me.Vat2SearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Vat1Value = New CapaUtil.TellaNoLabelAsociado()
        Me.Vat1SearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Vat0Value = New CapaUtil.TellaNoLabelAsociado()
        Me.Vat0SearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PriceTypeSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.EndArticleDescription = New CapaUtil.TellaNoLabelAsociado()
        Me.StartArticleDescription = New CapaUtil.TellaNoLabelAsociado()
        Me.TipoPrecio = New CapaUtil.TellaNoLabelAsociado()
        Me.EndDepartmentDescription = New CapaUtil.TellaNoLabelAsociado()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StartDepartmentDescription = New CapaUtil.TellaNoLabelAsociado()
        Me.ExportPathSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.EndArticleSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.EndDepartmentSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.StartArticleSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.StartDepartmentSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.StartArticleValue = New CapaUtil.TellaNoLabelAsociado()
        Me.EndArticleValue = New CapaUtil.TellaNoLabelAsociado()
        Me.EndDepartmentValue = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ExportPathValue = New CapaUtil.TellaNoLabelAsociado()
        Me.StartDepartmentValue = New CapaUtil.TellaNoLabelAsociado()
        Me.ExportFolderDialog = New System.Windows.Forms.FolderBrowserDialog()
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
        Me.PanelPie.Location = New System.Drawing.Point(0, 462)
        Me.PanelPie.Size = New System.Drawing.Size(975, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.StatusLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(975, 531)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'StatusLabel
        '
        Appearance1.BackColor = System.Drawing.Color.Black
        Appearance1.BackColor2 = System.Drawing.Color.Black
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance1.BorderColor = System.Drawing.Color.Transparent
        Appearance1.BorderColor3DBase = System.Drawing.Color.RosyBrown
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.StatusLabel.Appearance = Appearance1
        Me.StatusLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.StatusLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StatusLabel.Location = New System.Drawing.Point(3, 424)
        Me.StatusLabel.Name = "lbl_envio"
        Me.StatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel.Size = New System.Drawing.Size(969, 35)
        Me.StatusLabel.TabIndex = 65
        Me.StatusLabel.Text = "INICIANDO EXPORTACIÓN . . ."
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(24, 15)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(138, 36)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = Appearance3
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(797, 15)
        Me.ExportButton.Name = "Exportar"
        Me.ExportButton.PressedAppearance = Appearance3
        Me.ExportButton.Size = New System.Drawing.Size(151, 36)
        Me.ExportButton.TabIndex = 6
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance4
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(416, 15)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance4
        Me.HelpButton.Size = New System.Drawing.Size(127, 36)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 23)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Departamento Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 178)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 23)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Ruta de Exportación"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartArticleLabel
        '
        Me.StartArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartArticleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartArticleLabel.Location = New System.Drawing.Point(6, 97)
        Me.StartArticleLabel.Name = "lbl_fechafin"
        Me.StartArticleLabel.Size = New System.Drawing.Size(130, 23)
        Me.StartArticleLabel.TabIndex = 84
        Me.StartArticleLabel.Text = "Artículo Inicial"
        Me.StartArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndArticleLabel
        '
        Me.EndArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndArticleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndArticleLabel.Location = New System.Drawing.Point(6, 130)
        Me.EndArticleLabel.Name = "lblFechaini"
        Me.EndArticleLabel.Size = New System.Drawing.Size(130, 23)
        Me.EndArticleLabel.TabIndex = 80
        Me.EndArticleLabel.Text = "Artículo Final"
        Me.EndArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(701, 7)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "Calcul"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(250, 271)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 215)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(254, 23)
        Me.Label10.TabIndex = 114
        Me.Label10.Text = "Tipos de Iva"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Vat4ClearButton)
        Me.Panel1.Controls.Add(Me.Vat3ClearButton)
        Me.Panel1.Controls.Add(Me.Vat2ClearButton)
        Me.Panel1.Controls.Add(Me.Vat1ClearButton)
        Me.Panel1.Controls.Add(Me.Vat0ClearButton)
        Me.Panel1.Controls.Add(Me.Vat4Value)
        Me.Panel1.Controls.Add(Me.Vat4SearchButton)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Vat3Value)
        Me.Panel1.Controls.Add(Me.Vat3SearchButton)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Vat2Value)
        Me.Panel1.Controls.Add(Me.Vat2SearchButton)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Vat1Value)
        Me.Panel1.Controls.Add(Me.Vat1SearchButton)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Vat0Value)
        Me.Panel1.Controls.Add(Me.Vat0SearchButton)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(6, 245)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(254, 163)
        Me.Panel1.TabIndex = 113
        '
        'Vat4ClearButton
        '
        Me.Vat4ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.Vat4ClearButton.CausesValidation = False
        Me.Vat4ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat4ClearButton.Location = New System.Drawing.Point(187, 124)
        Me.Vat4ClearButton.Name = "AnularIva4"
        Me.Vat4ClearButton.Size = New System.Drawing.Size(46, 23)
        Me.Vat4ClearButton.TabIndex = 128
        Me.Vat4ClearButton.TabStop = False
        Me.Vat4ClearButton.Tag = "1"
        Me.Vat4ClearButton.Text = "X"
        Me.Vat4ClearButton.UseVisualStyleBackColor = True
        '
        'Vat3ClearButton
        '
        Me.Vat3ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.Vat3ClearButton.CausesValidation = False
        Me.Vat3ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat3ClearButton.Location = New System.Drawing.Point(187, 96)
        Me.Vat3ClearButton.Name = "AnularIva3"
        Me.Vat3ClearButton.Size = New System.Drawing.Size(46, 23)
        Me.Vat3ClearButton.TabIndex = 127
        Me.Vat3ClearButton.TabStop = False
        Me.Vat3ClearButton.Tag = "1"
        Me.Vat3ClearButton.Text = "X"
        Me.Vat3ClearButton.UseVisualStyleBackColor = True
        '
        'Vat2ClearButton
        '
        Me.Vat2ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.Vat2ClearButton.CausesValidation = False
        Me.Vat2ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat2ClearButton.Location = New System.Drawing.Point(187, 68)
        Me.Vat2ClearButton.Name = "AnularIva2"
        Me.Vat2ClearButton.Size = New System.Drawing.Size(46, 23)
        Me.Vat2ClearButton.TabIndex = 126
        Me.Vat2ClearButton.TabStop = False
        Me.Vat2ClearButton.Tag = "1"
        Me.Vat2ClearButton.Text = "X"
        Me.Vat2ClearButton.UseVisualStyleBackColor = True
        '
        'Vat1ClearButton
        '
        Me.Vat1ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.Vat1ClearButton.CausesValidation = False
        Me.Vat1ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat1ClearButton.Location = New System.Drawing.Point(187, 40)
        Me.Vat1ClearButton.Name = "AnularIva1"
        Me.Vat1ClearButton.Size = New System.Drawing.Size(46, 23)
        Me.Vat1ClearButton.TabIndex = 125
        Me.Vat1ClearButton.TabStop = False
        Me.Vat1ClearButton.Tag = "1"
        Me.Vat1ClearButton.Text = "X"
        Me.Vat1ClearButton.UseVisualStyleBackColor = True
        '
        'Vat0ClearButton
        '
        Me.Vat0ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.Vat0ClearButton.CausesValidation = False
        Me.Vat0ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat0ClearButton.Location = New System.Drawing.Point(187, 12)
        Me.Vat0ClearButton.Name = "AnularIva0"
        Me.Vat0ClearButton.Size = New System.Drawing.Size(46, 23)
        Me.Vat0ClearButton.TabIndex = 117
        Me.Vat0ClearButton.TabStop = False
        Me.Vat0ClearButton.Tag = "1"
        Me.Vat0ClearButton.Text = "X"
        Me.Vat0ClearButton.UseVisualStyleBackColor = True
        '
        'Vat4Value
        '
        Me.Vat4Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Vat4Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Vat4Value.Cfg01_ControlEnlace = Nothing
        Me.Vat4Value.cfg02_TablaLectura = Nothing
        Me.Vat4Value.cfg03_ColumnaLectura = Nothing
        Me.Vat4Value.cfg04_ColumnaMostrar = Nothing
        Me.Vat4Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat4Value.Location = New System.Drawing.Point(63, 124)
        Me.Vat4Value.Name = "Porcen4"
        Me.Vat4Value.Size = New System.Drawing.Size(66, 23)
        Me.Vat4Value.TabIndex = 123
        Me.Vat4Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vat4Value.UseMnemonic = False
        '
        'Vat4SearchButton
        '
        Me.Vat4SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.Vat4SearchButton.CausesValidation = False
        Me.Vat4SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat4SearchButton.Location = New System.Drawing.Point(135, 124)
        Me.Vat4SearchButton.Name = "BuscarIva4"
        Me.Vat4SearchButton.Size = New System.Drawing.Size(46, 23)
        Me.Vat4SearchButton.TabIndex = 124
        Me.Vat4SearchButton.TabStop = False
        Me.Vat4SearchButton.Tag = "1"
        Me.Vat4SearchButton.Text = ". . ."
        Me.Vat4SearchButton.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(20, 124)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 23)
        Me.Label11.TabIndex = 122
        Me.Label11.Text = "4"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vat3Value
        '
        Me.Vat3Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Vat3Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Vat3Value.Cfg01_ControlEnlace = Nothing
        Me.Vat3Value.cfg02_TablaLectura = Nothing
        Me.Vat3Value.cfg03_ColumnaLectura = Nothing
        Me.Vat3Value.cfg04_ColumnaMostrar = Nothing
        Me.Vat3Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat3Value.Location = New System.Drawing.Point(63, 96)
        Me.Vat3Value.Name = "Porcen3"
        Me.Vat3Value.Size = New System.Drawing.Size(66, 23)
        Me.Vat3Value.TabIndex = 120
        Me.Vat3Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vat3Value.UseMnemonic = False
        '
        'Vat3SearchButton
        '
        Me.Vat3SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.Vat3SearchButton.CausesValidation = False
        Me.Vat3SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat3SearchButton.Location = New System.Drawing.Point(135, 96)
        Me.Vat3SearchButton.Name = "BuscarIva3"
        Me.Vat3SearchButton.Size = New System.Drawing.Size(46, 23)
        Me.Vat3SearchButton.TabIndex = 121
        Me.Vat3SearchButton.TabStop = False
        Me.Vat3SearchButton.Tag = "1"
        Me.Vat3SearchButton.Text = ". . ."
        Me.Vat3SearchButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(20, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 23)
        Me.Label9.TabIndex = 119
        Me.Label9.Text = "3"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vat2Value
        '
        Me.Vat2Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Vat2Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Vat2Value.Cfg01_ControlEnlace = Nothing
        Me.Vat2Value.cfg02_TablaLectura = Nothing
        Me.Vat2Value.cfg03_ColumnaLectura = Nothing
        Me.Vat2Value.cfg04_ColumnaMostrar = Nothing
        Me.Vat2Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat2Value.Location = New System.Drawing.Point(63, 68)
        Me.Vat2Value.Name = "Porcen2"
        Me.Vat2Value.Size = New System.Drawing.Size(66, 23)
        Me.Vat2Value.TabIndex = 117
        Me.Vat2Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vat2Value.UseMnemonic = False
        '
        'Vat2SearchButton
        '
        Me.Vat2SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.Vat2SearchButton.CausesValidation = False
        Me.Vat2SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat2SearchButton.Location = New System.Drawing.Point(135, 68)
        Me.Vat2SearchButton.Name = "BuscarIva2"
        Me.Vat2SearchButton.Size = New System.Drawing.Size(46, 23)
        Me.Vat2SearchButton.TabIndex = 118
        Me.Vat2SearchButton.TabStop = False
        Me.Vat2SearchButton.Tag = "1"
        Me.Vat2SearchButton.Text = ". . ."
        Me.Vat2SearchButton.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 23)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "2"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vat1Value
        '
        Me.Vat1Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Vat1Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Vat1Value.Cfg01_ControlEnlace = Nothing
        Me.Vat1Value.cfg02_TablaLectura = Nothing
        Me.Vat1Value.cfg03_ColumnaLectura = Nothing
        Me.Vat1Value.cfg04_ColumnaMostrar = Nothing
        Me.Vat1Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat1Value.Location = New System.Drawing.Point(63, 40)
        Me.Vat1Value.Name = "Porcen1"
        Me.Vat1Value.Size = New System.Drawing.Size(66, 23)
        Me.Vat1Value.TabIndex = 114
        Me.Vat1Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vat1Value.UseMnemonic = False
        '
        'Vat1SearchButton
        '
        Me.Vat1SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.Vat1SearchButton.CausesValidation = False
        Me.Vat1SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat1SearchButton.Location = New System.Drawing.Point(135, 40)
        Me.Vat1SearchButton.Name = "BuscarIva1"
        Me.Vat1SearchButton.Size = New System.Drawing.Size(46, 23)
        Me.Vat1SearchButton.TabIndex = 115
        Me.Vat1SearchButton.TabStop = False
        Me.Vat1SearchButton.Tag = "1"
        Me.Vat1SearchButton.Text = ". . ."
        Me.Vat1SearchButton.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(20, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 23)
        Me.Label7.TabIndex = 113
        Me.Label7.Text = "1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vat0Value
        '
        Me.Vat0Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Vat0Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Vat0Value.Cfg01_ControlEnlace = Nothing
        Me.Vat0Value.cfg02_TablaLectura = Nothing
        Me.Vat0Value.cfg03_ColumnaLectura = Nothing
        Me.Vat0Value.cfg04_ColumnaMostrar = Nothing
        Me.Vat0Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat0Value.Location = New System.Drawing.Point(63, 12)
        Me.Vat0Value.Name = "Porcen0"
        Me.Vat0Value.Size = New System.Drawing.Size(66, 23)
        Me.Vat0Value.TabIndex = 111
        Me.Vat0Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vat0Value.UseMnemonic = False
        '
        'Vat0SearchButton
        '
        Me.Vat0SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.Vat0SearchButton.CausesValidation = False
        Me.Vat0SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat0SearchButton.Location = New System.Drawing.Point(135, 12)
        Me.Vat0SearchButton.Name = "BuscarIva0"
        Me.Vat0SearchButton.Size = New System.Drawing.Size(46, 23)
        Me.Vat0SearchButton.TabIndex = 112
        Me.Vat0SearchButton.TabStop = False
        Me.Vat0SearchButton.Tag = "1"
        Me.Vat0SearchButton.Text = ". . ."
        Me.Vat0SearchButton.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 23)
        Me.Label6.TabIndex = 110
        Me.Label6.Text = "0"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PriceTypeSearchButton
        '
        Me.PriceTypeSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.PriceTypeSearchButton.CausesValidation = False
        Me.PriceTypeSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceTypeSearchButton.Location = New System.Drawing.Point(526, 245)
        Me.PriceTypeSearchButton.Name = "BuscarTipoPrecio"
        Me.PriceTypeSearchButton.Size = New System.Drawing.Size(46, 23)
        Me.PriceTypeSearchButton.TabIndex = 109
        Me.PriceTypeSearchButton.TabStop = False
        Me.PriceTypeSearchButton.Tag = "1"
        Me.PriceTypeSearchButton.Text = ". . ."
        Me.PriceTypeSearchButton.UseVisualStyleBackColor = True
        '
        'EndArticleDescription
        '
        Me.EndArticleDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndArticleDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndArticleDescription.Cfg01_ControlEnlace = Nothing
        Me.EndArticleDescription.cfg02_TablaLectura = Nothing
        Me.EndArticleDescription.cfg03_ColumnaLectura = Nothing
        Me.EndArticleDescription.cfg04_ColumnaMostrar = Nothing
        Me.EndArticleDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndArticleDescription.Location = New System.Drawing.Point(318, 130)
        Me.EndArticleDescription.Name = "DescArtFin"
        Me.EndArticleDescription.Size = New System.Drawing.Size(363, 23)
        Me.EndArticleDescription.TabIndex = 106
        Me.EndArticleDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EndArticleDescription.UseMnemonic = False
        '
        'StartArticleDescription
        '
        Me.StartArticleDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartArticleDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartArticleDescription.Cfg01_ControlEnlace = Nothing
        Me.StartArticleDescription.cfg02_TablaLectura = Nothing
        Me.StartArticleDescription.cfg03_ColumnaLectura = Nothing
        Me.StartArticleDescription.cfg04_ColumnaMostrar = Nothing
        Me.StartArticleDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartArticleDescription.Location = New System.Drawing.Point(318, 97)
        Me.StartArticleDescription.Name = "DescArtIni"
        Me.StartArticleDescription.Size = New System.Drawing.Size(363, 23)
        Me.StartArticleDescription.TabIndex = 105
        Me.StartArticleDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StartArticleDescription.UseMnemonic = False
        '
        'TipoPrecio
        '
        Me.TipoPrecio.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TipoPrecio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TipoPrecio.Cfg01_ControlEnlace = Nothing
        Me.TipoPrecio.cfg02_TablaLectura = Nothing
        Me.TipoPrecio.cfg03_ColumnaLectura = Nothing
        Me.TipoPrecio.cfg04_ColumnaMostrar = Nothing
        Me.TipoPrecio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoPrecio.Location = New System.Drawing.Point(454, 245)
        Me.TipoPrecio.Name = "TipoPrecio"
        Me.TipoPrecio.Size = New System.Drawing.Size(66, 23)
        Me.TipoPrecio.TabIndex = 108
        Me.TipoPrecio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TipoPrecio.UseMnemonic = False
        '
        'EndDepartmentDescription
        '
        Me.EndDepartmentDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDepartmentDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDepartmentDescription.Cfg01_ControlEnlace = Nothing
        Me.EndDepartmentDescription.cfg02_TablaLectura = Nothing
        Me.EndDepartmentDescription.cfg03_ColumnaLectura = Nothing
        Me.EndDepartmentDescription.cfg04_ColumnaMostrar = Nothing
        Me.EndDepartmentDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDepartmentDescription.Location = New System.Drawing.Point(266, 41)
        Me.EndDepartmentDescription.Name = "DescDepFin"
        Me.EndDepartmentDescription.Size = New System.Drawing.Size(415, 23)
        Me.EndDepartmentDescription.TabIndex = 104
        Me.EndDepartmentDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EndDepartmentDescription.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(318, 245)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 23)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "Tipo de Precio"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDepartmentDescription
        '
        Me.StartDepartmentDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDepartmentDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDepartmentDescription.Cfg01_ControlEnlace = Nothing
        Me.StartDepartmentDescription.cfg02_TablaLectura = Nothing
        Me.StartDepartmentDescription.cfg03_ColumnaLectura = Nothing
        Me.StartDepartmentDescription.cfg04_ColumnaMostrar = Nothing
        Me.StartDepartmentDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDepartmentDescription.Location = New System.Drawing.Point(266, 7)
        Me.StartDepartmentDescription.Name = "DescDepIni"
        Me.StartDepartmentDescription.Size = New System.Drawing.Size(415, 23)
        Me.StartDepartmentDescription.TabIndex = 103
        Me.StartDepartmentDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StartDepartmentDescription.UseMnemonic = False
        '
        'ExportPathSearchButton
        '
        Me.ExportPathSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportPathSearchButton.CausesValidation = False
        Me.ExportPathSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportPathSearchButton.Location = New System.Drawing.Point(635, 178)
        Me.ExportPathSearchButton.Name = "BuscarRuta"
        Me.ExportPathSearchButton.Size = New System.Drawing.Size(46, 23)
        Me.ExportPathSearchButton.TabIndex = 102
        Me.ExportPathSearchButton.TabStop = False
        Me.ExportPathSearchButton.Tag = "1"
        Me.ExportPathSearchButton.Text = ". . ."
        Me.ExportPathSearchButton.UseVisualStyleBackColor = True
        '
        'EndArticleSearchButton
        '
        Me.EndArticleSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndArticleSearchButton.CausesValidation = False
        Me.EndArticleSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndArticleSearchButton.Location = New System.Drawing.Point(266, 130)
        Me.EndArticleSearchButton.Name = "BuscarArtFin"
        Me.EndArticleSearchButton.Size = New System.Drawing.Size(46, 23)
        Me.EndArticleSearchButton.TabIndex = 101
        Me.EndArticleSearchButton.TabStop = False
        Me.EndArticleSearchButton.Tag = "1"
        Me.EndArticleSearchButton.Text = ". . ."
        Me.EndArticleSearchButton.UseVisualStyleBackColor = True
        '
        'EndDepartmentSearchButton
        '
        Me.EndDepartmentSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDepartmentSearchButton.CausesValidation = False
        Me.EndDepartmentSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDepartmentSearchButton.Location = New System.Drawing.Point(214, 41)
        Me.EndDepartmentSearchButton.Name = "BuscarDepFin"
        Me.EndDepartmentSearchButton.Size = New System.Drawing.Size(46, 23)
        Me.EndDepartmentSearchButton.TabIndex = 100
        Me.EndDepartmentSearchButton.TabStop = False
        Me.EndDepartmentSearchButton.Tag = "1"
        Me.EndDepartmentSearchButton.Text = ". . ."
        Me.EndDepartmentSearchButton.UseVisualStyleBackColor = True
        '
        'StartArticleSearchButton
        '
        Me.StartArticleSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.StartArticleSearchButton.CausesValidation = False
        Me.StartArticleSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartArticleSearchButton.Location = New System.Drawing.Point(266, 97)
        Me.StartArticleSearchButton.Name = "BuscarArtIni"
        Me.StartArticleSearchButton.Size = New System.Drawing.Size(46, 23)
        Me.StartArticleSearchButton.TabIndex = 99
        Me.StartArticleSearchButton.TabStop = False
        Me.StartArticleSearchButton.Tag = "1"
        Me.StartArticleSearchButton.Text = ". . ."
        Me.StartArticleSearchButton.UseVisualStyleBackColor = True
        '
        'StartDepartmentSearchButton
        '
        Me.StartDepartmentSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDepartmentSearchButton.CausesValidation = False
        Me.StartDepartmentSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDepartmentSearchButton.Location = New System.Drawing.Point(214, 7)
        Me.StartDepartmentSearchButton.Name = "BuscarDepIni"
        Me.StartDepartmentSearchButton.Size = New System.Drawing.Size(46, 23)
        Me.StartDepartmentSearchButton.TabIndex = 98
        Me.StartDepartmentSearchButton.TabStop = False
        Me.StartDepartmentSearchButton.Tag = "1"
        Me.StartDepartmentSearchButton.Text = ". . ."
        Me.StartDepartmentSearchButton.UseVisualStyleBackColor = True
        '
        'StartArticleValue
        '
        Me.StartArticleValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartArticleValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartArticleValue.Cfg01_ControlEnlace = Nothing
        Me.StartArticleValue.cfg02_TablaLectura = Nothing
        Me.StartArticleValue.cfg03_ColumnaLectura = Nothing
        Me.StartArticleValue.cfg04_ColumnaMostrar = Nothing
        Me.StartArticleValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartArticleValue.Location = New System.Drawing.Point(142, 97)
        Me.StartArticleValue.Name = "ArtIni"
        Me.StartArticleValue.Size = New System.Drawing.Size(118, 23)
        Me.StartArticleValue.TabIndex = 97
        Me.StartArticleValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StartArticleValue.UseMnemonic = False
        '
        'EndArticleValue
        '
        Me.EndArticleValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndArticleValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndArticleValue.Cfg01_ControlEnlace = Nothing
        Me.EndArticleValue.cfg02_TablaLectura = Nothing
        Me.EndArticleValue.cfg03_ColumnaLectura = Nothing
        Me.EndArticleValue.cfg04_ColumnaMostrar = Nothing
        Me.EndArticleValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndArticleValue.Location = New System.Drawing.Point(142, 130)
        Me.EndArticleValue.Name = "ArtFin"
        Me.EndArticleValue.Size = New System.Drawing.Size(118, 23)
        Me.EndArticleValue.TabIndex = 96
        Me.EndArticleValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EndArticleValue.UseMnemonic = False
        '
        'EndDepartmentValue
        '
        Me.EndDepartmentValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDepartmentValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDepartmentValue.Cfg01_ControlEnlace = Nothing
        Me.EndDepartmentValue.cfg02_TablaLectura = Nothing
        Me.EndDepartmentValue.cfg03_ColumnaLectura = Nothing
        Me.EndDepartmentValue.cfg04_ColumnaMostrar = Nothing
        Me.EndDepartmentValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDepartmentValue.Location = New System.Drawing.Point(142, 41)
        Me.EndDepartmentValue.Name = "DepFin"
        Me.EndDepartmentValue.Size = New System.Drawing.Size(66, 23)
        Me.EndDepartmentValue.TabIndex = 95
        Me.EndDepartmentValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EndDepartmentValue.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 23)
        Me.Label4.TabIndex = 94
        Me.Label4.Text = "Departamento Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExportPathValue
        '
        Me.ExportPathValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExportPathValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExportPathValue.Cfg01_ControlEnlace = Nothing
        Me.ExportPathValue.cfg02_TablaLectura = Nothing
        Me.ExportPathValue.cfg03_ColumnaLectura = Nothing
        Me.ExportPathValue.cfg04_ColumnaMostrar = Nothing
        Me.ExportPathValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportPathValue.Location = New System.Drawing.Point(142, 178)
        Me.ExportPathValue.Name = "RutaFichero"
        Me.ExportPathValue.Size = New System.Drawing.Size(487, 23)
        Me.ExportPathValue.TabIndex = 93
        Me.ExportPathValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExportPathValue.UseMnemonic = False
        '
        'StartDepartmentValue
        '
        Me.StartDepartmentValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDepartmentValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDepartmentValue.Cfg01_ControlEnlace = Nothing
        Me.StartDepartmentValue.cfg02_TablaLectura = Nothing
        Me.StartDepartmentValue.cfg03_ColumnaLectura = Nothing
        Me.StartDepartmentValue.cfg04_ColumnaMostrar = Nothing
        Me.StartDepartmentValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDepartmentValue.Location = New System.Drawing.Point(142, 7)
        Me.StartDepartmentValue.Name = "DepIni"
        Me.StartDepartmentValue.Size = New System.Drawing.Size(66, 23)
        Me.StartDepartmentValue.TabIndex = 92
        Me.StartDepartmentValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StartDepartmentValue.UseMnemonic = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Calculator)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.StartArticleLabel)
        Me.Panel2.Controls.Add(Me.PriceTypeSearchButton)
        Me.Panel2.Controls.Add(Me.EndArticleLabel)
        Me.Panel2.Controls.Add(Me.EndArticleDescription)
        Me.Panel2.Controls.Add(Me.StartDepartmentValue)
        Me.Panel2.Controls.Add(Me.StartArticleDescription)
        Me.Panel2.Controls.Add(Me.ExportPathValue)
        Me.Panel2.Controls.Add(Me.TipoPrecio)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.EndDepartmentDescription)
        Me.Panel2.Controls.Add(Me.EndDepartmentValue)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.EndArticleValue)
        Me.Panel2.Controls.Add(Me.StartDepartmentDescription)
        Me.Panel2.Controls.Add(Me.StartArticleValue)
        Me.Panel2.Controls.Add(Me.ExportPathSearchButton)
        Me.Panel2.Controls.Add(Me.StartDepartmentSearchButton)
        Me.Panel2.Controls.Add(Me.EndArticleSearchButton)
        Me.Panel2.Controls.Add(Me.StartArticleSearchButton)
        Me.Panel2.Controls.Add(Me.EndDepartmentSearchButton)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(969, 415)
        Me.Panel2.TabIndex = 91
        '
        'ArticleExportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(975, 531)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormExportArtBalEpelsa"
        Me.ShowInTaskbar = False
        Me.Text = "EXPORTACIÓN DE ARTÍCULOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents StatusLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StartArticleLabel As System.Windows.Forms.Label
    Friend WithEvents EndArticleLabel As System.Windows.Forms.Label
    Friend WithEvents StartDepartmentValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ExportPathValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EndDepartmentValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StartDepartmentSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartArticleValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EndArticleValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ExportPathSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndArticleSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDepartmentSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartArticleSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExportFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents EndArticleDescription As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents StartArticleDescription As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EndDepartmentDescription As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents StartDepartmentDescription As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PriceTypeSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TipoPrecio As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Vat3Value As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Vat3SearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Vat2Value As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Vat2SearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Vat1Value As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Vat1SearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Vat0Value As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Vat0SearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Vat4Value As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Vat4SearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents Vat0ClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Vat4ClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Vat3ClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Vat2ClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Vat1ClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
