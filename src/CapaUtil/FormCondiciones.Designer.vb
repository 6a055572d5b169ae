<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCondiciones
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
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Operacion", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TextoValor")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyTabla")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyCampo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StrFormato")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlineacionTexto")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estilo")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ColorFondo")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ColorLetra")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Operacion_Condiciones")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Operacion_Condiciones", 0)
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaOperacion")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoCondicion")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Operador1Texto")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Operador1KeyTabla")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Operador1KeyCampo")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Operador1StrFormato")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Operador2Texto")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Operador2KeyTabla")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Operador2KeyCampo")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CodDescTellaNoEditorCombo = New CapaUtil.TellaNoEditorCombo()
        Me.OperacionCondicionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDisenyoCondiciones = New CapaUtil.DsDisenyoCondiciones()
        Me.CodDescBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EntoncesTextoLabel = New System.Windows.Forms.Label()
        Me.EntoncesAlineacionTextoLabel = New System.Windows.Forms.Label()
        Me.EntoncesColorLetraLabel = New System.Windows.Forms.Label()
        Me.EntoncesColorFondoLabel = New System.Windows.Forms.Label()
        Me.Operador1TextoLabel = New System.Windows.Forms.Label()
        Me.Operador2TextoLabel = New System.Windows.Forms.Label()
        Me.CondicionLabel1 = New System.Windows.Forms.Label()
        Me.ButtonBorrarCampoAsociadoOperador2 = New CapaUtil.TellaNoBotonClick()
        Me.ButtonBorrarCampoAsociadoOperador1 = New CapaUtil.TellaNoBotonClick()
        Me.ButtonOperador2Asociado = New CapaUtil.TellaNoBotonClick()
        Me.ButtonOperador1Asociado = New CapaUtil.TellaNoBotonClick()
        Me.GroupBoxResultado = New System.Windows.Forms.GroupBox()
        Me.ResultadoEstiloEstiloFuenteCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.ButtonBorrarCampoAsociado = New CapaUtil.TellaNoBotonClick()
        Me.ButtonResultadoAsociado = New CapaUtil.TellaNoBotonClick()
        Me.ResultadoColorFondoTellaNoEditorColor = New CapaUtil.TellaNoEditorColor()
        Me.OperacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ResultadoColorLetraTellaNoEditorColor = New CapaUtil.TellaNoEditorColor()
        Me.ResultadoAlineacionTellaNoEditorOption = New CapaUtil.TellaNoEditorOption()
        Me.ResultadoTextoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBoxCondicion = New System.Windows.Forms.GroupBox()
        Me.Operador2TextoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Operador1TextoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.TellaNoEditorCombo2 = New CapaUtil.TellaNoEditorCombo()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TellaNoBotonCondicionGuardar = New CapaUtil.TellaNoBotonClick()
        Me.TellaNoBotonCondicionNueva = New CapaUtil.TellaNoBotonClick()
        Me.TellaNoBotonCondicionBorrar = New CapaUtil.TellaNoBotonClick()
        Me.TellaNoBotonSalir = New CapaRecursos.BotonNaranja()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TellaNoBotonResultadoGuardar = New CapaUtil.TellaNoBotonClick()
        Me.TellaNoBotonResultadoNuevo = New CapaUtil.TellaNoBotonClick()
        Me.TellaNoBotonResultadoBorrar = New CapaUtil.TellaNoBotonClick()
        Me.TellaNoBotonAyuda = New CapaRecursos.BotonNaranja()
        Me.OperacionTellaNoGrid = New CapaUtil.TellaNoGrid()
        Me.EntoncesFormatoTextoLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.CodDescTellaNoEditorCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperacionCondicionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDisenyoCondiciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodDescBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxResultado.SuspendLayout()
        CType(Me.ResultadoColorFondoTellaNoEditorColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultadoColorLetraTellaNoEditorColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultadoAlineacionTellaNoEditorOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultadoTextoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCondicion.SuspendLayout()
        CType(Me.Operador2TextoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Operador1TextoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TellaNoEditorCombo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.OperacionTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.TellaNoBotonAyuda)
        Me.PanelPie.Controls.Add(Me.TellaNoBotonSalir)
        Me.PanelPie.Location = New System.Drawing.Point(0, 569)
        Me.PanelPie.Size = New System.Drawing.Size(1002, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GroupBox4)
        Me.PanelPpal.Controls.Add(Me.GroupBox3)
        Me.PanelPpal.Controls.Add(Me.OperacionTellaNoGrid)
        Me.PanelPpal.Controls.Add(Me.CodDescTellaNoEditorCombo)
        Me.PanelPpal.Size = New System.Drawing.Size(1002, 638)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodDescTellaNoEditorCombo, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.OperacionTellaNoGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'CodDescTellaNoEditorCombo
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorDisabled = System.Drawing.Color.White
        Me.CodDescTellaNoEditorCombo.Appearance = Appearance8
        Me.CodDescTellaNoEditorCombo.BackColor = System.Drawing.Color.White
        Me.CodDescTellaNoEditorCombo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OperacionCondicionesBindingSource, "TipoCondicion", True))
        Me.CodDescTellaNoEditorCombo.DataSource = Me.CodDescBindingSource
        Me.CodDescTellaNoEditorCombo.DisplayMember = "Descripcion"
        Me.CodDescTellaNoEditorCombo.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.CodDescTellaNoEditorCombo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.CodDescTellaNoEditorCombo.Location = New System.Drawing.Point(951, 271)
        Me.CodDescTellaNoEditorCombo.Margin = New System.Windows.Forms.Padding(4)
        Me.CodDescTellaNoEditorCombo.Name = "CodDescTellaNoEditorCombo"
        Me.CodDescTellaNoEditorCombo.Size = New System.Drawing.Size(59, 26)
        Me.CodDescTellaNoEditorCombo.TabIndex = 1
        Me.CodDescTellaNoEditorCombo.ValueMember = "Codigo"
        Me.CodDescTellaNoEditorCombo.Visible = False
        '
        'OperacionCondicionesBindingSource
        '
        Me.OperacionCondicionesBindingSource.AllowNew = True
        Me.OperacionCondicionesBindingSource.DataMember = "Condiciones"
        Me.OperacionCondicionesBindingSource.DataSource = Me.DsDisenyoCondiciones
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
        'EntoncesTextoLabel
        '
        Me.EntoncesTextoLabel.AutoSize = True
        Me.EntoncesTextoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EntoncesTextoLabel.Location = New System.Drawing.Point(30, 27)
        Me.EntoncesTextoLabel.Name = "EntoncesTextoLabel"
        Me.EntoncesTextoLabel.Size = New System.Drawing.Size(79, 15)
        Me.EntoncesTextoLabel.TabIndex = 17
        Me.EntoncesTextoLabel.Text = "Texto / Valor:"
        '
        'EntoncesAlineacionTextoLabel
        '
        Me.EntoncesAlineacionTextoLabel.AutoSize = True
        Me.EntoncesAlineacionTextoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EntoncesAlineacionTextoLabel.Location = New System.Drawing.Point(6, 115)
        Me.EntoncesAlineacionTextoLabel.Name = "EntoncesAlineacionTextoLabel"
        Me.EntoncesAlineacionTextoLabel.Size = New System.Drawing.Size(103, 15)
        Me.EntoncesAlineacionTextoLabel.TabIndex = 29
        Me.EntoncesAlineacionTextoLabel.Text = "Alineación Texto:"
        '
        'EntoncesColorLetraLabel
        '
        Me.EntoncesColorLetraLabel.AutoSize = True
        Me.EntoncesColorLetraLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EntoncesColorLetraLabel.Location = New System.Drawing.Point(291, 70)
        Me.EntoncesColorLetraLabel.Name = "EntoncesColorLetraLabel"
        Me.EntoncesColorLetraLabel.Size = New System.Drawing.Size(73, 15)
        Me.EntoncesColorLetraLabel.TabIndex = 27
        Me.EntoncesColorLetraLabel.Text = "Color Letra:"
        '
        'EntoncesColorFondoLabel
        '
        Me.EntoncesColorFondoLabel.AutoSize = True
        Me.EntoncesColorFondoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EntoncesColorFondoLabel.Location = New System.Drawing.Point(32, 71)
        Me.EntoncesColorFondoLabel.Name = "EntoncesColorFondoLabel"
        Me.EntoncesColorFondoLabel.Size = New System.Drawing.Size(77, 15)
        Me.EntoncesColorFondoLabel.TabIndex = 25
        Me.EntoncesColorFondoLabel.Text = "Color Fondo:"
        '
        'Operador1TextoLabel
        '
        Me.Operador1TextoLabel.AutoSize = True
        Me.Operador1TextoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Operador1TextoLabel.Location = New System.Drawing.Point(17, 25)
        Me.Operador1TextoLabel.Name = "Operador1TextoLabel"
        Me.Operador1TextoLabel.Size = New System.Drawing.Size(71, 15)
        Me.Operador1TextoLabel.TabIndex = 61
        Me.Operador1TextoLabel.Text = "Operador 1"
        '
        'Operador2TextoLabel
        '
        Me.Operador2TextoLabel.AutoSize = True
        Me.Operador2TextoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Operador2TextoLabel.Location = New System.Drawing.Point(17, 136)
        Me.Operador2TextoLabel.Name = "Operador2TextoLabel"
        Me.Operador2TextoLabel.Size = New System.Drawing.Size(71, 15)
        Me.Operador2TextoLabel.TabIndex = 63
        Me.Operador2TextoLabel.Text = "Operador 2"
        '
        'CondicionLabel1
        '
        Me.CondicionLabel1.AutoSize = True
        Me.CondicionLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CondicionLabel1.Location = New System.Drawing.Point(17, 80)
        Me.CondicionLabel1.Name = "CondicionLabel1"
        Me.CondicionLabel1.Size = New System.Drawing.Size(63, 15)
        Me.CondicionLabel1.TabIndex = 66
        Me.CondicionLabel1.Text = "Condición"
        '
        'ButtonBorrarCampoAsociadoOperador2
        '
        Me.ButtonBorrarCampoAsociadoOperador2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonBorrarCampoAsociadoOperador2.Image = My.Resources.Resources.simbol_cancel_mini_rojo
        Me.ButtonBorrarCampoAsociadoOperador2.Location = New System.Drawing.Point(346, 158)
        Me.ButtonBorrarCampoAsociadoOperador2.Name = "ButtonBorrarCampoAsociadoOperador2"
        Me.ButtonBorrarCampoAsociadoOperador2.Size = New System.Drawing.Size(41, 27)
        Me.ButtonBorrarCampoAsociadoOperador2.TabIndex = 71
        Me.ButtonBorrarCampoAsociadoOperador2.TabStop = False
        Me.ButtonBorrarCampoAsociadoOperador2.UseVisualStyleBackColor = True
        '
        'ButtonBorrarCampoAsociadoOperador1
        '
        Me.ButtonBorrarCampoAsociadoOperador1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonBorrarCampoAsociadoOperador1.Image = My.Resources.Resources.simbol_cancel_mini_rojo
        Me.ButtonBorrarCampoAsociadoOperador1.Location = New System.Drawing.Point(344, 47)
        Me.ButtonBorrarCampoAsociadoOperador1.Name = "ButtonBorrarCampoAsociadoOperador1"
        Me.ButtonBorrarCampoAsociadoOperador1.Size = New System.Drawing.Size(41, 26)
        Me.ButtonBorrarCampoAsociadoOperador1.TabIndex = 70
        Me.ButtonBorrarCampoAsociadoOperador1.TabStop = False
        Me.ButtonBorrarCampoAsociadoOperador1.UseVisualStyleBackColor = True
        '
        'ButtonOperador2Asociado
        '
        Me.ButtonOperador2Asociado.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonOperador2Asociado.Image = My.Resources.Resources.old_ico_bd_enlace
        Me.ButtonOperador2Asociado.Location = New System.Drawing.Point(299, 158)
        Me.ButtonOperador2Asociado.Name = "ButtonOperador2Asociado"
        Me.ButtonOperador2Asociado.Size = New System.Drawing.Size(41, 27)
        Me.ButtonOperador2Asociado.TabIndex = 69
        Me.ButtonOperador2Asociado.TabStop = False
        Me.ButtonOperador2Asociado.UseVisualStyleBackColor = True
        '
        'ButtonOperador1Asociado
        '
        Me.ButtonOperador1Asociado.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonOperador1Asociado.Image = My.Resources.Resources.old_ico_bd_enlace
        Me.ButtonOperador1Asociado.Location = New System.Drawing.Point(301, 47)
        Me.ButtonOperador1Asociado.Name = "ButtonOperador1Asociado"
        Me.ButtonOperador1Asociado.Size = New System.Drawing.Size(41, 26)
        Me.ButtonOperador1Asociado.TabIndex = 68
        Me.ButtonOperador1Asociado.TabStop = False
        Me.ButtonOperador1Asociado.UseVisualStyleBackColor = True
        '
        'GroupBoxResultado
        '
        Me.GroupBoxResultado.Controls.Add(Me.EntoncesFormatoTextoLabel)
        Me.GroupBoxResultado.Controls.Add(Me.ResultadoEstiloEstiloFuenteCheckedListBox)
        Me.GroupBoxResultado.Controls.Add(Me.ButtonBorrarCampoAsociado)
        Me.GroupBoxResultado.Controls.Add(Me.ButtonResultadoAsociado)
        Me.GroupBoxResultado.Controls.Add(Me.ResultadoColorFondoTellaNoEditorColor)
        Me.GroupBoxResultado.Controls.Add(Me.ResultadoColorLetraTellaNoEditorColor)
        Me.GroupBoxResultado.Controls.Add(Me.EntoncesTextoLabel)
        Me.GroupBoxResultado.Controls.Add(Me.ResultadoAlineacionTellaNoEditorOption)
        Me.GroupBoxResultado.Controls.Add(Me.EntoncesAlineacionTextoLabel)
        Me.GroupBoxResultado.Controls.Add(Me.EntoncesColorLetraLabel)
        Me.GroupBoxResultado.Controls.Add(Me.EntoncesColorFondoLabel)
        Me.GroupBoxResultado.Controls.Add(Me.ResultadoTextoTellaNoEditorTexto)
        Me.GroupBoxResultado.Enabled = False
        Me.GroupBoxResultado.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxResultado.Location = New System.Drawing.Point(6, 61)
        Me.GroupBoxResultado.Name = "GroupBoxResultado"
        Me.GroupBoxResultado.Size = New System.Drawing.Size(551, 194)
        Me.GroupBoxResultado.TabIndex = 65
        Me.GroupBoxResultado.TabStop = False
        '
        'ResultadoEstiloEstiloFuenteCheckedListBox
        '
        Me.ResultadoEstiloEstiloFuenteCheckedListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ResultadoEstiloEstiloFuenteCheckedListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ResultadoEstiloEstiloFuenteCheckedListBox.CausesValidation = False
        Me.ResultadoEstiloEstiloFuenteCheckedListBox.CheckOnClick = True
        Me.ResultadoEstiloEstiloFuenteCheckedListBox.ColumnWidth = 100
        Me.ResultadoEstiloEstiloFuenteCheckedListBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ResultadoEstiloEstiloFuenteCheckedListBox.Items.AddRange(New Object() {"Negrita", "Cursiva", "Subrayado", "Tachado"})
        Me.ResultadoEstiloEstiloFuenteCheckedListBox.Location = New System.Drawing.Point(126, 160)
        Me.ResultadoEstiloEstiloFuenteCheckedListBox.MultiColumn = True
        Me.ResultadoEstiloEstiloFuenteCheckedListBox.Name = "ResultadoEstiloEstiloFuenteCheckedListBox"
        Me.ResultadoEstiloEstiloFuenteCheckedListBox.Size = New System.Drawing.Size(402, 16)
        Me.ResultadoEstiloEstiloFuenteCheckedListBox.TabIndex = 53
        '
        'ButtonBorrarCampoAsociado
        '
        Me.ButtonBorrarCampoAsociado.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonBorrarCampoAsociado.Image = My.Resources.Resources.simbol_cancel_mini_rojo
        Me.ButtonBorrarCampoAsociado.Location = New System.Drawing.Point(487, 21)
        Me.ButtonBorrarCampoAsociado.Name = "ButtonBorrarCampoAsociado"
        Me.ButtonBorrarCampoAsociado.Size = New System.Drawing.Size(41, 26)
        Me.ButtonBorrarCampoAsociado.TabIndex = 52
        Me.ButtonBorrarCampoAsociado.TabStop = False
        Me.ButtonBorrarCampoAsociado.UseVisualStyleBackColor = True
        '
        'ButtonResultadoAsociado
        '
        Me.ButtonResultadoAsociado.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonResultadoAsociado.Image = My.Resources.Resources.old_ico_bd_enlace
        Me.ButtonResultadoAsociado.Location = New System.Drawing.Point(440, 21)
        Me.ButtonResultadoAsociado.Name = "ButtonResultadoAsociado"
        Me.ButtonResultadoAsociado.Size = New System.Drawing.Size(41, 26)
        Me.ButtonResultadoAsociado.TabIndex = 51
        Me.ButtonResultadoAsociado.TabStop = False
        Me.ButtonResultadoAsociado.UseVisualStyleBackColor = True
        '
        'ResultadoColorFondoTellaNoEditorColor
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Me.ResultadoColorFondoTellaNoEditorColor.Appearance = Appearance9
        Me.ResultadoColorFondoTellaNoEditorColor.Color = System.Drawing.Color.White
        Me.ResultadoColorFondoTellaNoEditorColor.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.OperacionBindingSource, "ColorFondo", True))
        Me.ResultadoColorFondoTellaNoEditorColor.Location = New System.Drawing.Point(126, 65)
        Me.ResultadoColorFondoTellaNoEditorColor.Name = "ResultadoColorFondoTellaNoEditorColor"
        Me.ResultadoColorFondoTellaNoEditorColor.Size = New System.Drawing.Size(138, 26)
        Me.ResultadoColorFondoTellaNoEditorColor.TabIndex = 50
        Me.ResultadoColorFondoTellaNoEditorColor.Text = "White"
        '
        'OperacionBindingSource
        '
        Me.OperacionBindingSource.DataMember = "Operacion"
        Me.OperacionBindingSource.DataSource = Me.DsDisenyoCondiciones
        '
        'ResultadoColorLetraTellaNoEditorColor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.ResultadoColorLetraTellaNoEditorColor.Appearance = Appearance1
        Me.ResultadoColorLetraTellaNoEditorColor.Color = System.Drawing.Color.Black
        Me.ResultadoColorLetraTellaNoEditorColor.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.OperacionBindingSource, "ColorLetra", True))
        Me.ResultadoColorLetraTellaNoEditorColor.Location = New System.Drawing.Point(388, 65)
        Me.ResultadoColorLetraTellaNoEditorColor.Name = "ResultadoColorLetraTellaNoEditorColor"
        Me.ResultadoColorLetraTellaNoEditorColor.Size = New System.Drawing.Size(138, 26)
        Me.ResultadoColorLetraTellaNoEditorColor.TabIndex = 50
        Me.ResultadoColorLetraTellaNoEditorColor.Text = "Black"
        '
        'ResultadoAlineacionTellaNoEditorOption
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ResultadoAlineacionTellaNoEditorOption.Appearance = Appearance6
        Me.ResultadoAlineacionTellaNoEditorOption.BackColor = System.Drawing.Color.Transparent
        Me.ResultadoAlineacionTellaNoEditorOption.BloquearEdicion = False
        Me.ResultadoAlineacionTellaNoEditorOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ResultadoAlineacionTellaNoEditorOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OperacionBindingSource, "AlineacionTexto", True))
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.ResultadoAlineacionTellaNoEditorOption.ItemAppearance = Appearance7
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Izquierda"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Centro"
        ValueListItem3.DataValue = CType(2, Short)
        ValueListItem3.DisplayText = "Derecha"
        Me.ResultadoAlineacionTellaNoEditorOption.Items.Add(ValueListItem1)
        Me.ResultadoAlineacionTellaNoEditorOption.Items.Add(ValueListItem2)
        Me.ResultadoAlineacionTellaNoEditorOption.Items.Add(ValueListItem3)
        Me.ResultadoAlineacionTellaNoEditorOption.ItemSpacingHorizontal = 30
        Me.ResultadoAlineacionTellaNoEditorOption.Location = New System.Drawing.Point(126, 115)
        Me.ResultadoAlineacionTellaNoEditorOption.Name = "ResultadoAlineacionTellaNoEditorOption"
        Me.ResultadoAlineacionTellaNoEditorOption.Size = New System.Drawing.Size(264, 15)
        Me.ResultadoAlineacionTellaNoEditorOption.TabIndex = 45
        '
        'ResultadoTextoTellaNoEditorTexto
        '
        Me.ResultadoTextoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperacionBindingSource, "TextoValor", True))
        Me.ResultadoTextoTellaNoEditorTexto.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultadoTextoTellaNoEditorTexto.Location = New System.Drawing.Point(126, 21)
        Me.ResultadoTextoTellaNoEditorTexto.Name = "ResultadoTextoTellaNoEditorTexto"
        Me.ResultadoTextoTellaNoEditorTexto.Size = New System.Drawing.Size(308, 26)
        Me.ResultadoTextoTellaNoEditorTexto.TabIndex = 18
        '
        'GroupBoxCondicion
        '
        Me.GroupBoxCondicion.Controls.Add(Me.Operador1TextoLabel)
        Me.GroupBoxCondicion.Controls.Add(Me.Operador2TextoTellaNoEditorTexto)
        Me.GroupBoxCondicion.Controls.Add(Me.Operador2TextoLabel)
        Me.GroupBoxCondicion.Controls.Add(Me.Operador1TextoTellaNoEditorTexto)
        Me.GroupBoxCondicion.Controls.Add(Me.CondicionLabel1)
        Me.GroupBoxCondicion.Controls.Add(Me.ButtonBorrarCampoAsociadoOperador2)
        Me.GroupBoxCondicion.Controls.Add(Me.TellaNoEditorCombo2)
        Me.GroupBoxCondicion.Controls.Add(Me.ButtonBorrarCampoAsociadoOperador1)
        Me.GroupBoxCondicion.Controls.Add(Me.ButtonOperador1Asociado)
        Me.GroupBoxCondicion.Controls.Add(Me.ButtonOperador2Asociado)
        Me.GroupBoxCondicion.Location = New System.Drawing.Point(11, 61)
        Me.GroupBoxCondicion.Name = "GroupBoxCondicion"
        Me.GroupBoxCondicion.Size = New System.Drawing.Size(395, 194)
        Me.GroupBoxCondicion.TabIndex = 76
        Me.GroupBoxCondicion.TabStop = False
        '
        'Operador2TextoTellaNoEditorTexto
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorDisabled = System.Drawing.Color.White
        Appearance13.ForeColorDisabled = System.Drawing.Color.Black
        Me.Operador2TextoTellaNoEditorTexto.Appearance = Appearance13
        Me.Operador2TextoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperacionCondicionesBindingSource, "Operador2Texto", True))
        Me.Operador2TextoTellaNoEditorTexto.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Operador2TextoTellaNoEditorTexto.Location = New System.Drawing.Point(20, 158)
        Me.Operador2TextoTellaNoEditorTexto.Name = "Operador2TextoTellaNoEditorTexto"
        Me.Operador2TextoTellaNoEditorTexto.Size = New System.Drawing.Size(275, 26)
        Me.Operador2TextoTellaNoEditorTexto.TabIndex = 64
        '
        'Operador1TextoTellaNoEditorTexto
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance10.ForeColorDisabled = System.Drawing.Color.Black
        Me.Operador1TextoTellaNoEditorTexto.Appearance = Appearance10
        Me.Operador1TextoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperacionCondicionesBindingSource, "Operador1Texto", True))
        Me.Operador1TextoTellaNoEditorTexto.Enabled = False
        Me.Operador1TextoTellaNoEditorTexto.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Operador1TextoTellaNoEditorTexto.Location = New System.Drawing.Point(20, 47)
        Me.Operador1TextoTellaNoEditorTexto.Name = "Operador1TextoTellaNoEditorTexto"
        Me.Operador1TextoTellaNoEditorTexto.Size = New System.Drawing.Size(275, 26)
        Me.Operador1TextoTellaNoEditorTexto.TabIndex = 62
        '
        'TellaNoEditorCombo2
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorDisabled = System.Drawing.Color.White
        Me.TellaNoEditorCombo2.Appearance = Appearance14
        Me.TellaNoEditorCombo2.AutoSize = False
        Me.TellaNoEditorCombo2.BackColor = System.Drawing.Color.White
        Me.TellaNoEditorCombo2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OperacionCondicionesBindingSource, "TipoCondicion", True))
        Me.TellaNoEditorCombo2.DataSource = Me.CodDescBindingSource
        Me.TellaNoEditorCombo2.DisplayMember = "Descripcion"
        Me.TellaNoEditorCombo2.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.TellaNoEditorCombo2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoEditorCombo2.Location = New System.Drawing.Point(20, 102)
        Me.TellaNoEditorCombo2.Name = "TellaNoEditorCombo2"
        Me.TellaNoEditorCombo2.Size = New System.Drawing.Size(180, 27)
        Me.TellaNoEditorCombo2.TabIndex = 67
        Me.TellaNoEditorCombo2.ValueMember = "Codigo"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Controls.Add(Me.GroupBoxCondicion)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(580, 291)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(412, 267)
        Me.GroupBox3.TabIndex = 82
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Condición"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TellaNoBotonCondicionGuardar)
        Me.Panel1.Controls.Add(Me.TellaNoBotonCondicionNueva)
        Me.Panel1.Controls.Add(Me.TellaNoBotonCondicionBorrar)
        Me.Panel1.Location = New System.Drawing.Point(11, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(395, 38)
        Me.Panel1.TabIndex = 83
        '
        'TellaNoBotonCondicionGuardar
        '
        Me.TellaNoBotonCondicionGuardar.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonCondicionGuardar.Location = New System.Drawing.Point(166, 4)
        Me.TellaNoBotonCondicionGuardar.Name = "TellaNoBotonCondicionGuardar"
        Me.TellaNoBotonCondicionGuardar.Size = New System.Drawing.Size(75, 28)
        Me.TellaNoBotonCondicionGuardar.TabIndex = 82
        Me.TellaNoBotonCondicionGuardar.Text = "Guardar"
        Me.TellaNoBotonCondicionGuardar.UseVisualStyleBackColor = True
        '
        'TellaNoBotonCondicionNueva
        '
        Me.TellaNoBotonCondicionNueva.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonCondicionNueva.Location = New System.Drawing.Point(4, 4)
        Me.TellaNoBotonCondicionNueva.Name = "TellaNoBotonCondicionNueva"
        Me.TellaNoBotonCondicionNueva.Size = New System.Drawing.Size(75, 28)
        Me.TellaNoBotonCondicionNueva.TabIndex = 79
        Me.TellaNoBotonCondicionNueva.Text = "Nuevo"
        Me.TellaNoBotonCondicionNueva.UseVisualStyleBackColor = True
        '
        'TellaNoBotonCondicionBorrar
        '
        Me.TellaNoBotonCondicionBorrar.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonCondicionBorrar.Location = New System.Drawing.Point(85, 4)
        Me.TellaNoBotonCondicionBorrar.Name = "TellaNoBotonCondicionBorrar"
        Me.TellaNoBotonCondicionBorrar.Size = New System.Drawing.Size(75, 28)
        Me.TellaNoBotonCondicionBorrar.TabIndex = 81
        Me.TellaNoBotonCondicionBorrar.Text = "Borrar"
        Me.TellaNoBotonCondicionBorrar.UseVisualStyleBackColor = True
        '
        'TellaNoBotonSalir
        '
        Me.TellaNoBotonSalir.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonSalir.ConHover = True
        Me.TellaNoBotonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.TellaNoBotonSalir.Image = Nothing
        Me.TellaNoBotonSalir.Location = New System.Drawing.Point(880, 14)
        Me.TellaNoBotonSalir.Name = "TellaNoBotonSalir"
        Me.TellaNoBotonSalir.Size = New System.Drawing.Size(105, 38)
        Me.TellaNoBotonSalir.TabIndex = 74
        Me.TellaNoBotonSalir.Text = "Salir"
        Me.TellaNoBotonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Controls.Add(Me.GroupBoxResultado)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 291)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(562, 267)
        Me.GroupBox4.TabIndex = 83
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Resultado con condiciones cumplidas"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TellaNoBotonResultadoGuardar)
        Me.Panel2.Controls.Add(Me.TellaNoBotonResultadoNuevo)
        Me.Panel2.Controls.Add(Me.TellaNoBotonResultadoBorrar)
        Me.Panel2.Location = New System.Drawing.Point(6, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(551, 38)
        Me.Panel2.TabIndex = 83
        '
        'TellaNoBotonResultadoGuardar
        '
        Me.TellaNoBotonResultadoGuardar.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonResultadoGuardar.Location = New System.Drawing.Point(167, 4)
        Me.TellaNoBotonResultadoGuardar.Name = "TellaNoBotonResultadoGuardar"
        Me.TellaNoBotonResultadoGuardar.Size = New System.Drawing.Size(75, 29)
        Me.TellaNoBotonResultadoGuardar.TabIndex = 83
        Me.TellaNoBotonResultadoGuardar.Text = "Guardar"
        Me.TellaNoBotonResultadoGuardar.UseVisualStyleBackColor = True
        '
        'TellaNoBotonResultadoNuevo
        '
        Me.TellaNoBotonResultadoNuevo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonResultadoNuevo.Location = New System.Drawing.Point(5, 4)
        Me.TellaNoBotonResultadoNuevo.Name = "TellaNoBotonResultadoNuevo"
        Me.TellaNoBotonResultadoNuevo.Size = New System.Drawing.Size(75, 29)
        Me.TellaNoBotonResultadoNuevo.TabIndex = 3
        Me.TellaNoBotonResultadoNuevo.Text = "Nuevo"
        Me.TellaNoBotonResultadoNuevo.UseVisualStyleBackColor = True
        '
        'TellaNoBotonResultadoBorrar
        '
        Me.TellaNoBotonResultadoBorrar.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonResultadoBorrar.Location = New System.Drawing.Point(86, 4)
        Me.TellaNoBotonResultadoBorrar.Name = "TellaNoBotonResultadoBorrar"
        Me.TellaNoBotonResultadoBorrar.Size = New System.Drawing.Size(75, 29)
        Me.TellaNoBotonResultadoBorrar.TabIndex = 81
        Me.TellaNoBotonResultadoBorrar.Text = "Borrar"
        Me.TellaNoBotonResultadoBorrar.UseVisualStyleBackColor = True
        '
        'TellaNoBotonAyuda
        '
        Me.TellaNoBotonAyuda.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonAyuda.ConHover = True
        Me.TellaNoBotonAyuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonAyuda.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.TellaNoBotonAyuda.Image = Nothing
        Me.TellaNoBotonAyuda.Location = New System.Drawing.Point(17, 14)
        Me.TellaNoBotonAyuda.Name = "TellaNoBotonAyuda"
        Me.TellaNoBotonAyuda.Size = New System.Drawing.Size(105, 38)
        Me.TellaNoBotonAyuda.TabIndex = 84
        Me.TellaNoBotonAyuda.Text = "Ayuda"
        Me.TellaNoBotonAyuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OperacionTellaNoGrid
        '
        Me.OperacionTellaNoGrid.ArribaAbajo = False
        Me.OperacionTellaNoGrid.AsignarLayoutEdicion = False
        Me.OperacionTellaNoGrid.AsignarLayoutLectura = False
        Me.OperacionTellaNoGrid.BloquearEdicion = False
        Me.OperacionTellaNoGrid.DataSource = Me.OperacionBindingSource
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OperacionTellaNoGrid.DisplayLayout.Appearance = Appearance11
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.Caption = "Texto o Valor del Resultado"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 284
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        UltraGridBand1.Indentation = 0
        UltraGridColumn121.Header.VisiblePosition = 0
        UltraGridColumn121.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridColumn12.Hidden = True
        UltraGridColumn15.EditorControl = Me.CodDescTellaNoEditorCombo
        UltraGridColumn15.Header.Caption = "Condición"
        UltraGridColumn15.Header.VisiblePosition = 4
        UltraGridColumn15.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn15.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn15.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(169, 0)
        UltraGridColumn15.RowLayoutColumnInfo.SpanX = 3
        UltraGridColumn15.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn15.Width = 153
        UltraGridColumn16.Header.Caption = "Operador 1"
        UltraGridColumn16.Header.VisiblePosition = 2
        UltraGridColumn16.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn16.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn16.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn16.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn16.Width = 265
        UltraGridColumn17.Header.VisiblePosition = 3
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 5
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 6
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.Caption = "Operador 2"
        UltraGridColumn20.Header.VisiblePosition = 7
        UltraGridColumn20.RowLayoutColumnInfo.OriginX = 5
        UltraGridColumn20.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn20.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(213, 0)
        UltraGridColumn20.RowLayoutColumnInfo.SpanX = 4
        UltraGridColumn20.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn20.Width = 243
        UltraGridColumn21.Header.VisiblePosition = 8
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 9
        UltraGridColumn22.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn121, UltraGridColumn12, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        UltraGridBand2.Indentation = 0
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        UltraGridBand2.Override.HeaderAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        UltraGridBand2.Override.RowSelectorAppearance = Appearance3
        UltraGridBand2.Override.RowSelectorWidth = 5
        Me.OperacionTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.OperacionTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.OperacionTellaNoGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.OperacionTellaNoGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.OperacionTellaNoGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.OperacionTellaNoGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.OperacionTellaNoGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.OperacionTellaNoGrid.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.OperacionTellaNoGrid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ForeColor = System.Drawing.Color.Black
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.OperacionTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.OperacionTellaNoGrid.DisplayLayout.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OperacionTellaNoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Me.OperacionTellaNoGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.OperacionTellaNoGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.OperacionTellaNoGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.OperacionTellaNoGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.OperacionTellaNoGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.OperacionTellaNoGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.OperacionTellaNoGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.OperacionTellaNoGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.OperacionTellaNoGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperacionTellaNoGrid.Location = New System.Drawing.Point(12, 12)
        Me.OperacionTellaNoGrid.Name = "OperacionTellaNoGrid"
        Me.OperacionTellaNoGrid.Size = New System.Drawing.Size(980, 273)
        Me.OperacionTellaNoGrid.TabIndex = 3
        '
        'EntoncesFormatoTextoLabel
        '
        Me.EntoncesFormatoTextoLabel.AutoSize = True
        Me.EntoncesFormatoTextoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EntoncesFormatoTextoLabel.Location = New System.Drawing.Point(18, 161)
        Me.EntoncesFormatoTextoLabel.Name = "EntoncesFormatoTextoLabel"
        Me.EntoncesFormatoTextoLabel.Size = New System.Drawing.Size(91, 15)
        Me.EntoncesFormatoTextoLabel.TabIndex = 54
        Me.EntoncesFormatoTextoLabel.Text = "Formato Texto:"
        '
        'FormCondiciones
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1002, 638)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1014, 597)
        Me.Name = "FormCondiciones"
        Me.ShowInTaskbar = False
        Me.Text = "Condiciones"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.CodDescTellaNoEditorCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperacionCondicionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDisenyoCondiciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodDescBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxResultado.ResumeLayout(False)
        Me.GroupBoxResultado.PerformLayout()
        CType(Me.ResultadoColorFondoTellaNoEditorColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultadoColorLetraTellaNoEditorColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultadoAlineacionTellaNoEditorOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultadoTextoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCondicion.ResumeLayout(False)
        Me.GroupBoxCondicion.PerformLayout()
        CType(Me.Operador2TextoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Operador1TextoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TellaNoEditorCombo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.OperacionTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsDisenyoCondiciones As CapaUtil.DsDisenyoCondiciones
    Friend WithEvents CodDescBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodDescTellaNoEditorCombo As TellaNoEditorCombo
    Friend WithEvents OperacionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OperacionCondicionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TellaNoBotonResultadoNuevo As System.Windows.Forms.Button
    Friend WithEvents OperacionTellaNoGrid As TellaNoGrid
    Friend WithEvents TellaNoBotonSalir As CapaRecursos.BotonNaranja
    Friend WithEvents ButtonBorrarCampoAsociadoOperador2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonBorrarCampoAsociadoOperador1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonOperador2Asociado As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonOperador1Asociado As CapaUtil.TellaNoBotonClick
    Friend WithEvents TellaNoEditorCombo2 As CapaUtil.TellaNoEditorCombo
    Friend WithEvents GroupBoxResultado As System.Windows.Forms.GroupBox
    Friend WithEvents ResultadoEstiloEstiloFuenteCheckedListBox As System.Windows.Forms.CheckedListBox
    Friend WithEvents ButtonBorrarCampoAsociado As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonResultadoAsociado As CapaUtil.TellaNoBotonClick
    Friend WithEvents ResultadoColorFondoTellaNoEditorColor As CapaUtil.TellaNoEditorColor
    Friend WithEvents ResultadoColorLetraTellaNoEditorColor As CapaUtil.TellaNoEditorColor
    Friend WithEvents ResultadoAlineacionTellaNoEditorOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents ResultadoTextoTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Operador1TextoTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Operador2TextoTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBoxCondicion As System.Windows.Forms.GroupBox
    Friend WithEvents TellaNoBotonCondicionNueva As System.Windows.Forms.Button
    Friend WithEvents TellaNoBotonResultadoBorrar As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TellaNoBotonCondicionBorrar As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TellaNoBotonCondicionGuardar As System.Windows.Forms.Button
    Friend WithEvents TellaNoBotonResultadoGuardar As System.Windows.Forms.Button
    Friend WithEvents TellaNoBotonAyuda As CapaRecursos.BotonNaranja
    Friend WithEvents EntoncesTextoLabel As System.Windows.Forms.Label
    Friend WithEvents EntoncesAlineacionTextoLabel As System.Windows.Forms.Label
    Friend WithEvents EntoncesColorLetraLabel As System.Windows.Forms.Label
    Friend WithEvents EntoncesColorFondoLabel As System.Windows.Forms.Label
    Friend WithEvents Operador1TextoLabel As System.Windows.Forms.Label
    Friend WithEvents Operador2TextoLabel As System.Windows.Forms.Label
    Friend WithEvents CondicionLabel1 As System.Windows.Forms.Label
    Friend WithEvents EntoncesFormatoTextoLabel As System.Windows.Forms.Label
End Class
