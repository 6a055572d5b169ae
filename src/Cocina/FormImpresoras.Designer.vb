<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormImpresoras
    Inherits CapaUtil.zFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblActivar_Negrita = New System.Windows.Forms.Label()
        Me.Activar_Negrita = New CapaUtil.TellaNoEditorTexto()
        Me.BsImpresoras = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsImpresoras = New CapaDatosCocina.DsImpresoras()
        Me.LblCancelar_Negrita = New System.Windows.Forms.Label()
        Me.Cancelar_Negrita = New CapaUtil.TellaNoEditorTexto()
        Me.LblLineas_Salto_Final = New System.Windows.Forms.Label()
        Me.Lineas_Salto_Final = New CapaUtil.TellaNoEditorTexto()
        Me.LblExpulsion_Papel_Slip = New System.Windows.Forms.Label()
        Me.Expulsion_Papel_Slip = New CapaUtil.TellaNoEditorTexto()
        Me.LblSalto_Lineas = New System.Windows.Forms.Label()
        Me.Salto_Lineas = New CapaUtil.TellaNoEditorTexto()
        Me.LblActivar_Papel = New System.Windows.Forms.Label()
        Me.Activar_Papel = New CapaUtil.TellaNoEditorTexto()
        Me.LblTipo_Letra_Inicial = New System.Windows.Forms.Label()
        Me.Tipo_Letra_Inicial = New CapaUtil.TellaNoEditorTexto()
        Me.LblCorte_Papel = New System.Windows.Forms.Label()
        Me.Corte_Papel = New CapaUtil.TellaNoEditorTexto()
        Me.LblBorrar_Display = New System.Windows.Forms.Label()
        Me.Borrar_Display = New CapaUtil.TellaNoEditorTexto()
        Me.LblCancelar_Display = New System.Windows.Forms.Label()
        Me.Cancelar_Display = New CapaUtil.TellaNoEditorTexto()
        Me.LblActivar_Display = New System.Windows.Forms.Label()
        Me.Activar_Display = New CapaUtil.TellaNoEditorTexto()
        Me.LblInicializar_Impresora = New System.Windows.Forms.Label()
        Me.Inicializar_Impresora = New CapaUtil.TellaNoEditorTexto()
        Me.LblApertura_Cajon = New System.Windows.Forms.Label()
        Me.Apertura_Cajon = New CapaUtil.TellaNoEditorTexto()
        Me.LblEsp_Cinta_Control = New System.Windows.Forms.Label()
        Me.Esp_Cinta_Control = New CapaUtil.TellaNoEditorTexto()
        Me.LblImpresion_Logo = New System.Windows.Forms.Label()
        Me.Impresion_Logo = New CapaUtil.TellaNoEditorTexto()
        Me.LblLiberacion_Papel = New System.Windows.Forms.Label()
        Me.Liberacion_Papel = New CapaUtil.TellaNoEditorTexto()
        Me.LblCancelar_SlipPrinter = New System.Windows.Forms.Label()
        Me.Cancelar_SlipPrinter = New CapaUtil.TellaNoEditorTexto()
        Me.LblActivar_SlipPrinter = New System.Windows.Forms.Label()
        Me.Activar_SlipPrinter = New CapaUtil.TellaNoEditorTexto()
        Me.LblCancelar_Color_Rojo = New System.Windows.Forms.Label()
        Me.Cancelar_Color_Rojo = New CapaUtil.TellaNoEditorTexto()
        Me.LblActivar_Color_Rojo = New System.Windows.Forms.Label()
        Me.Activar_Color_Rojo = New CapaUtil.TellaNoEditorTexto()
        Me.LblCancelar_Expandida = New System.Windows.Forms.Label()
        Me.Cancelar_Expandida = New CapaUtil.TellaNoEditorTexto()
        Me.LblActivar_Expandida = New System.Windows.Forms.Label()
        Me.Activar_Expandida = New CapaUtil.TellaNoEditorTexto()
        Me.LblCancelar_Letra_Alta = New System.Windows.Forms.Label()
        Me.Cancelar_Letra_Alta = New CapaUtil.TellaNoEditorTexto()
        Me.LblActivar_Letra_Alta = New System.Windows.Forms.Label()
        Me.Activar_Letra_Alta = New CapaUtil.TellaNoEditorTexto()
        Me.LblSecuencia_Inicio2 = New System.Windows.Forms.Label()
        Me.Secuencia_Inicio2 = New CapaUtil.TellaNoEditorTexto()
        Me.LblSecuencia_Inicio1 = New System.Windows.Forms.Label()
        Me.Secuencia_Inicio1 = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TellaNoBotonClick1 = New CapaUtil.TellaNoBotonClick()
        Me.BuscarEnRed = New CapaUtil.TellaNoBotonClick()
        Me.UltraComboEditor1 = New CapaUtil.TellaNoEditorCombo()
        Me.RecursosRedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSRecursosRed = New CapaDatosCocina.DSRecursosRed()
        Me.BuscarParametros = New CapaUtil.TellaNoBotonClick()
        Me.Usar_Caracteres_Control = New CapaUtil.TellaNoEditorCheck()
        Me.LblCaracteres_Display = New System.Windows.Forms.Label()
        Me.Caracteres_Display = New CapaUtil.TellaNoEditorNumerico()
        Me.LblAncho_Caracteres = New System.Windows.Forms.Label()
        Me.Ancho_Caracteres = New CapaUtil.TellaNoEditorNumerico()
        Me.LblAncho_Expandido = New System.Windows.Forms.Label()
        Me.Ancho_Expandido = New CapaUtil.TellaNoEditorNumerico()
        Me.LblAsignacion = New System.Windows.Forms.Label()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LblNombre = New System.Windows.Forms.Label()
        Me.Nombre = New CapaUtil.TellaNoEditorTexto()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BuscarPosForNet = New CapaUtil.TellaNoBotonClick()
        Me.PFN_IdentificadorLabel = New System.Windows.Forms.Label()
        Me.PFN_Identificador = New CapaUtil.TellaNoEditorTexto()
        Me.PFN_TipoLabel = New System.Windows.Forms.Label()
        Me.PFN_Tipo = New CapaUtil.TellaNoEditorOption()
        Me.UltraTabControl1 = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Activar_Negrita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsImpresoras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImpresoras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cancelar_Negrita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lineas_Salto_Final, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Expulsion_Papel_Slip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Salto_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Activar_Papel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Letra_Inicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Corte_Papel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Borrar_Display, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cancelar_Display, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Activar_Display, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inicializar_Impresora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Apertura_Cajon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Esp_Cinta_Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Impresion_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Liberacion_Papel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cancelar_SlipPrinter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Activar_SlipPrinter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cancelar_Color_Rojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Activar_Color_Rojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cancelar_Expandida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Activar_Expandida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cancelar_Letra_Alta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Activar_Letra_Alta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Secuencia_Inicio2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Secuencia_Inicio1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.UltraComboEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecursosRedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSRecursosRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Caracteres_Display, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ancho_Caracteres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ancho_Expandido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PFN_Identificador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PFN_Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.UltraTabControl1)
        Me.PanelPpal.Size = New System.Drawing.Size(842, 598)
        Me.PanelPpal.Controls.SetChildIndex(Me.UltraTabControl1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(814, 521)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.LblActivar_Negrita)
        Me.GroupBox1.Controls.Add(Me.Activar_Negrita)
        Me.GroupBox1.Controls.Add(Me.LblCancelar_Negrita)
        Me.GroupBox1.Controls.Add(Me.Cancelar_Negrita)
        Me.GroupBox1.Controls.Add(Me.LblLineas_Salto_Final)
        Me.GroupBox1.Controls.Add(Me.Lineas_Salto_Final)
        Me.GroupBox1.Controls.Add(Me.LblExpulsion_Papel_Slip)
        Me.GroupBox1.Controls.Add(Me.Expulsion_Papel_Slip)
        Me.GroupBox1.Controls.Add(Me.LblSalto_Lineas)
        Me.GroupBox1.Controls.Add(Me.Salto_Lineas)
        Me.GroupBox1.Controls.Add(Me.LblActivar_Papel)
        Me.GroupBox1.Controls.Add(Me.Activar_Papel)
        Me.GroupBox1.Controls.Add(Me.LblTipo_Letra_Inicial)
        Me.GroupBox1.Controls.Add(Me.Tipo_Letra_Inicial)
        Me.GroupBox1.Controls.Add(Me.LblCorte_Papel)
        Me.GroupBox1.Controls.Add(Me.Corte_Papel)
        Me.GroupBox1.Controls.Add(Me.LblBorrar_Display)
        Me.GroupBox1.Controls.Add(Me.Borrar_Display)
        Me.GroupBox1.Controls.Add(Me.LblCancelar_Display)
        Me.GroupBox1.Controls.Add(Me.Cancelar_Display)
        Me.GroupBox1.Controls.Add(Me.LblActivar_Display)
        Me.GroupBox1.Controls.Add(Me.Activar_Display)
        Me.GroupBox1.Controls.Add(Me.LblInicializar_Impresora)
        Me.GroupBox1.Controls.Add(Me.Inicializar_Impresora)
        Me.GroupBox1.Controls.Add(Me.LblApertura_Cajon)
        Me.GroupBox1.Controls.Add(Me.Apertura_Cajon)
        Me.GroupBox1.Controls.Add(Me.LblEsp_Cinta_Control)
        Me.GroupBox1.Controls.Add(Me.Esp_Cinta_Control)
        Me.GroupBox1.Controls.Add(Me.LblImpresion_Logo)
        Me.GroupBox1.Controls.Add(Me.Impresion_Logo)
        Me.GroupBox1.Controls.Add(Me.LblLiberacion_Papel)
        Me.GroupBox1.Controls.Add(Me.Liberacion_Papel)
        Me.GroupBox1.Controls.Add(Me.LblCancelar_SlipPrinter)
        Me.GroupBox1.Controls.Add(Me.Cancelar_SlipPrinter)
        Me.GroupBox1.Controls.Add(Me.LblActivar_SlipPrinter)
        Me.GroupBox1.Controls.Add(Me.Activar_SlipPrinter)
        Me.GroupBox1.Controls.Add(Me.LblCancelar_Color_Rojo)
        Me.GroupBox1.Controls.Add(Me.Cancelar_Color_Rojo)
        Me.GroupBox1.Controls.Add(Me.LblActivar_Color_Rojo)
        Me.GroupBox1.Controls.Add(Me.Activar_Color_Rojo)
        Me.GroupBox1.Controls.Add(Me.LblCancelar_Expandida)
        Me.GroupBox1.Controls.Add(Me.Cancelar_Expandida)
        Me.GroupBox1.Controls.Add(Me.LblActivar_Expandida)
        Me.GroupBox1.Controls.Add(Me.Activar_Expandida)
        Me.GroupBox1.Controls.Add(Me.LblCancelar_Letra_Alta)
        Me.GroupBox1.Controls.Add(Me.Cancelar_Letra_Alta)
        Me.GroupBox1.Controls.Add(Me.LblActivar_Letra_Alta)
        Me.GroupBox1.Controls.Add(Me.Activar_Letra_Alta)
        Me.GroupBox1.Controls.Add(Me.LblSecuencia_Inicio2)
        Me.GroupBox1.Controls.Add(Me.Secuencia_Inicio2)
        Me.GroupBox1.Controls.Add(Me.LblSecuencia_Inicio1)
        Me.GroupBox1.Controls.Add(Me.Secuencia_Inicio1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 141)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(784, 374)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'LblActivar_Negrita
        '
        Me.LblActivar_Negrita.AutoSize = True
        Me.LblActivar_Negrita.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActivar_Negrita.Location = New System.Drawing.Point(12, 16)
        Me.LblActivar_Negrita.Name = "LblActivar_Negrita"
        Me.LblActivar_Negrita.Size = New System.Drawing.Size(91, 15)
        Me.LblActivar_Negrita.TabIndex = 50
        Me.LblActivar_Negrita.Text = "Activar Negrita"
        '
        'Activar_Negrita
        '
        Me.Activar_Negrita.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Activar_Negrita", True))
        Me.Activar_Negrita.Location = New System.Drawing.Point(171, 14)
        Me.Activar_Negrita.Name = "Activar_Negrita"
        Me.Activar_Negrita.Size = New System.Drawing.Size(191, 22)
        Me.Activar_Negrita.TabIndex = 51
        '
        'BsImpresoras
        '
        Me.BsImpresoras.DataMember = "Impresoras"
        Me.BsImpresoras.DataSource = Me.DsImpresoras
        '
        'DsImpresoras
        '
        Me.DsImpresoras.DataSetName = "DsImpresoras"
        Me.DsImpresoras.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblCancelar_Negrita
        '
        Me.LblCancelar_Negrita.AutoSize = True
        Me.LblCancelar_Negrita.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar_Negrita.Location = New System.Drawing.Point(12, 43)
        Me.LblCancelar_Negrita.Name = "LblCancelar_Negrita"
        Me.LblCancelar_Negrita.Size = New System.Drawing.Size(102, 15)
        Me.LblCancelar_Negrita.TabIndex = 48
        Me.LblCancelar_Negrita.Text = "Cancelar Negrita"
        '
        'Cancelar_Negrita
        '
        Me.Cancelar_Negrita.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Cancelar_Negrita", True))
        Me.Cancelar_Negrita.Location = New System.Drawing.Point(171, 41)
        Me.Cancelar_Negrita.Name = "Cancelar_Negrita"
        Me.Cancelar_Negrita.Size = New System.Drawing.Size(191, 22)
        Me.Cancelar_Negrita.TabIndex = 49
        '
        'LblLineas_Salto_Final
        '
        Me.LblLineas_Salto_Final.AutoSize = True
        Me.LblLineas_Salto_Final.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLineas_Salto_Final.Location = New System.Drawing.Point(412, 313)
        Me.LblLineas_Salto_Final.Name = "LblLineas_Salto_Final"
        Me.LblLineas_Salto_Final.Size = New System.Drawing.Size(136, 15)
        Me.LblLineas_Salto_Final.TabIndex = 46
        Me.LblLineas_Salto_Final.Text = "Líneas de Salto al Final"
        '
        'Lineas_Salto_Final
        '
        Me.Lineas_Salto_Final.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Lineas_Salto_Final", True))
        Me.Lineas_Salto_Final.Location = New System.Drawing.Point(575, 311)
        Me.Lineas_Salto_Final.Name = "Lineas_Salto_Final"
        Me.Lineas_Salto_Final.Size = New System.Drawing.Size(191, 22)
        Me.Lineas_Salto_Final.TabIndex = 47
        '
        'LblExpulsion_Papel_Slip
        '
        Me.LblExpulsion_Papel_Slip.AutoSize = True
        Me.LblExpulsion_Papel_Slip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExpulsion_Papel_Slip.Location = New System.Drawing.Point(412, 286)
        Me.LblExpulsion_Papel_Slip.Name = "LblExpulsion_Papel_Slip"
        Me.LblExpulsion_Papel_Slip.Size = New System.Drawing.Size(121, 15)
        Me.LblExpulsion_Papel_Slip.TabIndex = 44
        Me.LblExpulsion_Papel_Slip.Text = "Expulsión Papel Slip"
        '
        'Expulsion_Papel_Slip
        '
        Me.Expulsion_Papel_Slip.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Expulsion_Papel_Slip", True))
        Me.Expulsion_Papel_Slip.Location = New System.Drawing.Point(575, 284)
        Me.Expulsion_Papel_Slip.Name = "Expulsion_Papel_Slip"
        Me.Expulsion_Papel_Slip.Size = New System.Drawing.Size(191, 22)
        Me.Expulsion_Papel_Slip.TabIndex = 45
        '
        'LblSalto_Lineas
        '
        Me.LblSalto_Lineas.AutoSize = True
        Me.LblSalto_Lineas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSalto_Lineas.Location = New System.Drawing.Point(412, 259)
        Me.LblSalto_Lineas.Name = "LblSalto_Lineas"
        Me.LblSalto_Lineas.Size = New System.Drawing.Size(77, 15)
        Me.LblSalto_Lineas.TabIndex = 42
        Me.LblSalto_Lineas.Text = "Salto Líneas"
        '
        'Salto_Lineas
        '
        Me.Salto_Lineas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Salto_Lineas", True))
        Me.Salto_Lineas.Location = New System.Drawing.Point(575, 257)
        Me.Salto_Lineas.Name = "Salto_Lineas"
        Me.Salto_Lineas.Size = New System.Drawing.Size(191, 22)
        Me.Salto_Lineas.TabIndex = 43
        '
        'LblActivar_Papel
        '
        Me.LblActivar_Papel.AutoSize = True
        Me.LblActivar_Papel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActivar_Papel.Location = New System.Drawing.Point(412, 232)
        Me.LblActivar_Papel.Name = "LblActivar_Papel"
        Me.LblActivar_Papel.Size = New System.Drawing.Size(82, 15)
        Me.LblActivar_Papel.TabIndex = 40
        Me.LblActivar_Papel.Text = "Activar Papel"
        '
        'Activar_Papel
        '
        Me.Activar_Papel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Activar_Papel", True))
        Me.Activar_Papel.Location = New System.Drawing.Point(575, 230)
        Me.Activar_Papel.Name = "Activar_Papel"
        Me.Activar_Papel.Size = New System.Drawing.Size(191, 22)
        Me.Activar_Papel.TabIndex = 41
        '
        'LblTipo_Letra_Inicial
        '
        Me.LblTipo_Letra_Inicial.AutoSize = True
        Me.LblTipo_Letra_Inicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo_Letra_Inicial.Location = New System.Drawing.Point(412, 205)
        Me.LblTipo_Letra_Inicial.Name = "LblTipo_Letra_Inicial"
        Me.LblTipo_Letra_Inicial.Size = New System.Drawing.Size(117, 15)
        Me.LblTipo_Letra_Inicial.TabIndex = 38
        Me.LblTipo_Letra_Inicial.Text = "Tipo de Letra Inicial"
        '
        'Tipo_Letra_Inicial
        '
        Me.Tipo_Letra_Inicial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Tipo_Letra_Inicial", True))
        Me.Tipo_Letra_Inicial.Location = New System.Drawing.Point(575, 203)
        Me.Tipo_Letra_Inicial.Name = "Tipo_Letra_Inicial"
        Me.Tipo_Letra_Inicial.Size = New System.Drawing.Size(191, 22)
        Me.Tipo_Letra_Inicial.TabIndex = 39
        '
        'LblCorte_Papel
        '
        Me.LblCorte_Papel.AutoSize = True
        Me.LblCorte_Papel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCorte_Papel.Location = New System.Drawing.Point(412, 178)
        Me.LblCorte_Papel.Name = "LblCorte_Papel"
        Me.LblCorte_Papel.Size = New System.Drawing.Size(73, 15)
        Me.LblCorte_Papel.TabIndex = 36
        Me.LblCorte_Papel.Text = "Corte Papel"
        '
        'Corte_Papel
        '
        Me.Corte_Papel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Corte_Papel", True))
        Me.Corte_Papel.Location = New System.Drawing.Point(575, 176)
        Me.Corte_Papel.Name = "Corte_Papel"
        Me.Corte_Papel.Size = New System.Drawing.Size(191, 22)
        Me.Corte_Papel.TabIndex = 37
        '
        'LblBorrar_Display
        '
        Me.LblBorrar_Display.AutoSize = True
        Me.LblBorrar_Display.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBorrar_Display.Location = New System.Drawing.Point(412, 151)
        Me.LblBorrar_Display.Name = "LblBorrar_Display"
        Me.LblBorrar_Display.Size = New System.Drawing.Size(88, 15)
        Me.LblBorrar_Display.TabIndex = 34
        Me.LblBorrar_Display.Text = "Borrar Display"
        '
        'Borrar_Display
        '
        Me.Borrar_Display.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Borrar_Display", True))
        Me.Borrar_Display.Location = New System.Drawing.Point(575, 149)
        Me.Borrar_Display.Name = "Borrar_Display"
        Me.Borrar_Display.Size = New System.Drawing.Size(191, 22)
        Me.Borrar_Display.TabIndex = 35
        '
        'LblCancelar_Display
        '
        Me.LblCancelar_Display.AutoSize = True
        Me.LblCancelar_Display.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar_Display.Location = New System.Drawing.Point(412, 124)
        Me.LblCancelar_Display.Name = "LblCancelar_Display"
        Me.LblCancelar_Display.Size = New System.Drawing.Size(102, 15)
        Me.LblCancelar_Display.TabIndex = 32
        Me.LblCancelar_Display.Text = "Cancelar Display"
        '
        'Cancelar_Display
        '
        Me.Cancelar_Display.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Cancelar_Display", True))
        Me.Cancelar_Display.Location = New System.Drawing.Point(575, 122)
        Me.Cancelar_Display.Name = "Cancelar_Display"
        Me.Cancelar_Display.Size = New System.Drawing.Size(191, 22)
        Me.Cancelar_Display.TabIndex = 33
        '
        'LblActivar_Display
        '
        Me.LblActivar_Display.AutoSize = True
        Me.LblActivar_Display.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActivar_Display.Location = New System.Drawing.Point(412, 97)
        Me.LblActivar_Display.Name = "LblActivar_Display"
        Me.LblActivar_Display.Size = New System.Drawing.Size(91, 15)
        Me.LblActivar_Display.TabIndex = 30
        Me.LblActivar_Display.Text = "Activar Display"
        '
        'Activar_Display
        '
        Me.Activar_Display.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Activar_Display", True))
        Me.Activar_Display.Location = New System.Drawing.Point(575, 95)
        Me.Activar_Display.Name = "Activar_Display"
        Me.Activar_Display.Size = New System.Drawing.Size(191, 22)
        Me.Activar_Display.TabIndex = 31
        '
        'LblInicializar_Impresora
        '
        Me.LblInicializar_Impresora.AutoSize = True
        Me.LblInicializar_Impresora.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInicializar_Impresora.Location = New System.Drawing.Point(412, 70)
        Me.LblInicializar_Impresora.Name = "LblInicializar_Impresora"
        Me.LblInicializar_Impresora.Size = New System.Drawing.Size(123, 15)
        Me.LblInicializar_Impresora.TabIndex = 28
        Me.LblInicializar_Impresora.Text = "Inicializar Impresora"
        '
        'Inicializar_Impresora
        '
        Me.Inicializar_Impresora.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Inicializar_Impresora", True))
        Me.Inicializar_Impresora.Location = New System.Drawing.Point(575, 68)
        Me.Inicializar_Impresora.Name = "Inicializar_Impresora"
        Me.Inicializar_Impresora.Size = New System.Drawing.Size(191, 22)
        Me.Inicializar_Impresora.TabIndex = 29
        '
        'LblApertura_Cajon
        '
        Me.LblApertura_Cajon.AutoSize = True
        Me.LblApertura_Cajon.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblApertura_Cajon.Location = New System.Drawing.Point(412, 43)
        Me.LblApertura_Cajon.Name = "LblApertura_Cajon"
        Me.LblApertura_Cajon.Size = New System.Drawing.Size(92, 15)
        Me.LblApertura_Cajon.TabIndex = 26
        Me.LblApertura_Cajon.Text = "Apertura Cajón"
        '
        'Apertura_Cajon
        '
        Me.Apertura_Cajon.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Apertura_Cajon", True))
        Me.Apertura_Cajon.Location = New System.Drawing.Point(575, 41)
        Me.Apertura_Cajon.Name = "Apertura_Cajon"
        Me.Apertura_Cajon.Size = New System.Drawing.Size(191, 22)
        Me.Apertura_Cajon.TabIndex = 27
        '
        'LblEsp_Cinta_Control
        '
        Me.LblEsp_Cinta_Control.AutoSize = True
        Me.LblEsp_Cinta_Control.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEsp_Cinta_Control.Location = New System.Drawing.Point(412, 16)
        Me.LblEsp_Cinta_Control.Name = "LblEsp_Cinta_Control"
        Me.LblEsp_Cinta_Control.Size = New System.Drawing.Size(107, 15)
        Me.LblEsp_Cinta_Control.TabIndex = 24
        Me.LblEsp_Cinta_Control.Text = "Esp. Cinta Control"
        '
        'Esp_Cinta_Control
        '
        Me.Esp_Cinta_Control.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Esp_Cinta_Control", True))
        Me.Esp_Cinta_Control.Location = New System.Drawing.Point(575, 14)
        Me.Esp_Cinta_Control.Name = "Esp_Cinta_Control"
        Me.Esp_Cinta_Control.Size = New System.Drawing.Size(191, 22)
        Me.Esp_Cinta_Control.TabIndex = 25
        '
        'LblImpresion_Logo
        '
        Me.LblImpresion_Logo.AutoSize = True
        Me.LblImpresion_Logo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImpresion_Logo.Location = New System.Drawing.Point(412, 340)
        Me.LblImpresion_Logo.Name = "LblImpresion_Logo"
        Me.LblImpresion_Logo.Size = New System.Drawing.Size(95, 15)
        Me.LblImpresion_Logo.TabIndex = 22
        Me.LblImpresion_Logo.Text = "Impresión Logo"
        '
        'Impresion_Logo
        '
        Me.Impresion_Logo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Impresion_Logo", True))
        Me.Impresion_Logo.Location = New System.Drawing.Point(575, 338)
        Me.Impresion_Logo.Name = "Impresion_Logo"
        Me.Impresion_Logo.Size = New System.Drawing.Size(191, 22)
        Me.Impresion_Logo.TabIndex = 23
        '
        'LblLiberacion_Papel
        '
        Me.LblLiberacion_Papel.AutoSize = True
        Me.LblLiberacion_Papel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLiberacion_Papel.Location = New System.Drawing.Point(12, 340)
        Me.LblLiberacion_Papel.Name = "LblLiberacion_Papel"
        Me.LblLiberacion_Papel.Size = New System.Drawing.Size(122, 15)
        Me.LblLiberacion_Papel.TabIndex = 20
        Me.LblLiberacion_Papel.Text = "Liberación del Papel"
        '
        'Liberacion_Papel
        '
        Me.Liberacion_Papel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Liberacion_Papel", True))
        Me.Liberacion_Papel.Location = New System.Drawing.Point(171, 338)
        Me.Liberacion_Papel.Name = "Liberacion_Papel"
        Me.Liberacion_Papel.Size = New System.Drawing.Size(191, 22)
        Me.Liberacion_Papel.TabIndex = 21
        '
        'LblCancelar_SlipPrinter
        '
        Me.LblCancelar_SlipPrinter.AutoSize = True
        Me.LblCancelar_SlipPrinter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar_SlipPrinter.Location = New System.Drawing.Point(12, 313)
        Me.LblCancelar_SlipPrinter.Name = "LblCancelar_SlipPrinter"
        Me.LblCancelar_SlipPrinter.Size = New System.Drawing.Size(121, 15)
        Me.LblCancelar_SlipPrinter.TabIndex = 18
        Me.LblCancelar_SlipPrinter.Text = "Cancelar SlipPrinter"
        '
        'Cancelar_SlipPrinter
        '
        Me.Cancelar_SlipPrinter.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Cancelar_SlipPrinter", True))
        Me.Cancelar_SlipPrinter.Location = New System.Drawing.Point(171, 311)
        Me.Cancelar_SlipPrinter.Name = "Cancelar_SlipPrinter"
        Me.Cancelar_SlipPrinter.Size = New System.Drawing.Size(191, 22)
        Me.Cancelar_SlipPrinter.TabIndex = 19
        '
        'LblActivar_SlipPrinter
        '
        Me.LblActivar_SlipPrinter.AutoSize = True
        Me.LblActivar_SlipPrinter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActivar_SlipPrinter.Location = New System.Drawing.Point(12, 286)
        Me.LblActivar_SlipPrinter.Name = "LblActivar_SlipPrinter"
        Me.LblActivar_SlipPrinter.Size = New System.Drawing.Size(110, 15)
        Me.LblActivar_SlipPrinter.TabIndex = 16
        Me.LblActivar_SlipPrinter.Text = "Activar SlipPrinter"
        '
        'Activar_SlipPrinter
        '
        Me.Activar_SlipPrinter.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Activar_SlipPrinter", True))
        Me.Activar_SlipPrinter.Location = New System.Drawing.Point(171, 284)
        Me.Activar_SlipPrinter.Name = "Activar_SlipPrinter"
        Me.Activar_SlipPrinter.Size = New System.Drawing.Size(191, 22)
        Me.Activar_SlipPrinter.TabIndex = 17
        '
        'LblCancelar_Color_Rojo
        '
        Me.LblCancelar_Color_Rojo.AutoSize = True
        Me.LblCancelar_Color_Rojo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar_Color_Rojo.Location = New System.Drawing.Point(12, 259)
        Me.LblCancelar_Color_Rojo.Name = "LblCancelar_Color_Rojo"
        Me.LblCancelar_Color_Rojo.Size = New System.Drawing.Size(119, 15)
        Me.LblCancelar_Color_Rojo.TabIndex = 14
        Me.LblCancelar_Color_Rojo.Text = "Cancelar Color Rojo"
        '
        'Cancelar_Color_Rojo
        '
        Me.Cancelar_Color_Rojo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Cancelar_Color_Rojo", True))
        Me.Cancelar_Color_Rojo.Location = New System.Drawing.Point(171, 257)
        Me.Cancelar_Color_Rojo.Name = "Cancelar_Color_Rojo"
        Me.Cancelar_Color_Rojo.Size = New System.Drawing.Size(191, 22)
        Me.Cancelar_Color_Rojo.TabIndex = 15
        '
        'LblActivar_Color_Rojo
        '
        Me.LblActivar_Color_Rojo.AutoSize = True
        Me.LblActivar_Color_Rojo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActivar_Color_Rojo.Location = New System.Drawing.Point(12, 232)
        Me.LblActivar_Color_Rojo.Name = "LblActivar_Color_Rojo"
        Me.LblActivar_Color_Rojo.Size = New System.Drawing.Size(108, 15)
        Me.LblActivar_Color_Rojo.TabIndex = 12
        Me.LblActivar_Color_Rojo.Text = "Activar Color Rojo"
        '
        'Activar_Color_Rojo
        '
        Me.Activar_Color_Rojo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Activar_Color_Rojo", True))
        Me.Activar_Color_Rojo.Location = New System.Drawing.Point(171, 230)
        Me.Activar_Color_Rojo.Name = "Activar_Color_Rojo"
        Me.Activar_Color_Rojo.Size = New System.Drawing.Size(191, 22)
        Me.Activar_Color_Rojo.TabIndex = 13
        '
        'LblCancelar_Expandida
        '
        Me.LblCancelar_Expandida.AutoSize = True
        Me.LblCancelar_Expandida.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar_Expandida.Location = New System.Drawing.Point(12, 205)
        Me.LblCancelar_Expandida.Name = "LblCancelar_Expandida"
        Me.LblCancelar_Expandida.Size = New System.Drawing.Size(120, 15)
        Me.LblCancelar_Expandida.TabIndex = 10
        Me.LblCancelar_Expandida.Text = "Cancelar Expandida"
        '
        'Cancelar_Expandida
        '
        Me.Cancelar_Expandida.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Cancelar_Expandida", True))
        Me.Cancelar_Expandida.Location = New System.Drawing.Point(171, 203)
        Me.Cancelar_Expandida.Name = "Cancelar_Expandida"
        Me.Cancelar_Expandida.Size = New System.Drawing.Size(191, 22)
        Me.Cancelar_Expandida.TabIndex = 11
        '
        'LblActivar_Expandida
        '
        Me.LblActivar_Expandida.AutoSize = True
        Me.LblActivar_Expandida.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActivar_Expandida.Location = New System.Drawing.Point(12, 178)
        Me.LblActivar_Expandida.Name = "LblActivar_Expandida"
        Me.LblActivar_Expandida.Size = New System.Drawing.Size(109, 15)
        Me.LblActivar_Expandida.TabIndex = 8
        Me.LblActivar_Expandida.Text = "Activar Expandida"
        '
        'Activar_Expandida
        '
        Me.Activar_Expandida.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Activar_Expandida", True))
        Me.Activar_Expandida.Location = New System.Drawing.Point(171, 176)
        Me.Activar_Expandida.Name = "Activar_Expandida"
        Me.Activar_Expandida.Size = New System.Drawing.Size(191, 22)
        Me.Activar_Expandida.TabIndex = 9
        '
        'LblCancelar_Letra_Alta
        '
        Me.LblCancelar_Letra_Alta.AutoSize = True
        Me.LblCancelar_Letra_Alta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar_Letra_Alta.Location = New System.Drawing.Point(12, 151)
        Me.LblCancelar_Letra_Alta.Name = "LblCancelar_Letra_Alta"
        Me.LblCancelar_Letra_Alta.Size = New System.Drawing.Size(116, 15)
        Me.LblCancelar_Letra_Alta.TabIndex = 6
        Me.LblCancelar_Letra_Alta.Text = "Cancelar Letra Alta"
        '
        'Cancelar_Letra_Alta
        '
        Me.Cancelar_Letra_Alta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Cancelar_Letra_Alta", True))
        Me.Cancelar_Letra_Alta.Location = New System.Drawing.Point(171, 149)
        Me.Cancelar_Letra_Alta.Name = "Cancelar_Letra_Alta"
        Me.Cancelar_Letra_Alta.Size = New System.Drawing.Size(191, 22)
        Me.Cancelar_Letra_Alta.TabIndex = 7
        '
        'LblActivar_Letra_Alta
        '
        Me.LblActivar_Letra_Alta.AutoSize = True
        Me.LblActivar_Letra_Alta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActivar_Letra_Alta.Location = New System.Drawing.Point(12, 124)
        Me.LblActivar_Letra_Alta.Name = "LblActivar_Letra_Alta"
        Me.LblActivar_Letra_Alta.Size = New System.Drawing.Size(105, 15)
        Me.LblActivar_Letra_Alta.TabIndex = 4
        Me.LblActivar_Letra_Alta.Text = "Activar Letra Alta"
        '
        'Activar_Letra_Alta
        '
        Me.Activar_Letra_Alta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Activar_Letra_Alta", True))
        Me.Activar_Letra_Alta.Location = New System.Drawing.Point(171, 122)
        Me.Activar_Letra_Alta.Name = "Activar_Letra_Alta"
        Me.Activar_Letra_Alta.Size = New System.Drawing.Size(191, 22)
        Me.Activar_Letra_Alta.TabIndex = 5
        '
        'LblSecuencia_Inicio2
        '
        Me.LblSecuencia_Inicio2.AutoSize = True
        Me.LblSecuencia_Inicio2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSecuencia_Inicio2.Location = New System.Drawing.Point(12, 97)
        Me.LblSecuencia_Inicio2.Name = "LblSecuencia_Inicio2"
        Me.LblSecuencia_Inicio2.Size = New System.Drawing.Size(123, 15)
        Me.LblSecuencia_Inicio2.TabIndex = 2
        Me.LblSecuencia_Inicio2.Text = "Secuencia 2 al Inicio"
        '
        'Secuencia_Inicio2
        '
        Me.Secuencia_Inicio2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Secuencia_Inicio2", True))
        Me.Secuencia_Inicio2.Location = New System.Drawing.Point(171, 95)
        Me.Secuencia_Inicio2.Name = "Secuencia_Inicio2"
        Me.Secuencia_Inicio2.Size = New System.Drawing.Size(191, 22)
        Me.Secuencia_Inicio2.TabIndex = 3
        '
        'LblSecuencia_Inicio1
        '
        Me.LblSecuencia_Inicio1.AutoSize = True
        Me.LblSecuencia_Inicio1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSecuencia_Inicio1.Location = New System.Drawing.Point(12, 70)
        Me.LblSecuencia_Inicio1.Name = "LblSecuencia_Inicio1"
        Me.LblSecuencia_Inicio1.Size = New System.Drawing.Size(123, 15)
        Me.LblSecuencia_Inicio1.TabIndex = 0
        Me.LblSecuencia_Inicio1.Text = "Secuencia 1 al Inicio"
        '
        'Secuencia_Inicio1
        '
        Me.Secuencia_Inicio1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Secuencia_Inicio1", True))
        Me.Secuencia_Inicio1.Location = New System.Drawing.Point(171, 68)
        Me.Secuencia_Inicio1.Name = "Secuencia_Inicio1"
        Me.Secuencia_Inicio1.Size = New System.Drawing.Size(191, 22)
        Me.Secuencia_Inicio1.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.TellaNoBotonClick1)
        Me.GroupBox2.Controls.Add(Me.BuscarEnRed)
        Me.GroupBox2.Controls.Add(Me.UltraComboEditor1)
        Me.GroupBox2.Controls.Add(Me.BuscarParametros)
        Me.GroupBox2.Controls.Add(Me.Usar_Caracteres_Control)
        Me.GroupBox2.Controls.Add(Me.LblCaracteres_Display)
        Me.GroupBox2.Controls.Add(Me.Caracteres_Display)
        Me.GroupBox2.Controls.Add(Me.LblAncho_Caracteres)
        Me.GroupBox2.Controls.Add(Me.Ancho_Caracteres)
        Me.GroupBox2.Controls.Add(Me.LblAncho_Expandido)
        Me.GroupBox2.Controls.Add(Me.Ancho_Expandido)
        Me.GroupBox2.Controls.Add(Me.LblAsignacion)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.LblCodigo)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.LblNombre)
        Me.GroupBox2.Controls.Add(Me.Nombre)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(784, 130)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'TellaNoBotonClick1
        '
        Me.TellaNoBotonClick1.CausesValidation = False
        Me.TellaNoBotonClick1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonClick1.Location = New System.Drawing.Point(426, 101)
        Me.TellaNoBotonClick1.Name = "TellaNoBotonClick1"
        Me.TellaNoBotonClick1.Size = New System.Drawing.Size(112, 22)
        Me.TellaNoBotonClick1.TabIndex = 91
        Me.TellaNoBotonClick1.TabStop = False
        Me.TellaNoBotonClick1.Text = "Print Test"
        Me.TellaNoBotonClick1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TellaNoBotonClick1.UseVisualStyleBackColor = True
        '
        'BuscarEnRed
        '
        Me.BuscarEnRed.CausesValidation = False
        Me.BuscarEnRed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarEnRed.Location = New System.Drawing.Point(670, 48)
        Me.BuscarEnRed.Name = "BuscarEnRed"
        Me.BuscarEnRed.Size = New System.Drawing.Size(99, 22)
        Me.BuscarEnRed.TabIndex = 90
        Me.BuscarEnRed.TabStop = False
        Me.BuscarEnRed.Text = "Buscar en red"
        Me.BuscarEnRed.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarEnRed.UseVisualStyleBackColor = True
        '
        'UltraComboEditor1
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.UltraComboEditor1.Appearance = Appearance1
        Me.UltraComboEditor1.BackColor = System.Drawing.Color.White
        Me.UltraComboEditor1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Asignacion", True))
        Me.UltraComboEditor1.DataSource = Me.RecursosRedBindingSource
        Me.UltraComboEditor1.DisplayMember = "Recurso"
        Me.UltraComboEditor1.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.UltraComboEditor1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraComboEditor1.Location = New System.Drawing.Point(224, 49)
        Me.UltraComboEditor1.Name = "UltraComboEditor1"
        Me.UltraComboEditor1.Size = New System.Drawing.Size(418, 22)
        Me.UltraComboEditor1.TabIndex = 89
        '
        'RecursosRedBindingSource
        '
        Me.RecursosRedBindingSource.DataMember = "RecursosRed"
        Me.RecursosRedBindingSource.DataSource = Me.DSRecursosRed
        '
        'DSRecursosRed
        '
        Me.DSRecursosRed.DataSetName = "DSRecursosRed"
        Me.DSRecursosRed.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BuscarParametros
        '
        Me.BuscarParametros.CausesValidation = False
        Me.BuscarParametros.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarParametros.Location = New System.Drawing.Point(550, 101)
        Me.BuscarParametros.Name = "BuscarParametros"
        Me.BuscarParametros.Size = New System.Drawing.Size(147, 22)
        Me.BuscarParametros.TabIndex = 86
        Me.BuscarParametros.TabStop = False
        Me.BuscarParametros.Text = "Param. Impresoras"
        Me.BuscarParametros.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarParametros.UseVisualStyleBackColor = True
        '
        'Usar_Caracteres_Control
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Usar_Caracteres_Control.Appearance = Appearance3
        Me.Usar_Caracteres_Control.BackColor = System.Drawing.Color.Transparent
        Me.Usar_Caracteres_Control.BitAsociado = 0
        Me.Usar_Caracteres_Control.BloquearEdicion = False
        Me.Usar_Caracteres_Control.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Me.Usar_Caracteres_Control.CheckedAppearance = Appearance4
        Me.Usar_Caracteres_Control.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.BsImpresoras, "Usar_Caracteres_Control", True))
        Me.Usar_Caracteres_Control.Location = New System.Drawing.Point(15, 102)
        Me.Usar_Caracteres_Control.Name = "Usar_Caracteres_Control"
        Me.Usar_Caracteres_Control.Size = New System.Drawing.Size(253, 20)
        Me.Usar_Caracteres_Control.TabIndex = 84
        Me.Usar_Caracteres_Control.Text = "Usar caracteres de Control"
        '
        'LblCaracteres_Display
        '
        Me.LblCaracteres_Display.AutoSize = True
        Me.LblCaracteres_Display.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCaracteres_Display.Location = New System.Drawing.Point(572, 78)
        Me.LblCaracteres_Display.Name = "LblCaracteres_Display"
        Me.LblCaracteres_Display.Size = New System.Drawing.Size(115, 15)
        Me.LblCaracteres_Display.TabIndex = 82
        Me.LblCaracteres_Display.Text = "Caracteres Display"
        '
        'Caracteres_Display
        '
        Me.Caracteres_Display.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Caracteres_Display", True))
        Me.Caracteres_Display.Location = New System.Drawing.Point(722, 75)
        Me.Caracteres_Display.Name = "Caracteres_Display"
        Me.Caracteres_Display.Size = New System.Drawing.Size(44, 22)
        Me.Caracteres_Display.TabIndex = 83
        Me.Caracteres_Display.Value = Nothing
        '
        'LblAncho_Caracteres
        '
        Me.LblAncho_Caracteres.AutoSize = True
        Me.LblAncho_Caracteres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAncho_Caracteres.Location = New System.Drawing.Point(305, 79)
        Me.LblAncho_Caracteres.Name = "LblAncho_Caracteres"
        Me.LblAncho_Caracteres.Size = New System.Drawing.Size(117, 15)
        Me.LblAncho_Caracteres.TabIndex = 81
        Me.LblAncho_Caracteres.Text = "Ancho (caracteres)"
        '
        'Ancho_Caracteres
        '
        Me.Ancho_Caracteres.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Ancho_Caracteres", True))
        Me.Ancho_Caracteres.Location = New System.Drawing.Point(456, 75)
        Me.Ancho_Caracteres.Name = "Ancho_Caracteres"
        Me.Ancho_Caracteres.Size = New System.Drawing.Size(44, 22)
        Me.Ancho_Caracteres.TabIndex = 82
        Me.Ancho_Caracteres.Value = Nothing
        '
        'LblAncho_Expandido
        '
        Me.LblAncho_Expandido.AutoSize = True
        Me.LblAncho_Expandido.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAncho_Expandido.Location = New System.Drawing.Point(12, 78)
        Me.LblAncho_Expandido.Name = "LblAncho_Expandido"
        Me.LblAncho_Expandido.Size = New System.Drawing.Size(179, 15)
        Me.LblAncho_Expandido.TabIndex = 80
        Me.LblAncho_Expandido.Text = "Ancho Expandido (caracteres)"
        '
        'Ancho_Expandido
        '
        Me.Ancho_Expandido.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Ancho_Expandido", True))
        Me.Ancho_Expandido.Location = New System.Drawing.Point(224, 76)
        Me.Ancho_Expandido.Name = "Ancho_Expandido"
        Me.Ancho_Expandido.Size = New System.Drawing.Size(44, 22)
        Me.Ancho_Expandido.TabIndex = 81
        Me.Ancho_Expandido.Value = Nothing
        '
        'LblAsignacion
        '
        Me.LblAsignacion.AutoSize = True
        Me.LblAsignacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAsignacion.Location = New System.Drawing.Point(12, 51)
        Me.LblAsignacion.Name = "LblAsignacion"
        Me.LblAsignacion.Size = New System.Drawing.Size(132, 15)
        Me.LblAsignacion.TabIndex = 79
        Me.LblAsignacion.Text = "Asignación Impresora"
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(143, 19)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 79
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(12, 21)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(85, 19)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(52, 22)
        Me.Codigo.TabIndex = 76
        Me.Codigo.Value = Nothing
        '
        'LblNombre
        '
        Me.LblNombre.AutoSize = True
        Me.LblNombre.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre.Location = New System.Drawing.Point(248, 21)
        Me.LblNombre.Name = "LblNombre"
        Me.LblNombre.Size = New System.Drawing.Size(52, 15)
        Me.LblNombre.TabIndex = 77
        Me.LblNombre.Text = "Nombre"
        '
        'Nombre
        '
        Me.Nombre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "Nombre", True))
        Me.Nombre.Location = New System.Drawing.Point(324, 19)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(442, 22)
        Me.Nombre.TabIndex = 78
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(814, 521)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.BuscarPosForNet)
        Me.GroupBox3.Controls.Add(Me.PFN_IdentificadorLabel)
        Me.GroupBox3.Controls.Add(Me.PFN_Identificador)
        Me.GroupBox3.Controls.Add(Me.PFN_TipoLabel)
        Me.GroupBox3.Controls.Add(Me.PFN_Tipo)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(48, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(719, 123)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dispositivos POS for NET"
        '
        'BuscarPosForNet
        '
        Me.BuscarPosForNet.CausesValidation = False
        Me.BuscarPosForNet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarPosForNet.Location = New System.Drawing.Point(564, 34)
        Me.BuscarPosForNet.Name = "BuscarPosForNet"
        Me.BuscarPosForNet.Size = New System.Drawing.Size(137, 22)
        Me.BuscarPosForNet.TabIndex = 91
        Me.BuscarPosForNet.TabStop = False
        Me.BuscarPosForNet.Text = "Buscar dispositivos"
        Me.BuscarPosForNet.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarPosForNet.UseVisualStyleBackColor = True
        '
        'PFN_IdentificadorLabel
        '
        Me.PFN_IdentificadorLabel.AutoSize = True
        Me.PFN_IdentificadorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFN_IdentificadorLabel.Location = New System.Drawing.Point(302, 37)
        Me.PFN_IdentificadorLabel.Name = "PFN_IdentificadorLabel"
        Me.PFN_IdentificadorLabel.Size = New System.Drawing.Size(78, 15)
        Me.PFN_IdentificadorLabel.TabIndex = 2
        Me.PFN_IdentificadorLabel.Text = "Identificador"
        '
        'PFN_Identificador
        '
        Me.PFN_Identificador.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "PFN_Identificador", True))
        Me.PFN_Identificador.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PFN_Identificador.Location = New System.Drawing.Point(385, 34)
        Me.PFN_Identificador.Name = "PFN_Identificador"
        Me.PFN_Identificador.Size = New System.Drawing.Size(173, 21)
        Me.PFN_Identificador.TabIndex = 3
        '
        'PFN_TipoLabel
        '
        Me.PFN_TipoLabel.AutoSize = True
        Me.PFN_TipoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFN_TipoLabel.Location = New System.Drawing.Point(13, 32)
        Me.PFN_TipoLabel.Name = "PFN_TipoLabel"
        Me.PFN_TipoLabel.Size = New System.Drawing.Size(112, 15)
        Me.PFN_TipoLabel.TabIndex = 0
        Me.PFN_TipoLabel.Text = "Tipo de dispositivo"
        '
        'PFN_Tipo
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PFN_Tipo.Appearance = Appearance21
        Me.PFN_Tipo.BackColor = System.Drawing.Color.Transparent
        Me.PFN_Tipo.BloquearEdicion = False
        Me.PFN_Tipo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.PFN_Tipo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsImpresoras, "PFN_Tipo", True))
        Me.PFN_Tipo.ItemAppearance = Appearance22
        Me.PFN_Tipo.ItemOrigin = New System.Drawing.Point(3, 0)
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Ninguno"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Impresora"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Cajón"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "Display"
        Me.PFN_Tipo.Items.Add(ValueListItem1)
        Me.PFN_Tipo.Items.Add(ValueListItem2)
        Me.PFN_Tipo.Items.Add(ValueListItem3)
        Me.PFN_Tipo.Items.Add(ValueListItem4)
        Me.PFN_Tipo.ItemSpacingVertical = 3
        Me.PFN_Tipo.Location = New System.Drawing.Point(131, 29)
        Me.PFN_Tipo.Name = "PFN_Tipo"
        Me.PFN_Tipo.Size = New System.Drawing.Size(134, 80)
        Me.PFN_Tipo.TabIndex = 1
        '
        'UltraTabControl1
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Me.UltraTabControl1.ActiveTabAppearance = Appearance23
        Me.UltraTabControl1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraTabControl1.Appearance = Appearance13
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraTabControl1.ClientAreaAppearance = Appearance8
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Location = New System.Drawing.Point(12, 48)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(818, 547)
        Me.UltraTabControl1.TabIndex = 31
        Appearance18.BackColor = System.Drawing.Color.White
        UltraTab1.ActiveAppearance = Appearance18
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Pos For Net"
        UltraTab2.Visible = False
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.UltraTabControl1.TabStop = False
        Me.UltraTabControl1.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(814, 521)
        '
        'FormImpresoras
        '
        Me.ClientSize = New System.Drawing.Size(842, 598)
        Me.Name = "FormImpresoras"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Activar_Negrita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsImpresoras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImpresoras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cancelar_Negrita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lineas_Salto_Final, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Expulsion_Papel_Slip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Salto_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Activar_Papel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Letra_Inicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Corte_Papel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Borrar_Display, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cancelar_Display, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Activar_Display, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inicializar_Impresora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Apertura_Cajon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Esp_Cinta_Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Impresion_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Liberacion_Papel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cancelar_SlipPrinter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Activar_SlipPrinter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cancelar_Color_Rojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Activar_Color_Rojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cancelar_Expandida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Activar_Expandida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cancelar_Letra_Alta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Activar_Letra_Alta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Secuencia_Inicio2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Secuencia_Inicio1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.UltraComboEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecursosRedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSRecursosRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Caracteres_Display, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ancho_Caracteres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ancho_Expandido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PFN_Identificador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PFN_Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BsImpresoras As System.Windows.Forms.BindingSource
    Friend WithEvents DsImpresoras As CapaDatosCocina.DsImpresoras
    Friend WithEvents UltraTabControl1 As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblNombre As System.Windows.Forms.Label
    Friend WithEvents Nombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Ancho_Expandido As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Caracteres_Display As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Ancho_Caracteres As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Impresion_Logo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Liberacion_Papel As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cancelar_SlipPrinter As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Activar_SlipPrinter As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cancelar_Color_Rojo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Activar_Color_Rojo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cancelar_Expandida As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Activar_Expandida As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cancelar_Letra_Alta As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Activar_Letra_Alta As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Secuencia_Inicio2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Secuencia_Inicio1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Tipo_Letra_Inicial As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Corte_Papel As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Borrar_Display As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cancelar_Display As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Activar_Display As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Inicializar_Impresora As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Apertura_Cajon As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Esp_Cinta_Control As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Lineas_Salto_Final As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Expulsion_Papel_Slip As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Salto_Lineas As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Activar_Papel As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblAsignacion As System.Windows.Forms.Label
    Friend WithEvents LblLineas_Salto_Final As System.Windows.Forms.Label
    Friend WithEvents LblExpulsion_Papel_Slip As System.Windows.Forms.Label
    Friend WithEvents LblSalto_Lineas As System.Windows.Forms.Label
    Friend WithEvents LblActivar_Papel As System.Windows.Forms.Label
    Friend WithEvents LblTipo_Letra_Inicial As System.Windows.Forms.Label
    Friend WithEvents LblCorte_Papel As System.Windows.Forms.Label
    Friend WithEvents LblBorrar_Display As System.Windows.Forms.Label
    Friend WithEvents LblCancelar_Display As System.Windows.Forms.Label
    Friend WithEvents LblActivar_Display As System.Windows.Forms.Label
    Friend WithEvents LblInicializar_Impresora As System.Windows.Forms.Label
    Friend WithEvents LblApertura_Cajon As System.Windows.Forms.Label
    Friend WithEvents LblEsp_Cinta_Control As System.Windows.Forms.Label
    Friend WithEvents LblImpresion_Logo As System.Windows.Forms.Label
    Friend WithEvents LblLiberacion_Papel As System.Windows.Forms.Label
    Friend WithEvents LblCancelar_SlipPrinter As System.Windows.Forms.Label
    Friend WithEvents LblActivar_SlipPrinter As System.Windows.Forms.Label
    Friend WithEvents LblCancelar_Color_Rojo As System.Windows.Forms.Label
    Friend WithEvents LblActivar_Color_Rojo As System.Windows.Forms.Label
    Friend WithEvents LblCancelar_Expandida As System.Windows.Forms.Label
    Friend WithEvents LblActivar_Expandida As System.Windows.Forms.Label
    Friend WithEvents LblCancelar_Letra_Alta As System.Windows.Forms.Label
    Friend WithEvents LblActivar_Letra_Alta As System.Windows.Forms.Label
    Friend WithEvents LblSecuencia_Inicio2 As System.Windows.Forms.Label
    Friend WithEvents LblSecuencia_Inicio1 As System.Windows.Forms.Label
    Friend WithEvents Usar_Caracteres_Control As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LblCaracteres_Display As System.Windows.Forms.Label
    Friend WithEvents LblAncho_Caracteres As System.Windows.Forms.Label
    Friend WithEvents LblAncho_Expandido As System.Windows.Forms.Label
    Friend WithEvents BuscarParametros As CapaUtil.TellaNoBotonClick
    Friend WithEvents RecursosRedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSRecursosRed As CapaDatosCocina.DSRecursosRed
    Friend WithEvents UltraComboEditor1 As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Cancelar_Negrita As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Activar_Negrita As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblActivar_Negrita As System.Windows.Forms.Label
    Friend WithEvents LblCancelar_Negrita As System.Windows.Forms.Label
    Friend WithEvents BuscarEnRed As CapaUtil.TellaNoBotonClick
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PFN_Identificador As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PFN_Tipo As CapaUtil.TellaNoEditorOption
    Friend WithEvents BuscarPosForNet As CapaUtil.TellaNoBotonClick
    Friend WithEvents PFN_IdentificadorLabel As System.Windows.Forms.Label
    Friend WithEvents PFN_TipoLabel As System.Windows.Forms.Label
    Friend WithEvents TellaNoBotonClick1 As CapaUtil.TellaNoBotonClick
End Class
