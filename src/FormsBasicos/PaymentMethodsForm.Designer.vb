Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentMethodsForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Cuenta_Contable = New CapaUtil.TellaNoEditorTexto()
        Me.PaymentMethodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMediosDePagos = New CapaDatos.DsMediosDePagos()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.NombreLabel = New System.Windows.Forms.Label()
        Me.PoblacionLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Persona_Juridica_Fisica = New CapaUtil.TellaNoEditorOption()
        Me.Sufijo = New CapaUtil.TellaNoEditorTexto()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BIC = New CapaUtil.TellaNoEditorTexto()
        Me.Cuenta_IBAN = New CapaUtil.TellaNoEditorTexto()
        Me.SufijoLabel = New System.Windows.Forms.Label()
        Me.Cta_Bancaria_IngresoLabel = New System.Windows.Forms.Label()
        Me.Cta_Bancaria = New CapaUtil.TellaNoEditorTexto()
        Me.Nif_OrdenanteLabel = New System.Windows.Forms.Label()
        Me.Nif_Ordenante = New CapaUtil.TellaNoEditorTexto()
        Me.Nombre_OrdenanteLabel = New System.Windows.Forms.Label()
        Me.Nombre_Ordenante = New CapaUtil.TellaNoEditorTexto()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Cuenta_Contable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentMethodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMediosDePagos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Persona_Juridica_Fisica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sufijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BIC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cuenta_IBAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cta_Bancaria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif_Ordenante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Ordenante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(693, 368)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(674, 285)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.Cuenta_Contable)
        Me.GroupBox1.Controls.Add(Me.Descripcion)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Controls.Add(Me.NombreLabel)
        Me.GroupBox1.Controls.Add(Me.PoblacionLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(632, 173)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'Cuenta_Contable
        '
        Me.Cuenta_Contable.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentMethodsBindingSource, "Cuenta_Contable", True))
        Me.Cuenta_Contable.Location = New System.Drawing.Point(133, 103)
        Me.Cuenta_Contable.Name = "Cuenta_Contable"
        Me.Cuenta_Contable.Size = New System.Drawing.Size(182, 22)
        Me.Cuenta_Contable.TabIndex = 82
        Me.Cuenta_Contable.Visible = False
        '
        'PaymentMethodsBindingSource
        '
        Me.PaymentMethodsBindingSource.DataMember = "MediosDePagos"
        Me.PaymentMethodsBindingSource.DataSource = Me.DsMediosDePagos
        '
        'DsMediosDePagos
        '
        Me.DsMediosDePagos.DataSetName = "DsMediosDePagos"
        Me.DsMediosDePagos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentMethodsBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(133, 76)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(465, 22)
        Me.Descripcion.TabIndex = 80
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(196, 50)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 78
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(35, 52)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código"
        '
        'NombreLabel
        '
        Me.NombreLabel.AutoSize = True
        Me.NombreLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreLabel.Location = New System.Drawing.Point(35, 78)
        Me.NombreLabel.Name = "NombreLabel"
        Me.NombreLabel.Size = New System.Drawing.Size(75, 15)
        Me.NombreLabel.TabIndex = 2
        Me.NombreLabel.Text = "Descripción"
        '
        'PoblacionLabel
        '
        Me.PoblacionLabel.AutoSize = True
        Me.PoblacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoblacionLabel.Location = New System.Drawing.Point(35, 105)
        Me.PoblacionLabel.Name = "PoblacionLabel"
        Me.PoblacionLabel.Size = New System.Drawing.Size(82, 15)
        Me.PoblacionLabel.TabIndex = 8
        Me.PoblacionLabel.Text = "Cta. Contable"
        Me.PoblacionLabel.Visible = False
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(674, 285)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Persona_Juridica_Fisica)
        Me.GroupBox2.Controls.Add(Me.Sufijo)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.BIC)
        Me.GroupBox2.Controls.Add(Me.Cuenta_IBAN)
        Me.GroupBox2.Controls.Add(Me.SufijoLabel)
        Me.GroupBox2.Controls.Add(Me.Cta_Bancaria_IngresoLabel)
        Me.GroupBox2.Controls.Add(Me.Cta_Bancaria)
        Me.GroupBox2.Controls.Add(Me.Nif_OrdenanteLabel)
        Me.GroupBox2.Controls.Add(Me.Nif_Ordenante)
        Me.GroupBox2.Controls.Add(Me.Nombre_OrdenanteLabel)
        Me.GroupBox2.Controls.Add(Me.Nombre_Ordenante)
        Me.GroupBox2.Location = New System.Drawing.Point(21, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(632, 215)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        '
        'Persona_Juridica_Fisica
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Persona_Juridica_Fisica.Appearance = Appearance1
        Me.Persona_Juridica_Fisica.BackColor = System.Drawing.Color.Transparent
        Me.Persona_Juridica_Fisica.BloquearEdicion = False
        Me.Persona_Juridica_Fisica.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Persona_Juridica_Fisica.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentMethodsBindingSource, "Persona_Juridica_Fisica", True))
        Me.Persona_Juridica_Fisica.ItemAppearance = Appearance2
        Me.Persona_Juridica_Fisica.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Persona Jurídica"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Persona Física"
        Me.Persona_Juridica_Fisica.Items.Add(ValueListItem1)
        Me.Persona_Juridica_Fisica.Items.Add(ValueListItem2)
        Me.Persona_Juridica_Fisica.ItemSpacingHorizontal = 2
        Me.Persona_Juridica_Fisica.ItemSpacingVertical = 2
        Me.Persona_Juridica_Fisica.Location = New System.Drawing.Point(404, 143)
        Me.Persona_Juridica_Fisica.Name = "Persona_Juridica_Fisica"
        Me.Persona_Juridica_Fisica.Size = New System.Drawing.Size(179, 46)
        Me.Persona_Juridica_Fisica.TabIndex = 24
        '
        'Sufijo
        '
        Me.Sufijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentMethodsBindingSource, "Sufijo", True))
        Me.Sufijo.Location = New System.Drawing.Point(199, 134)
        Me.Sufijo.Name = "Sufijo"
        Me.Sufijo.Size = New System.Drawing.Size(54, 22)
        Me.Sufijo.TabIndex = 23
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(42, 169)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 15)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Agencia  (BIC)"
        '
        'BIC
        '
        Me.BIC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentMethodsBindingSource, "BIC", True))
        Me.BIC.Location = New System.Drawing.Point(199, 167)
        Me.BIC.Name = "BIC"
        Me.BIC.Size = New System.Drawing.Size(144, 22)
        Me.BIC.TabIndex = 18
        '
        'Cuenta_IBAN
        '
        Me.Cuenta_IBAN.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentMethodsBindingSource, "Cuenta_IBAN", True))
        Me.Cuenta_IBAN.Location = New System.Drawing.Point(199, 103)
        Me.Cuenta_IBAN.Name = "Cuenta_IBAN"
        Me.Cuenta_IBAN.Size = New System.Drawing.Size(54, 22)
        Me.Cuenta_IBAN.TabIndex = 17
        '
        'SufijoLabel
        '
        Me.SufijoLabel.AutoSize = True
        Me.SufijoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SufijoLabel.Location = New System.Drawing.Point(42, 137)
        Me.SufijoLabel.Name = "Sufijo_FacturacionLabel"
        Me.SufijoLabel.Size = New System.Drawing.Size(39, 15)
        Me.SufijoLabel.TabIndex = 12
        Me.SufijoLabel.Text = "Sufijo"
        '
        'Cta_Bancaria_IngresoLabel
        '
        Me.Cta_Bancaria_IngresoLabel.AutoSize = True
        Me.Cta_Bancaria_IngresoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cta_Bancaria_IngresoLabel.Location = New System.Drawing.Point(42, 105)
        Me.Cta_Bancaria_IngresoLabel.Name = "Cta_Bancaria_IngresoLabel"
        Me.Cta_Bancaria_IngresoLabel.Size = New System.Drawing.Size(85, 15)
        Me.Cta_Bancaria_IngresoLabel.TabIndex = 10
        Me.Cta_Bancaria_IngresoLabel.Text = "Cuenta (IBAN)"
        '
        'Cta_Bancaria
        '
        Me.Cta_Bancaria.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentMethodsBindingSource, "Cta_Bancaria", True))
        Me.Cta_Bancaria.Location = New System.Drawing.Point(259, 103)
        Me.Cta_Bancaria.Name = "Cta_Bancaria"
        Me.Cta_Bancaria.Size = New System.Drawing.Size(205, 22)
        Me.Cta_Bancaria.TabIndex = 11
        '
        'Nif_OrdenanteLabel
        '
        Me.Nif_OrdenanteLabel.AutoSize = True
        Me.Nif_OrdenanteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nif_OrdenanteLabel.Location = New System.Drawing.Point(42, 73)
        Me.Nif_OrdenanteLabel.Name = "Nif_OrdenanteLabel"
        Me.Nif_OrdenanteLabel.Size = New System.Drawing.Size(85, 15)
        Me.Nif_OrdenanteLabel.TabIndex = 8
        Me.Nif_OrdenanteLabel.Text = "Nif Ordenante"
        '
        'Nif_Ordenante
        '
        Me.Nif_Ordenante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentMethodsBindingSource, "Nif_Ordenante", True))
        Me.Nif_Ordenante.Location = New System.Drawing.Point(199, 71)
        Me.Nif_Ordenante.Name = "Nif_Ordenante"
        Me.Nif_Ordenante.Size = New System.Drawing.Size(144, 22)
        Me.Nif_Ordenante.TabIndex = 9
        '
        'Nombre_OrdenanteLabel
        '
        Me.Nombre_OrdenanteLabel.AutoSize = True
        Me.Nombre_OrdenanteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_OrdenanteLabel.Location = New System.Drawing.Point(42, 41)
        Me.Nombre_OrdenanteLabel.Name = "Nombre_OrdenanteLabel"
        Me.Nombre_OrdenanteLabel.Size = New System.Drawing.Size(115, 15)
        Me.Nombre_OrdenanteLabel.TabIndex = 6
        Me.Nombre_OrdenanteLabel.Text = "Nombre Ordenante"
        '
        'Nombre_Ordenante
        '
        Me.Nombre_Ordenante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentMethodsBindingSource, "Nombre_Ordenante", True))
        Me.Nombre_Ordenante.Location = New System.Drawing.Point(199, 39)
        Me.Nombre_Ordenante.Name = "Nombre_Ordenante"
        Me.Nombre_Ordenante.Size = New System.Drawing.Size(384, 22)
        Me.Nombre_Ordenante.TabIndex = 7
        '
        'MainTabs
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance3
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.Appearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.ClientAreaAppearance = Appearance5
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Location = New System.Drawing.Point(8, 49)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(678, 311)
        Me.MainTabs.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Datos Transferencias"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(674, 285)
        '
        'Codigo
        '
        Me.Codigo.AutoSize = False
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentMethodsBindingSource, "Codigo", True))
        Me.Codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo.Location = New System.Drawing.Point(133, 50)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(56, 21)
        Me.Codigo.TabIndex = 456
        Me.Codigo.Value = Nothing
        '
        'FormMedioDePagos
        '
        Me.ClientSize = New System.Drawing.Size(693, 368)
        Me.Name = "FormMedioDePagos"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Cuenta_Contable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentMethodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMediosDePagos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Persona_Juridica_Fisica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sufijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BIC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cuenta_IBAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cta_Bancaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif_Ordenante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Ordenante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabs As TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CodigoBuscar As TellaNoBotonBuscador
    Friend WithEvents Cuenta_Contable As TellaNoEditorTexto
    Friend WithEvents Descripcion As TellaNoEditorTexto
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Cta_Bancaria As TellaNoEditorTexto
    Friend WithEvents Nif_Ordenante As TellaNoEditorTexto
    Friend WithEvents Nombre_Ordenante As TellaNoEditorTexto
    Friend WithEvents CodigoLabel As Label
    Friend WithEvents NombreLabel As Label
    Friend WithEvents PoblacionLabel As Label
    Friend WithEvents SufijoLabel As Label
    Friend WithEvents Cta_Bancaria_IngresoLabel As Label
    Friend WithEvents Nif_OrdenanteLabel As Label
    Friend WithEvents Nombre_OrdenanteLabel As Label
    Friend WithEvents Cuenta_IBAN As TellaNoEditorTexto
    Friend WithEvents Label2 As Label
    Friend WithEvents BIC As TellaNoEditorTexto
    Friend WithEvents PaymentMethodsBindingSource As BindingSource
    Friend WithEvents DsMediosDePagos As CapaDatos.DsMediosDePagos
    Friend WithEvents Sufijo As TellaNoEditorTexto
    Friend WithEvents Persona_Juridica_Fisica As TellaNoEditorOption
    Friend WithEvents Codigo As TellaNoEditorNumerico
End Class
