<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JalterixConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GiftPlu10MtoButton = New CapaUtil.TellaNoBotonMto()
        Me.GiftPlu10MtoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.GiftPlu9MtoButton = New CapaUtil.TellaNoBotonMto()
        Me.GiftPlu9MtoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.GiftPlu8MtoButton = New CapaUtil.TellaNoBotonMto()
        Me.GiftPlu8MtoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.GiftPlu7MtoButton = New CapaUtil.TellaNoBotonMto()
        Me.GiftPlu7MtoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.GiftPlu6MtoButton = New CapaUtil.TellaNoBotonMto()
        Me.GiftPlu6MtoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.GiftPlu5MtoButton = New CapaUtil.TellaNoBotonMto()
        Me.GiftPlu5MtoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.GiftPlu4MtoButton = New CapaUtil.TellaNoBotonMto()
        Me.GiftPlu4MtoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.GiftPlu3MtoButton = New CapaUtil.TellaNoBotonMto()
        Me.GiftPlu3MtoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.GiftPlu2MtoButton = New CapaUtil.TellaNoBotonMto()
        Me.GiftPlu2MtoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.GiftPlu1MtoButton = New CapaUtil.TellaNoBotonMto()
        Me.GiftPlu1MtoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.GiftPlu10SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GiftPlu9SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GiftPlu8SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GiftPlu7SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GiftPlu6SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GiftPlu5SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GiftPlu4SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GiftPlu3SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GiftPlu2SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GiftPlu10Label = New System.Windows.Forms.Label()
        Me.GiftPlu9Label = New System.Windows.Forms.Label()
        Me.GiftPlu8Label = New System.Windows.Forms.Label()
        Me.GiftPlu7Label = New System.Windows.Forms.Label()
        Me.GiftPlu6Label = New System.Windows.Forms.Label()
        Me.GiftPlu5Label = New System.Windows.Forms.Label()
        Me.GiftPlu4Label = New System.Windows.Forms.Label()
        Me.GiftPlu3Label = New System.Windows.Forms.Label()
        Me.GiftPlu2Label = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PluRegalo10 = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsJalterix = New CapaDatos.DsJalterix()
        Me.PluRegalo9 = New CapaUtil.TellaNoEditorNumerico()
        Me.PluRegalo8 = New CapaUtil.TellaNoEditorNumerico()
        Me.PluRegalo7 = New CapaUtil.TellaNoEditorNumerico()
        Me.PluRegalo6 = New CapaUtil.TellaNoEditorNumerico()
        Me.PluRegalo5 = New CapaUtil.TellaNoEditorNumerico()
        Me.PluRegalo4 = New CapaUtil.TellaNoEditorNumerico()
        Me.PluRegalo3 = New CapaUtil.TellaNoEditorNumerico()
        Me.PluRegalo2 = New CapaUtil.TellaNoEditorNumerico()
        Me.PluRegalo1 = New CapaUtil.TellaNoEditorNumerico()
        Me.IdEstablecimiento = New CapaUtil.TellaNoEditorTexto()
        Me.ActivarJalterix = New CapaUtil.TellaNoEditorCheck()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.GiftPlu1SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GiftPlu1Label = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PluRegalo10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsJalterix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PluRegalo9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PluRegalo8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PluRegalo7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PluRegalo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PluRegalo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PluRegalo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PluRegalo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PluRegalo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PluRegalo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdEstablecimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 556)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(746, 463)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.GiftPlu10MtoButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu10MtoLabel)
        Me.GroupBox2.Controls.Add(Me.GiftPlu9MtoButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu9MtoLabel)
        Me.GroupBox2.Controls.Add(Me.GiftPlu8MtoButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu8MtoLabel)
        Me.GroupBox2.Controls.Add(Me.GiftPlu7MtoButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu7MtoLabel)
        Me.GroupBox2.Controls.Add(Me.GiftPlu6MtoButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu6MtoLabel)
        Me.GroupBox2.Controls.Add(Me.GiftPlu5MtoButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu5MtoLabel)
        Me.GroupBox2.Controls.Add(Me.GiftPlu4MtoButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu4MtoLabel)
        Me.GroupBox2.Controls.Add(Me.GiftPlu3MtoButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu3MtoLabel)
        Me.GroupBox2.Controls.Add(Me.GiftPlu2MtoButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu2MtoLabel)
        Me.GroupBox2.Controls.Add(Me.GiftPlu1MtoButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu1MtoLabel)
        Me.GroupBox2.Controls.Add(Me.GiftPlu10SearchButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu9SearchButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu8SearchButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu7SearchButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu6SearchButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu5SearchButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu4SearchButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu3SearchButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu2SearchButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu10Label)
        Me.GroupBox2.Controls.Add(Me.GiftPlu9Label)
        Me.GroupBox2.Controls.Add(Me.GiftPlu8Label)
        Me.GroupBox2.Controls.Add(Me.GiftPlu7Label)
        Me.GroupBox2.Controls.Add(Me.GiftPlu6Label)
        Me.GroupBox2.Controls.Add(Me.GiftPlu5Label)
        Me.GroupBox2.Controls.Add(Me.GiftPlu4Label)
        Me.GroupBox2.Controls.Add(Me.GiftPlu3Label)
        Me.GroupBox2.Controls.Add(Me.GiftPlu2Label)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.PluRegalo10)
        Me.GroupBox2.Controls.Add(Me.PluRegalo9)
        Me.GroupBox2.Controls.Add(Me.PluRegalo8)
        Me.GroupBox2.Controls.Add(Me.PluRegalo7)
        Me.GroupBox2.Controls.Add(Me.PluRegalo6)
        Me.GroupBox2.Controls.Add(Me.PluRegalo5)
        Me.GroupBox2.Controls.Add(Me.PluRegalo4)
        Me.GroupBox2.Controls.Add(Me.PluRegalo3)
        Me.GroupBox2.Controls.Add(Me.PluRegalo2)
        Me.GroupBox2.Controls.Add(Me.PluRegalo1)
        Me.GroupBox2.Controls.Add(Me.IdEstablecimiento)
        Me.GroupBox2.Controls.Add(Me.ActivarJalterix)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.GiftPlu1SearchButton)
        Me.GroupBox2.Controls.Add(Me.GiftPlu1Label)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 22)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(710, 418)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'GiftPlu10MtoButton
        '
        Me.GiftPlu10MtoButton.CausesValidation = False
        Me.GiftPlu10MtoButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu10MtoButton.Cfg02_FormMto = Nothing
        Me.GiftPlu10MtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu10MtoButton.Location = New System.Drawing.Point(312, 367)
        Me.GiftPlu10MtoButton.Name = "MtoPluRegalo10"
        Me.GiftPlu10MtoButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu10MtoButton.TabIndex = 456
        Me.GiftPlu10MtoButton.TabStop = False
        Me.GiftPlu10MtoButton.Text = ">>"
        Me.GiftPlu10MtoButton.UseVisualStyleBackColor = True
        '
        'GiftPlu10MtoLabel
        '
        Me.GiftPlu10MtoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GiftPlu10MtoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GiftPlu10MtoLabel.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu10MtoLabel.cfg02_TablaLectura = Nothing
        Me.GiftPlu10MtoLabel.cfg03_ColumnaLectura = Nothing
        Me.GiftPlu10MtoLabel.cfg04_ColumnaMostrar = Nothing
        Me.GiftPlu10MtoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu10MtoLabel.Location = New System.Drawing.Point(353, 367)
        Me.GiftPlu10MtoLabel.Name = "LblPluRegalo10"
        Me.GiftPlu10MtoLabel.Size = New System.Drawing.Size(337, 20)
        Me.GiftPlu10MtoLabel.TabIndex = 455
        Me.GiftPlu10MtoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GiftPlu10MtoLabel.UseMnemonic = False
        '
        'GiftPlu9MtoButton
        '
        Me.GiftPlu9MtoButton.CausesValidation = False
        Me.GiftPlu9MtoButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu9MtoButton.Cfg02_FormMto = Nothing
        Me.GiftPlu9MtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu9MtoButton.Location = New System.Drawing.Point(312, 340)
        Me.GiftPlu9MtoButton.Name = "MtoPluRegalo9"
        Me.GiftPlu9MtoButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu9MtoButton.TabIndex = 454
        Me.GiftPlu9MtoButton.TabStop = False
        Me.GiftPlu9MtoButton.Text = ">>"
        Me.GiftPlu9MtoButton.UseVisualStyleBackColor = True
        '
        'GiftPlu9MtoLabel
        '
        Me.GiftPlu9MtoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GiftPlu9MtoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GiftPlu9MtoLabel.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu9MtoLabel.cfg02_TablaLectura = Nothing
        Me.GiftPlu9MtoLabel.cfg03_ColumnaLectura = Nothing
        Me.GiftPlu9MtoLabel.cfg04_ColumnaMostrar = Nothing
        Me.GiftPlu9MtoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu9MtoLabel.Location = New System.Drawing.Point(353, 340)
        Me.GiftPlu9MtoLabel.Name = "LblPluRegalo9"
        Me.GiftPlu9MtoLabel.Size = New System.Drawing.Size(337, 20)
        Me.GiftPlu9MtoLabel.TabIndex = 453
        Me.GiftPlu9MtoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GiftPlu9MtoLabel.UseMnemonic = False
        '
        'GiftPlu8MtoButton
        '
        Me.GiftPlu8MtoButton.CausesValidation = False
        Me.GiftPlu8MtoButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu8MtoButton.Cfg02_FormMto = Nothing
        Me.GiftPlu8MtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu8MtoButton.Location = New System.Drawing.Point(312, 313)
        Me.GiftPlu8MtoButton.Name = "MtoPluRegalo8"
        Me.GiftPlu8MtoButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu8MtoButton.TabIndex = 452
        Me.GiftPlu8MtoButton.TabStop = False
        Me.GiftPlu8MtoButton.Text = ">>"
        Me.GiftPlu8MtoButton.UseVisualStyleBackColor = True
        '
        'GiftPlu8MtoLabel
        '
        Me.GiftPlu8MtoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GiftPlu8MtoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GiftPlu8MtoLabel.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu8MtoLabel.cfg02_TablaLectura = Nothing
        Me.GiftPlu8MtoLabel.cfg03_ColumnaLectura = Nothing
        Me.GiftPlu8MtoLabel.cfg04_ColumnaMostrar = Nothing
        Me.GiftPlu8MtoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu8MtoLabel.Location = New System.Drawing.Point(353, 313)
        Me.GiftPlu8MtoLabel.Name = "LblPluRegalo8"
        Me.GiftPlu8MtoLabel.Size = New System.Drawing.Size(337, 20)
        Me.GiftPlu8MtoLabel.TabIndex = 451
        Me.GiftPlu8MtoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GiftPlu8MtoLabel.UseMnemonic = False
        '
        'GiftPlu7MtoButton
        '
        Me.GiftPlu7MtoButton.CausesValidation = False
        Me.GiftPlu7MtoButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu7MtoButton.Cfg02_FormMto = Nothing
        Me.GiftPlu7MtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu7MtoButton.Location = New System.Drawing.Point(312, 286)
        Me.GiftPlu7MtoButton.Name = "MtoPluRegalo7"
        Me.GiftPlu7MtoButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu7MtoButton.TabIndex = 450
        Me.GiftPlu7MtoButton.TabStop = False
        Me.GiftPlu7MtoButton.Text = ">>"
        Me.GiftPlu7MtoButton.UseVisualStyleBackColor = True
        '
        'GiftPlu7MtoLabel
        '
        Me.GiftPlu7MtoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GiftPlu7MtoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GiftPlu7MtoLabel.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu7MtoLabel.cfg02_TablaLectura = Nothing
        Me.GiftPlu7MtoLabel.cfg03_ColumnaLectura = Nothing
        Me.GiftPlu7MtoLabel.cfg04_ColumnaMostrar = Nothing
        Me.GiftPlu7MtoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu7MtoLabel.Location = New System.Drawing.Point(353, 286)
        Me.GiftPlu7MtoLabel.Name = "LblPluRegalo7"
        Me.GiftPlu7MtoLabel.Size = New System.Drawing.Size(337, 20)
        Me.GiftPlu7MtoLabel.TabIndex = 449
        Me.GiftPlu7MtoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GiftPlu7MtoLabel.UseMnemonic = False
        '
        'GiftPlu6MtoButton
        '
        Me.GiftPlu6MtoButton.CausesValidation = False
        Me.GiftPlu6MtoButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu6MtoButton.Cfg02_FormMto = Nothing
        Me.GiftPlu6MtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu6MtoButton.Location = New System.Drawing.Point(312, 259)
        Me.GiftPlu6MtoButton.Name = "MtoPluRegalo6"
        Me.GiftPlu6MtoButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu6MtoButton.TabIndex = 448
        Me.GiftPlu6MtoButton.TabStop = False
        Me.GiftPlu6MtoButton.Text = ">>"
        Me.GiftPlu6MtoButton.UseVisualStyleBackColor = True
        '
        'GiftPlu6MtoLabel
        '
        Me.GiftPlu6MtoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GiftPlu6MtoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GiftPlu6MtoLabel.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu6MtoLabel.cfg02_TablaLectura = Nothing
        Me.GiftPlu6MtoLabel.cfg03_ColumnaLectura = Nothing
        Me.GiftPlu6MtoLabel.cfg04_ColumnaMostrar = Nothing
        Me.GiftPlu6MtoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu6MtoLabel.Location = New System.Drawing.Point(353, 259)
        Me.GiftPlu6MtoLabel.Name = "LblPluRegalo6"
        Me.GiftPlu6MtoLabel.Size = New System.Drawing.Size(337, 20)
        Me.GiftPlu6MtoLabel.TabIndex = 447
        Me.GiftPlu6MtoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GiftPlu6MtoLabel.UseMnemonic = False
        '
        'GiftPlu5MtoButton
        '
        Me.GiftPlu5MtoButton.CausesValidation = False
        Me.GiftPlu5MtoButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu5MtoButton.Cfg02_FormMto = Nothing
        Me.GiftPlu5MtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu5MtoButton.Location = New System.Drawing.Point(312, 232)
        Me.GiftPlu5MtoButton.Name = "MtoPluRegalo5"
        Me.GiftPlu5MtoButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu5MtoButton.TabIndex = 446
        Me.GiftPlu5MtoButton.TabStop = False
        Me.GiftPlu5MtoButton.Text = ">>"
        Me.GiftPlu5MtoButton.UseVisualStyleBackColor = True
        '
        'GiftPlu5MtoLabel
        '
        Me.GiftPlu5MtoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GiftPlu5MtoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GiftPlu5MtoLabel.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu5MtoLabel.cfg02_TablaLectura = Nothing
        Me.GiftPlu5MtoLabel.cfg03_ColumnaLectura = Nothing
        Me.GiftPlu5MtoLabel.cfg04_ColumnaMostrar = Nothing
        Me.GiftPlu5MtoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu5MtoLabel.Location = New System.Drawing.Point(353, 232)
        Me.GiftPlu5MtoLabel.Name = "LblPluRegalo5"
        Me.GiftPlu5MtoLabel.Size = New System.Drawing.Size(337, 20)
        Me.GiftPlu5MtoLabel.TabIndex = 445
        Me.GiftPlu5MtoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GiftPlu5MtoLabel.UseMnemonic = False
        '
        'GiftPlu4MtoButton
        '
        Me.GiftPlu4MtoButton.CausesValidation = False
        Me.GiftPlu4MtoButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu4MtoButton.Cfg02_FormMto = Nothing
        Me.GiftPlu4MtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu4MtoButton.Location = New System.Drawing.Point(312, 205)
        Me.GiftPlu4MtoButton.Name = "MtoPluRegalo4"
        Me.GiftPlu4MtoButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu4MtoButton.TabIndex = 444
        Me.GiftPlu4MtoButton.TabStop = False
        Me.GiftPlu4MtoButton.Text = ">>"
        Me.GiftPlu4MtoButton.UseVisualStyleBackColor = True
        '
        'GiftPlu4MtoLabel
        '
        Me.GiftPlu4MtoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GiftPlu4MtoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GiftPlu4MtoLabel.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu4MtoLabel.cfg02_TablaLectura = Nothing
        Me.GiftPlu4MtoLabel.cfg03_ColumnaLectura = Nothing
        Me.GiftPlu4MtoLabel.cfg04_ColumnaMostrar = Nothing
        Me.GiftPlu4MtoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu4MtoLabel.Location = New System.Drawing.Point(353, 205)
        Me.GiftPlu4MtoLabel.Name = "LblPluRegalo4"
        Me.GiftPlu4MtoLabel.Size = New System.Drawing.Size(337, 20)
        Me.GiftPlu4MtoLabel.TabIndex = 443
        Me.GiftPlu4MtoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GiftPlu4MtoLabel.UseMnemonic = False
        '
        'GiftPlu3MtoButton
        '
        Me.GiftPlu3MtoButton.CausesValidation = False
        Me.GiftPlu3MtoButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu3MtoButton.Cfg02_FormMto = Nothing
        Me.GiftPlu3MtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu3MtoButton.Location = New System.Drawing.Point(312, 178)
        Me.GiftPlu3MtoButton.Name = "MtoPluRegalo3"
        Me.GiftPlu3MtoButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu3MtoButton.TabIndex = 442
        Me.GiftPlu3MtoButton.TabStop = False
        Me.GiftPlu3MtoButton.Text = ">>"
        Me.GiftPlu3MtoButton.UseVisualStyleBackColor = True
        '
        'GiftPlu3MtoLabel
        '
        Me.GiftPlu3MtoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GiftPlu3MtoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GiftPlu3MtoLabel.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu3MtoLabel.cfg02_TablaLectura = Nothing
        Me.GiftPlu3MtoLabel.cfg03_ColumnaLectura = Nothing
        Me.GiftPlu3MtoLabel.cfg04_ColumnaMostrar = Nothing
        Me.GiftPlu3MtoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu3MtoLabel.Location = New System.Drawing.Point(353, 178)
        Me.GiftPlu3MtoLabel.Name = "LblPluRegalo3"
        Me.GiftPlu3MtoLabel.Size = New System.Drawing.Size(337, 20)
        Me.GiftPlu3MtoLabel.TabIndex = 441
        Me.GiftPlu3MtoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GiftPlu3MtoLabel.UseMnemonic = False
        '
        'GiftPlu2MtoButton
        '
        Me.GiftPlu2MtoButton.CausesValidation = False
        Me.GiftPlu2MtoButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu2MtoButton.Cfg02_FormMto = Nothing
        Me.GiftPlu2MtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu2MtoButton.Location = New System.Drawing.Point(312, 150)
        Me.GiftPlu2MtoButton.Name = "MtoPluRegalo2"
        Me.GiftPlu2MtoButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu2MtoButton.TabIndex = 440
        Me.GiftPlu2MtoButton.TabStop = False
        Me.GiftPlu2MtoButton.Text = ">>"
        Me.GiftPlu2MtoButton.UseVisualStyleBackColor = True
        '
        'GiftPlu2MtoLabel
        '
        Me.GiftPlu2MtoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GiftPlu2MtoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GiftPlu2MtoLabel.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu2MtoLabel.cfg02_TablaLectura = Nothing
        Me.GiftPlu2MtoLabel.cfg03_ColumnaLectura = Nothing
        Me.GiftPlu2MtoLabel.cfg04_ColumnaMostrar = Nothing
        Me.GiftPlu2MtoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu2MtoLabel.Location = New System.Drawing.Point(353, 150)
        Me.GiftPlu2MtoLabel.Name = "LblPluRegalo2"
        Me.GiftPlu2MtoLabel.Size = New System.Drawing.Size(337, 20)
        Me.GiftPlu2MtoLabel.TabIndex = 439
        Me.GiftPlu2MtoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GiftPlu2MtoLabel.UseMnemonic = False
        '
        'GiftPlu1MtoButton
        '
        Me.GiftPlu1MtoButton.CausesValidation = False
        Me.GiftPlu1MtoButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu1MtoButton.Cfg02_FormMto = Nothing
        Me.GiftPlu1MtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu1MtoButton.Location = New System.Drawing.Point(312, 124)
        Me.GiftPlu1MtoButton.Name = "MtoPluRegalo1"
        Me.GiftPlu1MtoButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu1MtoButton.TabIndex = 438
        Me.GiftPlu1MtoButton.TabStop = False
        Me.GiftPlu1MtoButton.Text = ">>"
        Me.GiftPlu1MtoButton.UseVisualStyleBackColor = True
        '
        'GiftPlu1MtoLabel
        '
        Me.GiftPlu1MtoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GiftPlu1MtoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GiftPlu1MtoLabel.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu1MtoLabel.cfg02_TablaLectura = Nothing
        Me.GiftPlu1MtoLabel.cfg03_ColumnaLectura = Nothing
        Me.GiftPlu1MtoLabel.cfg04_ColumnaMostrar = Nothing
        Me.GiftPlu1MtoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu1MtoLabel.Location = New System.Drawing.Point(353, 124)
        Me.GiftPlu1MtoLabel.Name = "LblPluRegalo1"
        Me.GiftPlu1MtoLabel.Size = New System.Drawing.Size(337, 20)
        Me.GiftPlu1MtoLabel.TabIndex = 437
        Me.GiftPlu1MtoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GiftPlu1MtoLabel.UseMnemonic = False
        '
        'GiftPlu10SearchButton
        '
        Me.GiftPlu10SearchButton.CausesValidation = False
        Me.GiftPlu10SearchButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu10SearchButton.Cfg02_TablaSQL = Nothing
        Me.GiftPlu10SearchButton.Cfg03_ColumnasSQL = "*"
        Me.GiftPlu10SearchButton.Cfg04_WhereSQL = ""
        Me.GiftPlu10SearchButton.Cfg05_OrderBySQL = ""
        Me.GiftPlu10SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GiftPlu10SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu10SearchButton.Location = New System.Drawing.Point(271, 367)
        Me.GiftPlu10SearchButton.Name = "BtnPluRegalo10"
        Me.GiftPlu10SearchButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu10SearchButton.TabIndex = 111
        Me.GiftPlu10SearchButton.TabStop = False
        Me.GiftPlu10SearchButton.Text = "..."
        Me.GiftPlu10SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftPlu10SearchButton.UseVisualStyleBackColor = True
        '
        'GiftPlu9SearchButton
        '
        Me.GiftPlu9SearchButton.CausesValidation = False
        Me.GiftPlu9SearchButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu9SearchButton.Cfg02_TablaSQL = Nothing
        Me.GiftPlu9SearchButton.Cfg03_ColumnasSQL = "*"
        Me.GiftPlu9SearchButton.Cfg04_WhereSQL = ""
        Me.GiftPlu9SearchButton.Cfg05_OrderBySQL = ""
        Me.GiftPlu9SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GiftPlu9SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu9SearchButton.Location = New System.Drawing.Point(271, 340)
        Me.GiftPlu9SearchButton.Name = "BtnPluRegalo9"
        Me.GiftPlu9SearchButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu9SearchButton.TabIndex = 110
        Me.GiftPlu9SearchButton.TabStop = False
        Me.GiftPlu9SearchButton.Text = "..."
        Me.GiftPlu9SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftPlu9SearchButton.UseVisualStyleBackColor = True
        '
        'GiftPlu8SearchButton
        '
        Me.GiftPlu8SearchButton.CausesValidation = False
        Me.GiftPlu8SearchButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu8SearchButton.Cfg02_TablaSQL = Nothing
        Me.GiftPlu8SearchButton.Cfg03_ColumnasSQL = "*"
        Me.GiftPlu8SearchButton.Cfg04_WhereSQL = ""
        Me.GiftPlu8SearchButton.Cfg05_OrderBySQL = ""
        Me.GiftPlu8SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GiftPlu8SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu8SearchButton.Location = New System.Drawing.Point(271, 313)
        Me.GiftPlu8SearchButton.Name = "BtnPluRegalo8"
        Me.GiftPlu8SearchButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu8SearchButton.TabIndex = 109
        Me.GiftPlu8SearchButton.TabStop = False
        Me.GiftPlu8SearchButton.Text = "..."
        Me.GiftPlu8SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftPlu8SearchButton.UseVisualStyleBackColor = True
        '
        'GiftPlu7SearchButton
        '
        Me.GiftPlu7SearchButton.CausesValidation = False
        Me.GiftPlu7SearchButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu7SearchButton.Cfg02_TablaSQL = Nothing
        Me.GiftPlu7SearchButton.Cfg03_ColumnasSQL = "*"
        Me.GiftPlu7SearchButton.Cfg04_WhereSQL = ""
        Me.GiftPlu7SearchButton.Cfg05_OrderBySQL = ""
        Me.GiftPlu7SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GiftPlu7SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu7SearchButton.Location = New System.Drawing.Point(271, 286)
        Me.GiftPlu7SearchButton.Name = "BtnPluRegalo7"
        Me.GiftPlu7SearchButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu7SearchButton.TabIndex = 108
        Me.GiftPlu7SearchButton.TabStop = False
        Me.GiftPlu7SearchButton.Text = "..."
        Me.GiftPlu7SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftPlu7SearchButton.UseVisualStyleBackColor = True
        '
        'GiftPlu6SearchButton
        '
        Me.GiftPlu6SearchButton.CausesValidation = False
        Me.GiftPlu6SearchButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu6SearchButton.Cfg02_TablaSQL = Nothing
        Me.GiftPlu6SearchButton.Cfg03_ColumnasSQL = "*"
        Me.GiftPlu6SearchButton.Cfg04_WhereSQL = ""
        Me.GiftPlu6SearchButton.Cfg05_OrderBySQL = ""
        Me.GiftPlu6SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GiftPlu6SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu6SearchButton.Location = New System.Drawing.Point(271, 259)
        Me.GiftPlu6SearchButton.Name = "BtnPluRegalo6"
        Me.GiftPlu6SearchButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu6SearchButton.TabIndex = 107
        Me.GiftPlu6SearchButton.TabStop = False
        Me.GiftPlu6SearchButton.Text = "..."
        Me.GiftPlu6SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftPlu6SearchButton.UseVisualStyleBackColor = True
        '
        'GiftPlu5SearchButton
        '
        Me.GiftPlu5SearchButton.CausesValidation = False
        Me.GiftPlu5SearchButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu5SearchButton.Cfg02_TablaSQL = Nothing
        Me.GiftPlu5SearchButton.Cfg03_ColumnasSQL = "*"
        Me.GiftPlu5SearchButton.Cfg04_WhereSQL = ""
        Me.GiftPlu5SearchButton.Cfg05_OrderBySQL = ""
        Me.GiftPlu5SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GiftPlu5SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu5SearchButton.Location = New System.Drawing.Point(271, 232)
        Me.GiftPlu5SearchButton.Name = "BtnPluRegalo5"
        Me.GiftPlu5SearchButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu5SearchButton.TabIndex = 106
        Me.GiftPlu5SearchButton.TabStop = False
        Me.GiftPlu5SearchButton.Text = "..."
        Me.GiftPlu5SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftPlu5SearchButton.UseVisualStyleBackColor = True
        '
        'GiftPlu4SearchButton
        '
        Me.GiftPlu4SearchButton.CausesValidation = False
        Me.GiftPlu4SearchButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu4SearchButton.Cfg02_TablaSQL = Nothing
        Me.GiftPlu4SearchButton.Cfg03_ColumnasSQL = "*"
        Me.GiftPlu4SearchButton.Cfg04_WhereSQL = ""
        Me.GiftPlu4SearchButton.Cfg05_OrderBySQL = ""
        Me.GiftPlu4SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GiftPlu4SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu4SearchButton.Location = New System.Drawing.Point(271, 205)
        Me.GiftPlu4SearchButton.Name = "BtnPluRegalo4"
        Me.GiftPlu4SearchButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu4SearchButton.TabIndex = 105
        Me.GiftPlu4SearchButton.TabStop = False
        Me.GiftPlu4SearchButton.Text = "..."
        Me.GiftPlu4SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftPlu4SearchButton.UseVisualStyleBackColor = True
        '
        'GiftPlu3SearchButton
        '
        Me.GiftPlu3SearchButton.CausesValidation = False
        Me.GiftPlu3SearchButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu3SearchButton.Cfg02_TablaSQL = Nothing
        Me.GiftPlu3SearchButton.Cfg03_ColumnasSQL = "*"
        Me.GiftPlu3SearchButton.Cfg04_WhereSQL = ""
        Me.GiftPlu3SearchButton.Cfg05_OrderBySQL = ""
        Me.GiftPlu3SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GiftPlu3SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu3SearchButton.Location = New System.Drawing.Point(271, 178)
        Me.GiftPlu3SearchButton.Name = "BtnPluRegalo3"
        Me.GiftPlu3SearchButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu3SearchButton.TabIndex = 104
        Me.GiftPlu3SearchButton.TabStop = False
        Me.GiftPlu3SearchButton.Text = "..."
        Me.GiftPlu3SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftPlu3SearchButton.UseVisualStyleBackColor = True
        '
        'GiftPlu2SearchButton
        '
        Me.GiftPlu2SearchButton.CausesValidation = False
        Me.GiftPlu2SearchButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu2SearchButton.Cfg02_TablaSQL = Nothing
        Me.GiftPlu2SearchButton.Cfg03_ColumnasSQL = "*"
        Me.GiftPlu2SearchButton.Cfg04_WhereSQL = ""
        Me.GiftPlu2SearchButton.Cfg05_OrderBySQL = ""
        Me.GiftPlu2SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GiftPlu2SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu2SearchButton.Location = New System.Drawing.Point(271, 150)
        Me.GiftPlu2SearchButton.Name = "BtnPluRegalo2"
        Me.GiftPlu2SearchButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu2SearchButton.TabIndex = 103
        Me.GiftPlu2SearchButton.TabStop = False
        Me.GiftPlu2SearchButton.Text = "..."
        Me.GiftPlu2SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftPlu2SearchButton.UseVisualStyleBackColor = True
        '
        'GiftPlu10Label
        '
        Me.GiftPlu10Label.AutoSize = True
        Me.GiftPlu10Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu10Label.Location = New System.Drawing.Point(23, 370)
        Me.GiftPlu10Label.Name = "LblPlu10"
        Me.GiftPlu10Label.Size = New System.Drawing.Size(82, 15)
        Me.GiftPlu10Label.TabIndex = 102
        Me.GiftPlu10Label.Text = "PLU Regalo 1"
        '
        'GiftPlu9Label
        '
        Me.GiftPlu9Label.AutoSize = True
        Me.GiftPlu9Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu9Label.Location = New System.Drawing.Point(23, 343)
        Me.GiftPlu9Label.Name = "LblPlu9"
        Me.GiftPlu9Label.Size = New System.Drawing.Size(82, 15)
        Me.GiftPlu9Label.TabIndex = 101
        Me.GiftPlu9Label.Text = "PLU Regalo 1"
        '
        'GiftPlu8Label
        '
        Me.GiftPlu8Label.AutoSize = True
        Me.GiftPlu8Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu8Label.Location = New System.Drawing.Point(23, 316)
        Me.GiftPlu8Label.Name = "LblPlu8"
        Me.GiftPlu8Label.Size = New System.Drawing.Size(82, 15)
        Me.GiftPlu8Label.TabIndex = 100
        Me.GiftPlu8Label.Text = "PLU Regalo 1"
        '
        'GiftPlu7Label
        '
        Me.GiftPlu7Label.AutoSize = True
        Me.GiftPlu7Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu7Label.Location = New System.Drawing.Point(23, 289)
        Me.GiftPlu7Label.Name = "LblPlu7"
        Me.GiftPlu7Label.Size = New System.Drawing.Size(82, 15)
        Me.GiftPlu7Label.TabIndex = 99
        Me.GiftPlu7Label.Text = "PLU Regalo 1"
        '
        'GiftPlu6Label
        '
        Me.GiftPlu6Label.AutoSize = True
        Me.GiftPlu6Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu6Label.Location = New System.Drawing.Point(23, 262)
        Me.GiftPlu6Label.Name = "LblPlu6"
        Me.GiftPlu6Label.Size = New System.Drawing.Size(82, 15)
        Me.GiftPlu6Label.TabIndex = 98
        Me.GiftPlu6Label.Text = "PLU Regalo 1"
        '
        'GiftPlu5Label
        '
        Me.GiftPlu5Label.AutoSize = True
        Me.GiftPlu5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu5Label.Location = New System.Drawing.Point(23, 235)
        Me.GiftPlu5Label.Name = "LblPlu5"
        Me.GiftPlu5Label.Size = New System.Drawing.Size(82, 15)
        Me.GiftPlu5Label.TabIndex = 97
        Me.GiftPlu5Label.Text = "PLU Regalo 1"
        '
        'GiftPlu4Label
        '
        Me.GiftPlu4Label.AutoSize = True
        Me.GiftPlu4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu4Label.Location = New System.Drawing.Point(23, 208)
        Me.GiftPlu4Label.Name = "LblPlu4"
        Me.GiftPlu4Label.Size = New System.Drawing.Size(82, 15)
        Me.GiftPlu4Label.TabIndex = 96
        Me.GiftPlu4Label.Text = "PLU Regalo 1"
        '
        'GiftPlu3Label
        '
        Me.GiftPlu3Label.AutoSize = True
        Me.GiftPlu3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu3Label.Location = New System.Drawing.Point(23, 181)
        Me.GiftPlu3Label.Name = "LblPlu3"
        Me.GiftPlu3Label.Size = New System.Drawing.Size(82, 15)
        Me.GiftPlu3Label.TabIndex = 95
        Me.GiftPlu3Label.Text = "PLU Regalo 1"
        '
        'GiftPlu2Label
        '
        Me.GiftPlu2Label.AutoSize = True
        Me.GiftPlu2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu2Label.Location = New System.Drawing.Point(23, 153)
        Me.GiftPlu2Label.Name = "LblPlu2"
        Me.GiftPlu2Label.Size = New System.Drawing.Size(82, 15)
        Me.GiftPlu2Label.TabIndex = 94
        Me.GiftPlu2Label.Text = "PLU Regalo 1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 15)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Id Establecimiento"
        '
        'PluRegalo10
        '
        Me.PluRegalo10.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PluRegalo10", True))
        Me.PluRegalo10.Location = New System.Drawing.Point(140, 366)
        Me.PluRegalo10.Name = "PluRegalo10"
        Me.PluRegalo10.Size = New System.Drawing.Size(125, 22)
        Me.PluRegalo10.TabIndex = 92
        Me.PluRegalo10.Value = Nothing
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_Jalterix"
        Me.ConfigBindingSource.DataSource = Me.DsJalterix
        '
        'DsJalterix
        '
        Me.DsJalterix.DataSetName = "DsJalterix"
        Me.DsJalterix.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PluRegalo9
        '
        Me.PluRegalo9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PluRegalo9", True))
        Me.PluRegalo9.Location = New System.Drawing.Point(140, 339)
        Me.PluRegalo9.Name = "PluRegalo9"
        Me.PluRegalo9.Size = New System.Drawing.Size(125, 22)
        Me.PluRegalo9.TabIndex = 91
        Me.PluRegalo9.Value = Nothing
        '
        'PluRegalo8
        '
        Me.PluRegalo8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PluRegalo8", True))
        Me.PluRegalo8.Location = New System.Drawing.Point(140, 312)
        Me.PluRegalo8.Name = "PluRegalo8"
        Me.PluRegalo8.Size = New System.Drawing.Size(125, 22)
        Me.PluRegalo8.TabIndex = 90
        Me.PluRegalo8.Value = Nothing
        '
        'PluRegalo7
        '
        Me.PluRegalo7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PluRegalo7", True))
        Me.PluRegalo7.Location = New System.Drawing.Point(140, 285)
        Me.PluRegalo7.Name = "PluRegalo7"
        Me.PluRegalo7.Size = New System.Drawing.Size(125, 22)
        Me.PluRegalo7.TabIndex = 89
        Me.PluRegalo7.Value = Nothing
        '
        'PluRegalo6
        '
        Me.PluRegalo6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PluRegalo6", True))
        Me.PluRegalo6.Location = New System.Drawing.Point(140, 258)
        Me.PluRegalo6.Name = "PluRegalo6"
        Me.PluRegalo6.Size = New System.Drawing.Size(125, 22)
        Me.PluRegalo6.TabIndex = 88
        Me.PluRegalo6.Value = Nothing
        '
        'PluRegalo5
        '
        Me.PluRegalo5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PluRegalo5", True))
        Me.PluRegalo5.Location = New System.Drawing.Point(140, 231)
        Me.PluRegalo5.Name = "PluRegalo5"
        Me.PluRegalo5.Size = New System.Drawing.Size(125, 22)
        Me.PluRegalo5.TabIndex = 87
        Me.PluRegalo5.Value = Nothing
        '
        'PluRegalo4
        '
        Me.PluRegalo4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PluRegalo4", True))
        Me.PluRegalo4.Location = New System.Drawing.Point(140, 204)
        Me.PluRegalo4.Name = "PluRegalo4"
        Me.PluRegalo4.Size = New System.Drawing.Size(125, 22)
        Me.PluRegalo4.TabIndex = 86
        Me.PluRegalo4.Value = Nothing
        '
        'PluRegalo3
        '
        Me.PluRegalo3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PluRegalo3", True))
        Me.PluRegalo3.Location = New System.Drawing.Point(140, 177)
        Me.PluRegalo3.Name = "PluRegalo3"
        Me.PluRegalo3.Size = New System.Drawing.Size(125, 22)
        Me.PluRegalo3.TabIndex = 85
        Me.PluRegalo3.Value = Nothing
        '
        'PluRegalo2
        '
        Me.PluRegalo2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PluRegalo2", True))
        Me.PluRegalo2.Location = New System.Drawing.Point(140, 149)
        Me.PluRegalo2.Name = "PluRegalo2"
        Me.PluRegalo2.Size = New System.Drawing.Size(125, 22)
        Me.PluRegalo2.TabIndex = 84
        Me.PluRegalo2.Value = Nothing
        '
        'PluRegalo1
        '
        Me.PluRegalo1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PluRegalo1", True))
        Me.PluRegalo1.Location = New System.Drawing.Point(140, 123)
        Me.PluRegalo1.Name = "PluRegalo1"
        Me.PluRegalo1.Size = New System.Drawing.Size(125, 22)
        Me.PluRegalo1.TabIndex = 83
        Me.PluRegalo1.Value = Nothing
        '
        'IdEstablecimiento
        '
        Me.IdEstablecimiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IdEstablecimiento", True))
        Me.IdEstablecimiento.Location = New System.Drawing.Point(140, 81)
        Me.IdEstablecimiento.Name = "IdEstablecimiento"
        Me.IdEstablecimiento.Size = New System.Drawing.Size(125, 22)
        Me.IdEstablecimiento.TabIndex = 82
        '
        'ActivarJalterix
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.ActivarJalterix.Appearance = Appearance7
        Me.ActivarJalterix.BackColor = System.Drawing.Color.Transparent
        Me.ActivarJalterix.BitAsociado = 0
        Me.ActivarJalterix.BloquearEdicion = False
        Me.ActivarJalterix.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ActivarJalterix", True))
        Me.ActivarJalterix.Location = New System.Drawing.Point(24, 31)
        Me.ActivarJalterix.Name = "ActivarJalterix"
        Me.ActivarJalterix.Size = New System.Drawing.Size(180, 20)
        Me.ActivarJalterix.TabIndex = 81
        Me.ActivarJalterix.Text = "Activar Jalterix"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1500, 30)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 80
        Me.Codigo.Value = Nothing
        '
        'GiftPlu1SearchButton
        '
        Me.GiftPlu1SearchButton.CausesValidation = False
        Me.GiftPlu1SearchButton.Cfg01_ControlEnlace = Nothing
        Me.GiftPlu1SearchButton.Cfg02_TablaSQL = Nothing
        Me.GiftPlu1SearchButton.Cfg03_ColumnasSQL = "*"
        Me.GiftPlu1SearchButton.Cfg04_WhereSQL = ""
        Me.GiftPlu1SearchButton.Cfg05_OrderBySQL = ""
        Me.GiftPlu1SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GiftPlu1SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu1SearchButton.Location = New System.Drawing.Point(271, 124)
        Me.GiftPlu1SearchButton.Name = "BtnPluRegalo1"
        Me.GiftPlu1SearchButton.Size = New System.Drawing.Size(35, 20)
        Me.GiftPlu1SearchButton.TabIndex = 79
        Me.GiftPlu1SearchButton.TabStop = False
        Me.GiftPlu1SearchButton.Text = "..."
        Me.GiftPlu1SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GiftPlu1SearchButton.UseVisualStyleBackColor = True
        '
        'GiftPlu1Label
        '
        Me.GiftPlu1Label.AutoSize = True
        Me.GiftPlu1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftPlu1Label.Location = New System.Drawing.Point(21, 127)
        Me.GiftPlu1Label.Name = "LblPlu1"
        Me.GiftPlu1Label.Size = New System.Drawing.Size(82, 15)
        Me.GiftPlu1Label.TabIndex = 77
        Me.GiftPlu1Label.Text = "PLU Regalo 1"
        '
        'MainTabControl
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance4
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance1.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance1
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance5
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 54)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(750, 489)
        Me.MainTabControl.TabIndex = 32
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(746, 463)
        '
        'JalterixConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(774, 556)
        Me.Name = "FormConfigJalterix"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PluRegalo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsJalterix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PluRegalo9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PluRegalo8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PluRegalo7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PluRegalo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PluRegalo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PluRegalo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PluRegalo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PluRegalo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PluRegalo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdEstablecimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GiftPlu1SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GiftPlu1Label As System.Windows.Forms.Label
    Friend WithEvents ActivarJalterix As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsJalterix As CapaDatos.DsJalterix
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IdEstablecimiento As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PluRegalo6 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PluRegalo5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PluRegalo4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PluRegalo3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PluRegalo2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PluRegalo1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PluRegalo10 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PluRegalo9 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PluRegalo8 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PluRegalo7 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GiftPlu10SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GiftPlu9SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GiftPlu8SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GiftPlu7SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GiftPlu6SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GiftPlu5SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GiftPlu4SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GiftPlu3SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GiftPlu2SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GiftPlu10Label As System.Windows.Forms.Label
    Friend WithEvents GiftPlu9Label As System.Windows.Forms.Label
    Friend WithEvents GiftPlu8Label As System.Windows.Forms.Label
    Friend WithEvents GiftPlu7Label As System.Windows.Forms.Label
    Friend WithEvents GiftPlu6Label As System.Windows.Forms.Label
    Friend WithEvents GiftPlu5Label As System.Windows.Forms.Label
    Friend WithEvents GiftPlu4Label As System.Windows.Forms.Label
    Friend WithEvents GiftPlu3Label As System.Windows.Forms.Label
    Friend WithEvents GiftPlu2Label As System.Windows.Forms.Label
    Friend WithEvents GiftPlu10MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GiftPlu10MtoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GiftPlu9MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GiftPlu9MtoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GiftPlu8MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GiftPlu8MtoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GiftPlu7MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GiftPlu7MtoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GiftPlu6MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GiftPlu6MtoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GiftPlu5MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GiftPlu5MtoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GiftPlu4MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GiftPlu4MtoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GiftPlu3MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GiftPlu3MtoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GiftPlu2MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GiftPlu2MtoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GiftPlu1MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GiftPlu1MtoLabel As CapaUtil.TellaNoLabelAsociado
End Class
