<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogFiltros
    Inherits CapaUtil.FormBaseVisual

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
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CamposCombo = New System.Windows.Forms.ComboBox()
        Me.ValorFiltro = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonAyadirFiltro = New CapaUtil.TellaNoBotonSinFoco()
        Me.ComparadorComboBox = New System.Windows.Forms.ComboBox()
        Me.CodDescBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDisenyoCondiciones = New CapaUtil.DsDisenyoCondiciones()
        Me.FiltrosListBox = New System.Windows.Forms.ListBox()
        Me.ButtonBorrarFiltro = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZTecladoTactil1 = New CapaUtil.zTecladoTactil()
        Me.ButtonBorrarTodo = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonSalir = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CodDescBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDisenyoCondiciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(829, 496)
        '
        'CamposCombo
        '
        Me.CamposCombo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CamposCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CamposCombo.DropDownWidth = 300
        Me.CamposCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CamposCombo.FormattingEnabled = True
        Me.CamposCombo.Location = New System.Drawing.Point(85, 19)
        Me.CamposCombo.Margin = New System.Windows.Forms.Padding(4)
        Me.CamposCombo.Name = "CamposCombo"
        Me.CamposCombo.Size = New System.Drawing.Size(293, 26)
        Me.CamposCombo.TabIndex = 0
        '
        'ValorFiltro
        '
        Me.ValorFiltro.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValorFiltro.Location = New System.Drawing.Point(85, 89)
        Me.ValorFiltro.Margin = New System.Windows.Forms.Padding(4)
        Me.ValorFiltro.Name = "ValorFiltro"
        Me.ValorFiltro.Size = New System.Drawing.Size(293, 24)
        Me.ValorFiltro.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 23)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 15)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Campo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 92)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 15)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Valor"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonAyadirFiltro)
        Me.GroupBox1.Controls.Add(Me.ComparadorComboBox)
        Me.GroupBox1.Controls.Add(Me.CamposCombo)
        Me.GroupBox1.Controls.Add(Me.ValorFiltro)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 5)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(395, 184)
        Me.GroupBox1.TabIndex = 401
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtro"
        '
        'ButtonAyadirFiltro
        '
        Me.ButtonAyadirFiltro.Appearance = Appearance8
        Me.ButtonAyadirFiltro.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAyadirFiltro.ConHover = True
        Me.ButtonAyadirFiltro.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonAyadirFiltro.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonAyadirFiltro.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAyadirFiltro.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonAyadirFiltro.Image = Nothing
        Me.ButtonAyadirFiltro.Location = New System.Drawing.Point(265, 124)
        Me.ButtonAyadirFiltro.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonAyadirFiltro.Name = "ButtonAyadirFiltro"
        Me.ButtonAyadirFiltro.PressedAppearance = Appearance8
        Me.ButtonAyadirFiltro.Size = New System.Drawing.Size(113, 45)
        Me.ButtonAyadirFiltro.TabIndex = 404
        Me.ButtonAyadirFiltro.Text = "Añadir Filtro"
        Me.ButtonAyadirFiltro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonAyadirFiltro.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ComparadorComboBox
        '
        Me.ComparadorComboBox.DataSource = Me.CodDescBindingSource
        Me.ComparadorComboBox.DisplayMember = "Descripcion"
        Me.ComparadorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComparadorComboBox.Location = New System.Drawing.Point(85, 55)
        Me.ComparadorComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ComparadorComboBox.Name = "ComparadorComboBox"
        Me.ComparadorComboBox.Size = New System.Drawing.Size(194, 23)
        Me.ComparadorComboBox.TabIndex = 401
        Me.ComparadorComboBox.ValueMember = "Codigo"
        '
        'CodDescBindingSource
        '
        Me.CodDescBindingSource.DataMember = "CodDesc"
        Me.CodDescBindingSource.DataSource = Me.DsDisenyoCondiciones
        '
        'DsDisenyoCondiciones
        '
        Me.DsDisenyoCondiciones.DataSetName = "DsDisenyoCondiciones"
        Me.DsDisenyoCondiciones.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FiltrosListBox
        '
        Me.FiltrosListBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FiltrosListBox.FormattingEnabled = True
        Me.FiltrosListBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FiltrosListBox.ItemHeight = 15
        Me.FiltrosListBox.Location = New System.Drawing.Point(407, 5)
        Me.FiltrosListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FiltrosListBox.Name = "FiltrosListBox"
        Me.FiltrosListBox.Size = New System.Drawing.Size(226, 184)
        Me.FiltrosListBox.TabIndex = 402
        '
        'ButtonBorrarFiltro
        '
        Me.ButtonBorrarFiltro.Appearance = Appearance9
        Me.ButtonBorrarFiltro.BackColor = System.Drawing.Color.Transparent
        Me.ButtonBorrarFiltro.ConHover = True
        Me.ButtonBorrarFiltro.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonBorrarFiltro.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ButtonBorrarFiltro.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonBorrarFiltro.Image = Nothing
        Me.ButtonBorrarFiltro.Location = New System.Drawing.Point(8, 68)
        Me.ButtonBorrarFiltro.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonBorrarFiltro.Name = "ButtonBorrarFiltro"
        Me.ButtonBorrarFiltro.PressedAppearance = Appearance9
        Me.ButtonBorrarFiltro.Size = New System.Drawing.Size(160, 53)
        Me.ButtonBorrarFiltro.TabIndex = 403
        Me.ButtonBorrarFiltro.Text = "Borrar Filtro"
        Me.ButtonBorrarFiltro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonBorrarFiltro.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZTecladoTactil1
        '
        Me.ZTecladoTactil1.BackColor = System.Drawing.SystemColors.Control
        Me.ZTecladoTactil1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ZTecladoTactil1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZTecladoTactil1.Location = New System.Drawing.Point(8, 195)
        Me.ZTecladoTactil1.Margin = New System.Windows.Forms.Padding(4)
        Me.ZTecladoTactil1.Name = "ZTecladoTactil1"
        Me.ZTecladoTactil1.Size = New System.Drawing.Size(797, 286)
        Me.ZTecladoTactil1.TabIndex = 404
        Me.ZTecladoTactil1.zColorFondoTitulo = System.Drawing.Color.White
        Me.ZTecladoTactil1.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.ZTecladoTactil1.zControlTexto = Me.ValorFiltro
        Me.ZTecladoTactil1.zCursores = False
        Me.ZTecladoTactil1.zEntradaTexto = False
        Me.ZTecladoTactil1.zEnviarPulsacionToParentOwner = False
        Me.ZTecladoTactil1.zPosicionFija = True
        Me.ZTecladoTactil1.zTitulo = "Descripción Teclado"
        Me.ZTecladoTactil1.zVisualizarTitulo = False
        '
        'ButtonBorrarTodo
        '
        Me.ButtonBorrarTodo.Appearance = Appearance10
        Me.ButtonBorrarTodo.BackColor = System.Drawing.Color.Transparent
        Me.ButtonBorrarTodo.ConHover = True
        Me.ButtonBorrarTodo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonBorrarTodo.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ButtonBorrarTodo.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonBorrarTodo.Image = Nothing
        Me.ButtonBorrarTodo.Location = New System.Drawing.Point(8, 10)
        Me.ButtonBorrarTodo.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonBorrarTodo.Name = "ButtonBorrarTodo"
        Me.ButtonBorrarTodo.PressedAppearance = Appearance10
        Me.ButtonBorrarTodo.Size = New System.Drawing.Size(160, 53)
        Me.ButtonBorrarTodo.TabIndex = 405
        Me.ButtonBorrarTodo.Text = "Borrar Todo"
        Me.ButtonBorrarTodo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonBorrarTodo.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonSalir
        '
        Me.ButtonSalir.Appearance = Appearance12
        Me.ButtonSalir.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSalir.ConHover = True
        Me.ButtonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSalir.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ButtonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ButtonSalir.Image = Nothing
        Me.ButtonSalir.Location = New System.Drawing.Point(8, 126)
        Me.ButtonSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.PressedAppearance = Appearance12
        Me.ButtonSalir.Size = New System.Drawing.Size(160, 53)
        Me.ButtonSalir.TabIndex = 406
        Me.ButtonSalir.Text = "Salir"
        Me.ButtonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSalir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ButtonBorrarTodo)
        Me.Panel1.Controls.Add(Me.ButtonSalir)
        Me.Panel1.Controls.Add(Me.ButtonBorrarFiltro)
        Me.Panel1.Location = New System.Drawing.Point(638, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(177, 188)
        Me.Panel1.TabIndex = 407
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.FiltrosListBox)
        Me.Panel2.Controls.Add(Me.ZTecladoTactil1)
        Me.Panel2.Location = New System.Drawing.Point(8, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(815, 485)
        Me.Panel2.TabIndex = 408
        '
        'DialogFiltros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 496)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "DialogFiltros"
        Me.ShowInTaskbar = False
        Me.Text = "Edición de Filtros"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CodDescBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDisenyoCondiciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CamposCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ValorFiltro As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComparadorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CodDescBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDisenyoCondiciones As CapaUtil.DsDisenyoCondiciones
    Friend WithEvents FiltrosListBox As System.Windows.Forms.ListBox
    Friend WithEvents ButtonBorrarFiltro As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonAyadirFiltro As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ZTecladoTactil1 As CapaUtil.zTecladoTactil
    Friend WithEvents ButtonBorrarTodo As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonSalir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
