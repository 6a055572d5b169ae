<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CurrencyForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MonedaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MonedaDataSet As CapaDatos.DsMoneda
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblMoneda1 As System.Windows.Forms.Label
    Friend WithEvents Moneda1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda2 As System.Windows.Forms.Label
    Friend WithEvents Moneda2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda3 As System.Windows.Forms.Label
    Friend WithEvents Moneda3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda4 As System.Windows.Forms.Label
    Friend WithEvents Moneda4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda5 As System.Windows.Forms.Label
    Friend WithEvents Moneda5 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda6 As System.Windows.Forms.Label
    Friend WithEvents Moneda6 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda7 As System.Windows.Forms.Label
    Friend WithEvents Moneda7 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda8 As System.Windows.Forms.Label
    Friend WithEvents Moneda8 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda9 As System.Windows.Forms.Label
    Friend WithEvents Moneda9 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda10 As System.Windows.Forms.Label
    Friend WithEvents Moneda10 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda11 As System.Windows.Forms.Label
    Friend WithEvents Moneda11 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda12 As System.Windows.Forms.Label
    Friend WithEvents Moneda12 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda13 As System.Windows.Forms.Label
    Friend WithEvents Moneda13 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda14 As System.Windows.Forms.Label
    Friend WithEvents Moneda14 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda15 As System.Windows.Forms.Label
    Friend WithEvents Moneda15 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda16 As System.Windows.Forms.Label
    Friend WithEvents Moneda16 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda17 As System.Windows.Forms.Label
    Friend WithEvents Moneda17 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblMoneda18 As System.Windows.Forms.Label
    Friend WithEvents Moneda18 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Unidad_Multiplicar1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar6 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar7 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar8 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar9 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar10 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar11 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar12 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar13 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar14 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar15 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar16 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar17 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidad_Multiplicar18 As CapaUtil.TellaNoEditorNumerico

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblMoneda1 = New System.Windows.Forms.Label
        Me.Moneda1 = New CapaUtil.TellaNoEditorTexto
        Me.MonedaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MonedaDataSet = New CapaDatos.DsMoneda
        Me.LblMoneda2 = New System.Windows.Forms.Label
        Me.Moneda2 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda3 = New System.Windows.Forms.Label
        Me.Moneda3 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda4 = New System.Windows.Forms.Label
        Me.Moneda4 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda5 = New System.Windows.Forms.Label
        Me.Moneda5 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda6 = New System.Windows.Forms.Label
        Me.Moneda6 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda7 = New System.Windows.Forms.Label
        Me.Moneda7 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda8 = New System.Windows.Forms.Label
        Me.Moneda8 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda9 = New System.Windows.Forms.Label
        Me.Moneda9 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda10 = New System.Windows.Forms.Label
        Me.Moneda10 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda11 = New System.Windows.Forms.Label
        Me.Moneda11 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda12 = New System.Windows.Forms.Label
        Me.Moneda12 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda13 = New System.Windows.Forms.Label
        Me.Moneda13 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda14 = New System.Windows.Forms.Label
        Me.Moneda14 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda15 = New System.Windows.Forms.Label
        Me.Moneda15 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda16 = New System.Windows.Forms.Label
        Me.Moneda16 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda17 = New System.Windows.Forms.Label
        Me.Moneda17 = New CapaUtil.TellaNoEditorTexto
        Me.LblMoneda18 = New System.Windows.Forms.Label
        Me.Moneda18 = New CapaUtil.TellaNoEditorTexto
        Me.Unidad_Multiplicar1 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar2 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar3 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar4 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar5 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar6 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar7 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar8 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar9 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar10 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar11 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar12 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar13 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar14 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar15 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar16 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar17 = New CapaUtil.TellaNoEditorNumerico
        Me.Unidad_Multiplicar18 = New CapaUtil.TellaNoEditorNumerico
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Moneda1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonedaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonedaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moneda18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unidad_Multiplicar18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Controls.Add(Me.Codigo)
        Me.PanelPpal.Size = New System.Drawing.Size(809, 437)
        Me.PanelPpal.Controls.SetChildIndex(Me.Codigo, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(791, 356)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LblMoneda1)
        Me.GroupBox1.Controls.Add(Me.Moneda1)
        Me.GroupBox1.Controls.Add(Me.LblMoneda2)
        Me.GroupBox1.Controls.Add(Me.Moneda2)
        Me.GroupBox1.Controls.Add(Me.LblMoneda3)
        Me.GroupBox1.Controls.Add(Me.Moneda3)
        Me.GroupBox1.Controls.Add(Me.LblMoneda4)
        Me.GroupBox1.Controls.Add(Me.Moneda4)
        Me.GroupBox1.Controls.Add(Me.LblMoneda5)
        Me.GroupBox1.Controls.Add(Me.Moneda5)
        Me.GroupBox1.Controls.Add(Me.LblMoneda6)
        Me.GroupBox1.Controls.Add(Me.Moneda6)
        Me.GroupBox1.Controls.Add(Me.LblMoneda7)
        Me.GroupBox1.Controls.Add(Me.Moneda7)
        Me.GroupBox1.Controls.Add(Me.LblMoneda8)
        Me.GroupBox1.Controls.Add(Me.Moneda8)
        Me.GroupBox1.Controls.Add(Me.LblMoneda9)
        Me.GroupBox1.Controls.Add(Me.Moneda9)
        Me.GroupBox1.Controls.Add(Me.LblMoneda10)
        Me.GroupBox1.Controls.Add(Me.Moneda10)
        Me.GroupBox1.Controls.Add(Me.LblMoneda11)
        Me.GroupBox1.Controls.Add(Me.Moneda11)
        Me.GroupBox1.Controls.Add(Me.LblMoneda12)
        Me.GroupBox1.Controls.Add(Me.Moneda12)
        Me.GroupBox1.Controls.Add(Me.LblMoneda13)
        Me.GroupBox1.Controls.Add(Me.Moneda13)
        Me.GroupBox1.Controls.Add(Me.LblMoneda14)
        Me.GroupBox1.Controls.Add(Me.Moneda14)
        Me.GroupBox1.Controls.Add(Me.LblMoneda15)
        Me.GroupBox1.Controls.Add(Me.Moneda15)
        Me.GroupBox1.Controls.Add(Me.LblMoneda16)
        Me.GroupBox1.Controls.Add(Me.Moneda16)
        Me.GroupBox1.Controls.Add(Me.LblMoneda17)
        Me.GroupBox1.Controls.Add(Me.Moneda17)
        Me.GroupBox1.Controls.Add(Me.LblMoneda18)
        Me.GroupBox1.Controls.Add(Me.Moneda18)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar1)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar2)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar3)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar4)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar5)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar6)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar7)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar8)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar9)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar10)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar11)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar12)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar13)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar14)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar15)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar16)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar17)
        Me.GroupBox1.Controls.Add(Me.Unidad_Multiplicar18)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(777, 319)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(647, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 21)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Unidad a Multiplicar"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(479, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 21)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "Descripción"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(263, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 21)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "Unidad a Multiplicar"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(91, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 21)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Descripción"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMoneda1
        '
        Me.LblMoneda1.AutoSize = True
        Me.LblMoneda1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda1.Location = New System.Drawing.Point(6, 60)
        Me.LblMoneda1.Name = "LblMoneda1"
        Me.LblMoneda1.Size = New System.Drawing.Size(62, 15)
        Me.LblMoneda1.TabIndex = 2
        Me.LblMoneda1.Text = "Moneda 1"
        '
        'Moneda1
        '
        Me.Moneda1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda1", True))
        Me.Moneda1.Location = New System.Drawing.Point(101, 58)
        Me.Moneda1.Name = "Moneda1"
        Me.Moneda1.Size = New System.Drawing.Size(201, 22)
        Me.Moneda1.TabIndex = 3
        '
        'MonedaBindingSource
        '
        Me.MonedaBindingSource.DataMember = "Monedas"
        Me.MonedaBindingSource.DataSource = Me.MonedaDataSet
        '
        'MonedaDataSet
        '
        Me.MonedaDataSet.DataSetName = "DsMoneda"
        Me.MonedaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblMoneda2
        '
        Me.LblMoneda2.AutoSize = True
        Me.LblMoneda2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda2.Location = New System.Drawing.Point(6, 86)
        Me.LblMoneda2.Name = "LblMoneda2"
        Me.LblMoneda2.Size = New System.Drawing.Size(62, 15)
        Me.LblMoneda2.TabIndex = 4
        Me.LblMoneda2.Text = "Moneda 2"
        '
        'Moneda2
        '
        Me.Moneda2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda2", True))
        Me.Moneda2.Location = New System.Drawing.Point(101, 84)
        Me.Moneda2.Name = "Moneda2"
        Me.Moneda2.Size = New System.Drawing.Size(201, 22)
        Me.Moneda2.TabIndex = 5
        '
        'LblMoneda3
        '
        Me.LblMoneda3.AutoSize = True
        Me.LblMoneda3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda3.Location = New System.Drawing.Point(6, 112)
        Me.LblMoneda3.Name = "LblMoneda3"
        Me.LblMoneda3.Size = New System.Drawing.Size(62, 15)
        Me.LblMoneda3.TabIndex = 6
        Me.LblMoneda3.Text = "Moneda 3"
        '
        'Moneda3
        '
        Me.Moneda3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda3", True))
        Me.Moneda3.Location = New System.Drawing.Point(101, 110)
        Me.Moneda3.Name = "Moneda3"
        Me.Moneda3.Size = New System.Drawing.Size(201, 22)
        Me.Moneda3.TabIndex = 7
        '
        'LblMoneda4
        '
        Me.LblMoneda4.AutoSize = True
        Me.LblMoneda4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda4.Location = New System.Drawing.Point(6, 138)
        Me.LblMoneda4.Name = "LblMoneda4"
        Me.LblMoneda4.Size = New System.Drawing.Size(62, 15)
        Me.LblMoneda4.TabIndex = 8
        Me.LblMoneda4.Text = "Moneda 4"
        '
        'Moneda4
        '
        Me.Moneda4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda4", True))
        Me.Moneda4.Location = New System.Drawing.Point(101, 136)
        Me.Moneda4.Name = "Moneda4"
        Me.Moneda4.Size = New System.Drawing.Size(201, 22)
        Me.Moneda4.TabIndex = 9
        '
        'LblMoneda5
        '
        Me.LblMoneda5.AutoSize = True
        Me.LblMoneda5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda5.Location = New System.Drawing.Point(6, 164)
        Me.LblMoneda5.Name = "LblMoneda5"
        Me.LblMoneda5.Size = New System.Drawing.Size(62, 15)
        Me.LblMoneda5.TabIndex = 10
        Me.LblMoneda5.Text = "Moneda 5"
        '
        'Moneda5
        '
        Me.Moneda5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda5", True))
        Me.Moneda5.Location = New System.Drawing.Point(101, 162)
        Me.Moneda5.Name = "Moneda5"
        Me.Moneda5.Size = New System.Drawing.Size(201, 22)
        Me.Moneda5.TabIndex = 11
        '
        'LblMoneda6
        '
        Me.LblMoneda6.AutoSize = True
        Me.LblMoneda6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda6.Location = New System.Drawing.Point(6, 190)
        Me.LblMoneda6.Name = "LblMoneda6"
        Me.LblMoneda6.Size = New System.Drawing.Size(62, 15)
        Me.LblMoneda6.TabIndex = 12
        Me.LblMoneda6.Text = "Moneda 6"
        '
        'Moneda6
        '
        Me.Moneda6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda6", True))
        Me.Moneda6.Location = New System.Drawing.Point(101, 188)
        Me.Moneda6.Name = "Moneda6"
        Me.Moneda6.Size = New System.Drawing.Size(201, 22)
        Me.Moneda6.TabIndex = 13
        '
        'LblMoneda7
        '
        Me.LblMoneda7.AutoSize = True
        Me.LblMoneda7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda7.Location = New System.Drawing.Point(6, 216)
        Me.LblMoneda7.Name = "LblMoneda7"
        Me.LblMoneda7.Size = New System.Drawing.Size(62, 15)
        Me.LblMoneda7.TabIndex = 14
        Me.LblMoneda7.Text = "Moneda 7"
        '
        'Moneda7
        '
        Me.Moneda7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda7", True))
        Me.Moneda7.Location = New System.Drawing.Point(101, 214)
        Me.Moneda7.Name = "Moneda7"
        Me.Moneda7.Size = New System.Drawing.Size(201, 22)
        Me.Moneda7.TabIndex = 15
        '
        'LblMoneda8
        '
        Me.LblMoneda8.AutoSize = True
        Me.LblMoneda8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda8.Location = New System.Drawing.Point(6, 242)
        Me.LblMoneda8.Name = "LblMoneda8"
        Me.LblMoneda8.Size = New System.Drawing.Size(62, 15)
        Me.LblMoneda8.TabIndex = 16
        Me.LblMoneda8.Text = "Moneda 8"
        '
        'Moneda8
        '
        Me.Moneda8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda8", True))
        Me.Moneda8.Location = New System.Drawing.Point(101, 240)
        Me.Moneda8.Name = "Moneda8"
        Me.Moneda8.Size = New System.Drawing.Size(201, 22)
        Me.Moneda8.TabIndex = 17
        '
        'LblMoneda9
        '
        Me.LblMoneda9.AutoSize = True
        Me.LblMoneda9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda9.Location = New System.Drawing.Point(6, 268)
        Me.LblMoneda9.Name = "LblMoneda9"
        Me.LblMoneda9.Size = New System.Drawing.Size(62, 15)
        Me.LblMoneda9.TabIndex = 18
        Me.LblMoneda9.Text = "Moneda 9"
        '
        'Moneda9
        '
        Me.Moneda9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda9", True))
        Me.Moneda9.Location = New System.Drawing.Point(101, 266)
        Me.Moneda9.Name = "Moneda9"
        Me.Moneda9.Size = New System.Drawing.Size(201, 22)
        Me.Moneda9.TabIndex = 19
        '
        'LblMoneda10
        '
        Me.LblMoneda10.AutoSize = True
        Me.LblMoneda10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda10.Location = New System.Drawing.Point(393, 60)
        Me.LblMoneda10.Name = "LblMoneda10"
        Me.LblMoneda10.Size = New System.Drawing.Size(69, 15)
        Me.LblMoneda10.TabIndex = 20
        Me.LblMoneda10.Text = "Moneda 10"
        '
        'Moneda10
        '
        Me.Moneda10.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda10", True))
        Me.Moneda10.Location = New System.Drawing.Point(495, 58)
        Me.Moneda10.Name = "Moneda10"
        Me.Moneda10.Size = New System.Drawing.Size(201, 22)
        Me.Moneda10.TabIndex = 21
        '
        'LblMoneda11
        '
        Me.LblMoneda11.AutoSize = True
        Me.LblMoneda11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda11.Location = New System.Drawing.Point(393, 86)
        Me.LblMoneda11.Name = "LblMoneda11"
        Me.LblMoneda11.Size = New System.Drawing.Size(68, 15)
        Me.LblMoneda11.TabIndex = 22
        Me.LblMoneda11.Text = "Moneda 11"
        '
        'Moneda11
        '
        Me.Moneda11.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda11", True))
        Me.Moneda11.Location = New System.Drawing.Point(495, 84)
        Me.Moneda11.Name = "Moneda11"
        Me.Moneda11.Size = New System.Drawing.Size(201, 22)
        Me.Moneda11.TabIndex = 23
        '
        'LblMoneda12
        '
        Me.LblMoneda12.AutoSize = True
        Me.LblMoneda12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda12.Location = New System.Drawing.Point(393, 112)
        Me.LblMoneda12.Name = "LblMoneda12"
        Me.LblMoneda12.Size = New System.Drawing.Size(69, 15)
        Me.LblMoneda12.TabIndex = 24
        Me.LblMoneda12.Text = "Moneda 12"
        '
        'Moneda12
        '
        Me.Moneda12.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda12", True))
        Me.Moneda12.Location = New System.Drawing.Point(495, 110)
        Me.Moneda12.Name = "Moneda12"
        Me.Moneda12.Size = New System.Drawing.Size(201, 22)
        Me.Moneda12.TabIndex = 25
        '
        'LblMoneda13
        '
        Me.LblMoneda13.AutoSize = True
        Me.LblMoneda13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda13.Location = New System.Drawing.Point(393, 138)
        Me.LblMoneda13.Name = "LblMoneda13"
        Me.LblMoneda13.Size = New System.Drawing.Size(69, 15)
        Me.LblMoneda13.TabIndex = 26
        Me.LblMoneda13.Text = "Moneda 13"
        '
        'Moneda13
        '
        Me.Moneda13.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda13", True))
        Me.Moneda13.Location = New System.Drawing.Point(495, 136)
        Me.Moneda13.Name = "Moneda13"
        Me.Moneda13.Size = New System.Drawing.Size(201, 22)
        Me.Moneda13.TabIndex = 27
        '
        'LblMoneda14
        '
        Me.LblMoneda14.AutoSize = True
        Me.LblMoneda14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda14.Location = New System.Drawing.Point(393, 164)
        Me.LblMoneda14.Name = "LblMoneda14"
        Me.LblMoneda14.Size = New System.Drawing.Size(69, 15)
        Me.LblMoneda14.TabIndex = 28
        Me.LblMoneda14.Text = "Moneda 14"
        '
        'Moneda14
        '
        Me.Moneda14.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda14", True))
        Me.Moneda14.Location = New System.Drawing.Point(495, 162)
        Me.Moneda14.Name = "Moneda14"
        Me.Moneda14.Size = New System.Drawing.Size(201, 22)
        Me.Moneda14.TabIndex = 29
        '
        'LblMoneda15
        '
        Me.LblMoneda15.AutoSize = True
        Me.LblMoneda15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda15.Location = New System.Drawing.Point(393, 190)
        Me.LblMoneda15.Name = "LblMoneda15"
        Me.LblMoneda15.Size = New System.Drawing.Size(69, 15)
        Me.LblMoneda15.TabIndex = 30
        Me.LblMoneda15.Text = "Moneda 15"
        '
        'Moneda15
        '
        Me.Moneda15.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda15", True))
        Me.Moneda15.Location = New System.Drawing.Point(495, 188)
        Me.Moneda15.Name = "Moneda15"
        Me.Moneda15.Size = New System.Drawing.Size(201, 22)
        Me.Moneda15.TabIndex = 31
        '
        'LblMoneda16
        '
        Me.LblMoneda16.AutoSize = True
        Me.LblMoneda16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda16.Location = New System.Drawing.Point(393, 216)
        Me.LblMoneda16.Name = "LblMoneda16"
        Me.LblMoneda16.Size = New System.Drawing.Size(69, 15)
        Me.LblMoneda16.TabIndex = 32
        Me.LblMoneda16.Text = "Moneda 16"
        '
        'Moneda16
        '
        Me.Moneda16.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda16", True))
        Me.Moneda16.Location = New System.Drawing.Point(495, 214)
        Me.Moneda16.Name = "Moneda16"
        Me.Moneda16.Size = New System.Drawing.Size(201, 22)
        Me.Moneda16.TabIndex = 33
        '
        'LblMoneda17
        '
        Me.LblMoneda17.AutoSize = True
        Me.LblMoneda17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda17.Location = New System.Drawing.Point(393, 242)
        Me.LblMoneda17.Name = "LblMoneda17"
        Me.LblMoneda17.Size = New System.Drawing.Size(69, 15)
        Me.LblMoneda17.TabIndex = 34
        Me.LblMoneda17.Text = "Moneda 17"
        '
        'Moneda17
        '
        Me.Moneda17.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda17", True))
        Me.Moneda17.Location = New System.Drawing.Point(495, 240)
        Me.Moneda17.Name = "Moneda17"
        Me.Moneda17.Size = New System.Drawing.Size(201, 22)
        Me.Moneda17.TabIndex = 35
        '
        'LblMoneda18
        '
        Me.LblMoneda18.AutoSize = True
        Me.LblMoneda18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda18.Location = New System.Drawing.Point(393, 268)
        Me.LblMoneda18.Name = "LblMoneda18"
        Me.LblMoneda18.Size = New System.Drawing.Size(69, 15)
        Me.LblMoneda18.TabIndex = 36
        Me.LblMoneda18.Text = "Moneda 18"
        '
        'Moneda18
        '
        Me.Moneda18.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Moneda18", True))
        Me.Moneda18.Location = New System.Drawing.Point(495, 267)
        Me.Moneda18.Name = "Moneda18"
        Me.Moneda18.Size = New System.Drawing.Size(201, 22)
        Me.Moneda18.TabIndex = 37
        '
        'Unidad_Multiplicar1
        '
        Me.Unidad_Multiplicar1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar1", True))
        Me.Unidad_Multiplicar1.Location = New System.Drawing.Point(308, 59)
        Me.Unidad_Multiplicar1.Name = "Unidad_Multiplicar1"
        Me.Unidad_Multiplicar1.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar1.TabIndex = 39
        Me.Unidad_Multiplicar1.Value = Nothing
        '
        'Unidad_Multiplicar2
        '
        Me.Unidad_Multiplicar2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar2", True))
        Me.Unidad_Multiplicar2.Location = New System.Drawing.Point(308, 85)
        Me.Unidad_Multiplicar2.Name = "Unidad_Multiplicar2"
        Me.Unidad_Multiplicar2.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar2.TabIndex = 41
        Me.Unidad_Multiplicar2.Value = Nothing
        '
        'Unidad_Multiplicar3
        '
        Me.Unidad_Multiplicar3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar3", True))
        Me.Unidad_Multiplicar3.Location = New System.Drawing.Point(308, 111)
        Me.Unidad_Multiplicar3.Name = "Unidad_Multiplicar3"
        Me.Unidad_Multiplicar3.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar3.TabIndex = 43
        Me.Unidad_Multiplicar3.Value = Nothing
        '
        'Unidad_Multiplicar4
        '
        Me.Unidad_Multiplicar4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar4", True))
        Me.Unidad_Multiplicar4.Location = New System.Drawing.Point(308, 137)
        Me.Unidad_Multiplicar4.Name = "Unidad_Multiplicar4"
        Me.Unidad_Multiplicar4.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar4.TabIndex = 45
        Me.Unidad_Multiplicar4.Value = Nothing
        '
        'Unidad_Multiplicar5
        '
        Me.Unidad_Multiplicar5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar5", True))
        Me.Unidad_Multiplicar5.Location = New System.Drawing.Point(308, 163)
        Me.Unidad_Multiplicar5.Name = "Unidad_Multiplicar5"
        Me.Unidad_Multiplicar5.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar5.TabIndex = 47
        Me.Unidad_Multiplicar5.Value = Nothing
        '
        'Unidad_Multiplicar6
        '
        Me.Unidad_Multiplicar6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar6", True))
        Me.Unidad_Multiplicar6.Location = New System.Drawing.Point(308, 189)
        Me.Unidad_Multiplicar6.Name = "Unidad_Multiplicar6"
        Me.Unidad_Multiplicar6.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar6.TabIndex = 49
        Me.Unidad_Multiplicar6.Value = Nothing
        '
        'Unidad_Multiplicar7
        '
        Me.Unidad_Multiplicar7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar7", True))
        Me.Unidad_Multiplicar7.Location = New System.Drawing.Point(308, 215)
        Me.Unidad_Multiplicar7.Name = "Unidad_Multiplicar7"
        Me.Unidad_Multiplicar7.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar7.TabIndex = 51
        Me.Unidad_Multiplicar7.Value = Nothing
        '
        'Unidad_Multiplicar8
        '
        Me.Unidad_Multiplicar8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar8", True))
        Me.Unidad_Multiplicar8.Location = New System.Drawing.Point(308, 241)
        Me.Unidad_Multiplicar8.Name = "Unidad_Multiplicar8"
        Me.Unidad_Multiplicar8.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar8.TabIndex = 53
        Me.Unidad_Multiplicar8.Value = Nothing
        '
        'Unidad_Multiplicar9
        '
        Me.Unidad_Multiplicar9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar9", True))
        Me.Unidad_Multiplicar9.Location = New System.Drawing.Point(308, 267)
        Me.Unidad_Multiplicar9.Name = "Unidad_Multiplicar9"
        Me.Unidad_Multiplicar9.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar9.TabIndex = 55
        Me.Unidad_Multiplicar9.Value = Nothing
        '
        'Unidad_Multiplicar10
        '
        Me.Unidad_Multiplicar10.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar10", True))
        Me.Unidad_Multiplicar10.Location = New System.Drawing.Point(702, 58)
        Me.Unidad_Multiplicar10.Name = "Unidad_Multiplicar10"
        Me.Unidad_Multiplicar10.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar10.TabIndex = 57
        Me.Unidad_Multiplicar10.Value = Nothing
        '
        'Unidad_Multiplicar11
        '
        Me.Unidad_Multiplicar11.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar11", True))
        Me.Unidad_Multiplicar11.Location = New System.Drawing.Point(702, 84)
        Me.Unidad_Multiplicar11.Name = "Unidad_Multiplicar11"
        Me.Unidad_Multiplicar11.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar11.TabIndex = 59
        Me.Unidad_Multiplicar11.Value = Nothing
        '
        'Unidad_Multiplicar12
        '
        Me.Unidad_Multiplicar12.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar12", True))
        Me.Unidad_Multiplicar12.Location = New System.Drawing.Point(702, 110)
        Me.Unidad_Multiplicar12.Name = "Unidad_Multiplicar12"
        Me.Unidad_Multiplicar12.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar12.TabIndex = 61
        Me.Unidad_Multiplicar12.Value = Nothing
        '
        'Unidad_Multiplicar13
        '
        Me.Unidad_Multiplicar13.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar13", True))
        Me.Unidad_Multiplicar13.Location = New System.Drawing.Point(702, 136)
        Me.Unidad_Multiplicar13.Name = "Unidad_Multiplicar13"
        Me.Unidad_Multiplicar13.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar13.TabIndex = 63
        Me.Unidad_Multiplicar13.Value = Nothing
        '
        'Unidad_Multiplicar14
        '
        Me.Unidad_Multiplicar14.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar14", True))
        Me.Unidad_Multiplicar14.Location = New System.Drawing.Point(702, 162)
        Me.Unidad_Multiplicar14.Name = "Unidad_Multiplicar14"
        Me.Unidad_Multiplicar14.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar14.TabIndex = 65
        Me.Unidad_Multiplicar14.Value = Nothing
        '
        'Unidad_Multiplicar15
        '
        Me.Unidad_Multiplicar15.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar15", True))
        Me.Unidad_Multiplicar15.Location = New System.Drawing.Point(702, 188)
        Me.Unidad_Multiplicar15.Name = "Unidad_Multiplicar15"
        Me.Unidad_Multiplicar15.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar15.TabIndex = 67
        Me.Unidad_Multiplicar15.Value = Nothing
        '
        'Unidad_Multiplicar16
        '
        Me.Unidad_Multiplicar16.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar16", True))
        Me.Unidad_Multiplicar16.Location = New System.Drawing.Point(702, 214)
        Me.Unidad_Multiplicar16.Name = "Unidad_Multiplicar16"
        Me.Unidad_Multiplicar16.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar16.TabIndex = 69
        Me.Unidad_Multiplicar16.Value = Nothing
        '
        'Unidad_Multiplicar17
        '
        Me.Unidad_Multiplicar17.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar17", True))
        Me.Unidad_Multiplicar17.Location = New System.Drawing.Point(702, 240)
        Me.Unidad_Multiplicar17.Name = "Unidad_Multiplicar17"
        Me.Unidad_Multiplicar17.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar17.TabIndex = 71
        Me.Unidad_Multiplicar17.Value = Nothing
        '
        'Unidad_Multiplicar18
        '
        Me.Unidad_Multiplicar18.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Unidad_Multiplicar18", True))
        Me.Unidad_Multiplicar18.Location = New System.Drawing.Point(702, 267)
        Me.Unidad_Multiplicar18.Name = "Unidad_Multiplicar18"
        Me.Unidad_Multiplicar18.Size = New System.Drawing.Size(65, 22)
        Me.Unidad_Multiplicar18.TabIndex = 73
        Me.Unidad_Multiplicar18.Value = Nothing
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MonedaBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(-75, 44)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 32
        Me.Codigo.Value = Nothing
        Me.Codigo.Visible = False
        '
        'MainTabControl
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance1
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance3
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(8, 47)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(795, 382)
        Me.MainTabControl.TabIndex = 33
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(791, 356)
        '
        'FormMoneda
        '
        Me.ClientSize = New System.Drawing.Size(809, 437)
        Me.Name = "FormMoneda"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Moneda1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonedaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonedaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moneda18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unidad_Multiplicar18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
