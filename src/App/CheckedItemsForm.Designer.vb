Partial Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PassWord = New CapaUtil.TellaNoEditorTexto()
        Me.ButtonClick = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BlinkLabel2 = New CapaUtil.TellaNoLabelParpadeo()
        Me.BlinkLabel3 = New CapaUtil.TellaNoLabelParpadeo()
        Me.BlinkLabel4 = New CapaUtil.TellaNoLabelParpadeo()
        Me.BlinkLabel5 = New CapaUtil.TellaNoLabelParpadeo()
        Me.BlinkLabel1 = New CapaUtil.TellaNoLabelParpadeo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CheckedList2 = New System.Windows.Forms.CheckedListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.CheckedList1 = New System.Windows.Forms.CheckedListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.CheckedList5 = New System.Windows.Forms.CheckedListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.CheckedList9 = New System.Windows.Forms.CheckedListBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.CheckedList4 = New System.Windows.Forms.CheckedListBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.CheckedList8 = New System.Windows.Forms.CheckedListBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.CheckedList7 = New System.Windows.Forms.CheckedListBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.CheckedList6 = New System.Windows.Forms.CheckedListBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.CheckedList3 = New System.Windows.Forms.CheckedListBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.CheckedList10 = New System.Windows.Forms.CheckedListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NoFocusButton5 = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoFocusButton4 = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoFocusButton1 = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoFocusButton2 = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoFocusButton3 = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.FlowPanel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.NoFocusButton5)
        Me.PanelPie.Controls.Add(Me.NoFocusButton4)
        Me.PanelPie.Controls.Add(Me.NoFocusButton3)
        Me.PanelPie.Controls.Add(Me.NoFocusButton1)
        Me.PanelPie.Controls.Add(Me.NoFocusButton2)
        Me.PanelPie.Location = New System.Drawing.Point(0, 596)
        Me.PanelPie.Size = New System.Drawing.Size(849, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(849, 665)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(838, 62)
        Me.Panel1.TabIndex = 22
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PassWord)
        Me.GroupBox2.Controls.Add(Me.ButtonClick)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(405, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(427, 46)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'PassWord
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Center
        Me.PassWord.Appearance = Appearance1
        Me.PassWord.AutoSize = False
        Me.PassWord.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PassWord.Location = New System.Drawing.Point(170, 17)
        Me.PassWord.MaxLength = 9999
        Me.PassWord.Name = "PassWord"
        Me.PassWord.Size = New System.Drawing.Size(102, 21)
        Me.PassWord.TabIndex = 2
        Me.PassWord.Text = "5555"
        '
        'ButtonClick
        '
        Me.ButtonClick.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClick.CausesValidation = False
        Me.ButtonClick.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClick.Location = New System.Drawing.Point(284, 17)
        Me.ButtonClick.Name = "Numero"
        Me.ButtonClick.Size = New System.Drawing.Size(44, 21)
        Me.ButtonClick.TabIndex = 2
        Me.ButtonClick.TabStop = False
        Me.ButtonClick.Text = ". . . "
        Me.ButtonClick.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(91, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "PassWord"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BlinkLabel2)
        Me.GroupBox1.Controls.Add(Me.BlinkLabel3)
        Me.GroupBox1.Controls.Add(Me.BlinkLabel4)
        Me.GroupBox1.Controls.Add(Me.BlinkLabel5)
        Me.GroupBox1.Controls.Add(Me.BlinkLabel1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(393, 46)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'BlinkLabel2
        '
        Me.BlinkLabel2.Activo = False
        Me.BlinkLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BlinkLabel2.BackColor1 = System.Drawing.Color.Lime
        Me.BlinkLabel2.BackColor2 = System.Drawing.Color.Red
        Me.BlinkLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlinkLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlinkLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlinkLabel2.ForeColor1 = System.Drawing.Color.Black
        Me.BlinkLabel2.ForeColor2 = System.Drawing.Color.White
        Me.BlinkLabel2.Intervalo = 500.0R
        Me.BlinkLabel2.Location = New System.Drawing.Point(291, 14)
        Me.BlinkLabel2.Name = "LblUsuario5"
        Me.BlinkLabel2.Size = New System.Drawing.Size(44, 26)
        Me.BlinkLabel2.TabIndex = 3
        Me.BlinkLabel2.Text = "5"
        Me.BlinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BlinkLabel3
        '
        Me.BlinkLabel3.Activo = False
        Me.BlinkLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BlinkLabel3.BackColor1 = System.Drawing.Color.Lime
        Me.BlinkLabel3.BackColor2 = System.Drawing.Color.Red
        Me.BlinkLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlinkLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlinkLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlinkLabel3.ForeColor1 = System.Drawing.Color.Black
        Me.BlinkLabel3.ForeColor2 = System.Drawing.Color.White
        Me.BlinkLabel3.Intervalo = 500.0R
        Me.BlinkLabel3.Location = New System.Drawing.Point(241, 14)
        Me.BlinkLabel3.Name = "LblUsuario4"
        Me.BlinkLabel3.Size = New System.Drawing.Size(44, 26)
        Me.BlinkLabel3.TabIndex = 3
        Me.BlinkLabel3.Text = "4"
        Me.BlinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BlinkLabel4
        '
        Me.BlinkLabel4.Activo = False
        Me.BlinkLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BlinkLabel4.BackColor1 = System.Drawing.Color.Lime
        Me.BlinkLabel4.BackColor2 = System.Drawing.Color.Red
        Me.BlinkLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlinkLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlinkLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlinkLabel4.ForeColor1 = System.Drawing.Color.Black
        Me.BlinkLabel4.ForeColor2 = System.Drawing.Color.White
        Me.BlinkLabel4.Intervalo = 500.0R
        Me.BlinkLabel4.Location = New System.Drawing.Point(191, 14)
        Me.BlinkLabel4.Name = "LblUsuario3"
        Me.BlinkLabel4.Size = New System.Drawing.Size(44, 26)
        Me.BlinkLabel4.TabIndex = 3
        Me.BlinkLabel4.Text = "3"
        Me.BlinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BlinkLabel5
        '
        Me.BlinkLabel5.Activo = False
        Me.BlinkLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BlinkLabel5.BackColor1 = System.Drawing.Color.Lime
        Me.BlinkLabel5.BackColor2 = System.Drawing.Color.Red
        Me.BlinkLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlinkLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlinkLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlinkLabel5.ForeColor1 = System.Drawing.Color.Black
        Me.BlinkLabel5.ForeColor2 = System.Drawing.Color.White
        Me.BlinkLabel5.Intervalo = 500.0R
        Me.BlinkLabel5.Location = New System.Drawing.Point(141, 14)
        Me.BlinkLabel5.Name = "LblUsuario2"
        Me.BlinkLabel5.Size = New System.Drawing.Size(44, 26)
        Me.BlinkLabel5.TabIndex = 3
        Me.BlinkLabel5.Text = "2"
        Me.BlinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BlinkLabel1
        '
        Me.BlinkLabel1.Activo = False
        Me.BlinkLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BlinkLabel1.BackColor1 = System.Drawing.Color.Lime
        Me.BlinkLabel1.BackColor2 = System.Drawing.Color.Red
        Me.BlinkLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlinkLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlinkLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlinkLabel1.ForeColor1 = System.Drawing.Color.Black
        Me.BlinkLabel1.ForeColor2 = System.Drawing.Color.White
        Me.BlinkLabel1.Intervalo = 500.0R
        Me.BlinkLabel1.Location = New System.Drawing.Point(91, 14)
        Me.BlinkLabel1.Name = "LblUsuario1"
        Me.BlinkLabel1.Size = New System.Drawing.Size(44, 26)
        Me.BlinkLabel1.TabIndex = 2
        Me.BlinkLabel1.Text = "1"
        Me.BlinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Usuario"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.FlowPanel)
        Me.Panel2.Location = New System.Drawing.Point(7, 74)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(836, 519)
        Me.Panel2.TabIndex = 23
        '
        'FlowPanel
        '
        Me.FlowPanel.Controls.Add(Me.Panel3)
        Me.FlowPanel.Controls.Add(Me.Panel4)
        Me.FlowPanel.Controls.Add(Me.Panel7)
        Me.FlowPanel.Controls.Add(Me.Panel11)
        Me.FlowPanel.Controls.Add(Me.Panel6)
        Me.FlowPanel.Controls.Add(Me.Panel10)
        Me.FlowPanel.Controls.Add(Me.Panel9)
        Me.FlowPanel.Controls.Add(Me.Panel8)
        Me.FlowPanel.Controls.Add(Me.Panel5)
        Me.FlowPanel.Controls.Add(Me.Panel12)
        Me.FlowPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowPanel.Location = New System.Drawing.Point(-1, -1)
        Me.FlowPanel.Name = "FlowLayoutPanel1"
        Me.FlowPanel.Size = New System.Drawing.Size(836, 515)
        Me.FlowPanel.TabIndex = 25
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.CheckedList2)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(272, 69)
        Me.Panel3.TabIndex = 0
        '
        'CheckedList2
        '
        Me.CheckedList2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedList2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckedList2.CheckOnClick = True
        Me.CheckedList2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedList2.FormattingEnabled = True
        Me.CheckedList2.HorizontalScrollbar = True
        Me.CheckedList2.Location = New System.Drawing.Point(3, 27)
        Me.CheckedList2.Name = "General"
        Me.CheckedList2.Size = New System.Drawing.Size(264, 34)
        Me.CheckedList2.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Maroon
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(3, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(264, 20)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "General"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.CheckedList1)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Location = New System.Drawing.Point(3, 78)
        Me.Panel4.Name = "Panel5"
        Me.Panel4.Size = New System.Drawing.Size(272, 133)
        Me.Panel4.TabIndex = 1
        '
        'CheckedList1
        '
        Me.CheckedList1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedList1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckedList1.CheckOnClick = True
        Me.CheckedList1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedList1.FormattingEnabled = True
        Me.CheckedList1.HorizontalScrollbar = True
        Me.CheckedList1.Location = New System.Drawing.Point(3, 27)
        Me.CheckedList1.Name = "Ficheros"
        Me.CheckedList1.Size = New System.Drawing.Size(264, 98)
        Me.CheckedList1.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.Maroon
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(3, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(264, 20)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Ficheros"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.CheckedList5)
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Location = New System.Drawing.Point(3, 217)
        Me.Panel7.Name = "Panel4"
        Me.Panel7.Size = New System.Drawing.Size(272, 138)
        Me.Panel7.TabIndex = 2
        '
        'CheckedList5
        '
        Me.CheckedList5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedList5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckedList5.CheckOnClick = True
        Me.CheckedList5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedList5.FormattingEnabled = True
        Me.CheckedList5.HorizontalScrollbar = True
        Me.CheckedList5.Location = New System.Drawing.Point(3, 27)
        Me.CheckedList5.Name = "DepArt"
        Me.CheckedList5.Size = New System.Drawing.Size(264, 98)
        Me.CheckedList5.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Maroon
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(3, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(264, 20)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Departamentos y Artículos"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.CheckedList9)
        Me.Panel11.Controls.Add(Me.Label12)
        Me.Panel11.Location = New System.Drawing.Point(3, 361)
        Me.Panel11.Name = "Panel12"
        Me.Panel11.Size = New System.Drawing.Size(272, 145)
        Me.Panel11.TabIndex = 24
        '
        'CheckedList9
        '
        Me.CheckedList9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedList9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckedList9.CheckOnClick = True
        Me.CheckedList9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedList9.FormattingEnabled = True
        Me.CheckedList9.HorizontalScrollbar = True
        Me.CheckedList9.Location = New System.Drawing.Point(3, 27)
        Me.CheckedList9.Name = "Facturacion"
        Me.CheckedList9.Size = New System.Drawing.Size(264, 98)
        Me.CheckedList9.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.Maroon
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(3, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(264, 20)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Facturación"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.CheckedList4)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Location = New System.Drawing.Point(281, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(272, 87)
        Me.Panel6.TabIndex = 3
        '
        'CheckedList4
        '
        Me.CheckedList4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedList4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckedList4.CheckOnClick = True
        Me.CheckedList4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedList4.FormattingEnabled = True
        Me.CheckedList4.HorizontalScrollbar = True
        Me.CheckedList4.Location = New System.Drawing.Point(3, 27)
        Me.CheckedList4.Name = "TPVTactil"
        Me.CheckedList4.Size = New System.Drawing.Size(264, 50)
        Me.CheckedList4.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Maroon
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(3, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(264, 20)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "TPV Táctil"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.CheckedList8)
        Me.Panel10.Controls.Add(Me.Label9)
        Me.Panel10.Location = New System.Drawing.Point(281, 96)
        Me.Panel10.Name = "Panel8"
        Me.Panel10.Size = New System.Drawing.Size(272, 139)
        Me.Panel10.TabIndex = 5
        '
        'CheckedList8
        '
        Me.CheckedList8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedList8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckedList8.CheckOnClick = True
        Me.CheckedList8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedList8.FormattingEnabled = True
        Me.CheckedList8.HorizontalScrollbar = True
        Me.CheckedList8.Location = New System.Drawing.Point(3, 27)
        Me.CheckedList8.Name = "ConfiguracionTPV"
        Me.CheckedList8.Size = New System.Drawing.Size(264, 98)
        Me.CheckedList8.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.Maroon
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(3, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(264, 20)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Configuración TPV"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.CheckedList7)
        Me.Panel9.Controls.Add(Me.Label10)
        Me.Panel9.Location = New System.Drawing.Point(281, 241)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(272, 265)
        Me.Panel9.TabIndex = 6
        '
        'CheckedList7
        '
        Me.CheckedList7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedList7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckedList7.CheckOnClick = True
        Me.CheckedList7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedList7.FormattingEnabled = True
        Me.CheckedList7.HorizontalScrollbar = True
        Me.CheckedList7.Location = New System.Drawing.Point(3, 27)
        Me.CheckedList7.Name = "Stock"
        Me.CheckedList7.Size = New System.Drawing.Size(264, 226)
        Me.CheckedList7.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.Maroon
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(3, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(264, 20)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Stock"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.CheckedList6)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Location = New System.Drawing.Point(559, 3)
        Me.Panel8.Name = "Panel10"
        Me.Panel8.Size = New System.Drawing.Size(272, 232)
        Me.Panel8.TabIndex = 7
        '
        'CheckedList6
        '
        Me.CheckedList6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedList6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckedList6.CheckOnClick = True
        Me.CheckedList6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedList6.FormattingEnabled = True
        Me.CheckedList6.HorizontalScrollbar = True
        Me.CheckedList6.Location = New System.Drawing.Point(3, 27)
        Me.CheckedList6.Name = "Utilidades"
        Me.CheckedList6.Size = New System.Drawing.Size(264, 178)
        Me.CheckedList6.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.Maroon
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(3, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(264, 20)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Utilidades"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.CheckedList3)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Location = New System.Drawing.Point(559, 241)
        Me.Panel5.Name = "Panel7"
        Me.Panel5.Size = New System.Drawing.Size(272, 114)
        Me.Panel5.TabIndex = 4
        '
        'CheckedList3
        '
        Me.CheckedList3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedList3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckedList3.CheckOnClick = True
        Me.CheckedList3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedList3.FormattingEnabled = True
        Me.CheckedList3.HorizontalScrollbar = True
        Me.CheckedList3.Location = New System.Drawing.Point(3, 27)
        Me.CheckedList3.Name = "Comunicaciones"
        Me.CheckedList3.Size = New System.Drawing.Size(264, 50)
        Me.CheckedList3.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.Maroon
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(3, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(264, 20)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Conectividad"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.CheckedList10)
        Me.Panel12.Controls.Add(Me.Label1)
        Me.Panel12.Location = New System.Drawing.Point(559, 361)
        Me.Panel12.Name = "Panel11"
        Me.Panel12.Size = New System.Drawing.Size(272, 145)
        Me.Panel12.TabIndex = 25
        '
        'CheckedList10
        '
        Me.CheckedList10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedList10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckedList10.CheckOnClick = True
        Me.CheckedList10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedList10.FormattingEnabled = True
        Me.CheckedList10.HorizontalScrollbar = True
        Me.CheckedList10.Location = New System.Drawing.Point(3, 27)
        Me.CheckedList10.Name = "Gastos"
        Me.CheckedList10.Size = New System.Drawing.Size(264, 98)
        Me.CheckedList10.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Maroon
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Control de Gastos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoFocusButton5
        '
        Me.NoFocusButton5.Appearance = Appearance2
        Me.NoFocusButton5.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton5.ConHover = True
        Me.NoFocusButton5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton5.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.NoFocusButton5.Image = Nothing
        Me.NoFocusButton5.Location = New System.Drawing.Point(195, 16)
        Me.NoFocusButton5.Name = "Ayuda"
        Me.NoFocusButton5.PressedAppearance = Appearance2
        Me.NoFocusButton5.Size = New System.Drawing.Size(132, 34)
        Me.NoFocusButton5.TabIndex = 6
        Me.NoFocusButton5.Text = "Ayuda"
        Me.NoFocusButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton5.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'NoFocusButton4
        '
        Me.NoFocusButton4.Appearance = Appearance3
        Me.NoFocusButton4.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton4.ConHover = True
        Me.NoFocusButton4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton4.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.NoFocusButton4.Image = Nothing
        Me.NoFocusButton4.Location = New System.Drawing.Point(42, 16)
        Me.NoFocusButton4.Name = "Salir"
        Me.NoFocusButton4.PressedAppearance = Appearance3
        Me.NoFocusButton4.Size = New System.Drawing.Size(132, 34)
        Me.NoFocusButton4.TabIndex = 5
        Me.NoFocusButton4.Text = "Salir"
        Me.NoFocusButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton4.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'NoFocusButton1
        '
        Me.NoFocusButton1.Appearance = Appearance4
        Me.NoFocusButton1.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton1.ConHover = True
        Me.NoFocusButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton1.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.NoFocusButton1.Image = Nothing
        Me.NoFocusButton1.Location = New System.Drawing.Point(502, 16)
        Me.NoFocusButton1.Name = "OpcEspeciales"
        Me.NoFocusButton1.PressedAppearance = Appearance4
        Me.NoFocusButton1.Size = New System.Drawing.Size(132, 34)
        Me.NoFocusButton1.TabIndex = 4
        Me.NoFocusButton1.Text = "PassWord Especial"
        Me.NoFocusButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton1.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'NoFocusButton2
        '
        Me.NoFocusButton2.Appearance = Appearance5
        Me.NoFocusButton2.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton2.ConHover = True
        Me.NoFocusButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton2.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.NoFocusButton2.Image = Nothing
        Me.NoFocusButton2.Location = New System.Drawing.Point(656, 16)
        Me.NoFocusButton2.Name = "Grabar"
        Me.NoFocusButton2.PressedAppearance = Appearance5
        Me.NoFocusButton2.Size = New System.Drawing.Size(132, 34)
        Me.NoFocusButton2.TabIndex = 3
        Me.NoFocusButton2.Text = "Grabar"
        Me.NoFocusButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton2.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'NoFocusButton3
        '
        Me.NoFocusButton3.Appearance = Appearance6
        Me.NoFocusButton3.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton3.ConHover = True
        Me.NoFocusButton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton3.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.NoFocusButton3.Image = Nothing
        Me.NoFocusButton3.Location = New System.Drawing.Point(348, 16)
        Me.NoFocusButton3.Name = "Huella"
        Me.NoFocusButton3.PressedAppearance = Appearance6
        Me.NoFocusButton3.Size = New System.Drawing.Size(132, 34)
        Me.NoFocusButton3.TabIndex = 2
        Me.NoFocusButton3.Text = "Huella"
        Me.NoFocusButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton3.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CheckedItemsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(849, 665)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormPassWords"
        Me.ShowInTaskbar = False
        Me.Text = "ENTRADA Y CONTROL DE PASSWORDS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.FlowPanel.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
