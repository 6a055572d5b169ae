<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class zFormBase
    Inherits FormBaseVisual

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
            zLiberarRecursos()
        End If
        disposedValue = True
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ErrorProviderBase = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tsbSalir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbUltimo = New System.Windows.Forms.ToolStripButton()
        Me.tsbSiguiente = New System.Windows.Forms.ToolStripButton()
        Me.tsbAnterior = New System.Windows.Forms.ToolStripButton()
        Me.tsbPrimero = New System.Windows.Forms.ToolStripButton()
        Me.tsbAyuda = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbEliminar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbListados = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbEditar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbNuevo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSiguienteCodigo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbTecladoTactil = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbBuscar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbAbrirNuevoForm = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbEnlazar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbDuplicar = New System.Windows.Forms.ToolStripButton()
        Me.tsPrincipal = New CapaUtil.ToolStripRENVEREL()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ErrorProviderBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsPrincipal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.tsPrincipal)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 546)
        '
        'ErrorProviderBase
        '
        Me.ErrorProviderBase.ContainerControl = Me
        '
        'tsbSalir
        '
        Me.tsbSalir.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSalir.AutoSize = False
        Me.tsbSalir.ForeColor = System.Drawing.Color.Black
        Me.tsbSalir.Image = My.Resources.ResourcesBase.Esc
        Me.tsbSalir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbSalir.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsbSalir.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbSalir.Name = "tsbSalir"
        Me.tsbSalir.Size = New System.Drawing.Size(32, 36)
        Me.tsbSalir.Tag = ""
        Me.tsbSalir.Text = "ESC"
        Me.tsbSalir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbSalir.ToolTipText = "Salir"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 36)
        '
        'tsbUltimo
        '
        Me.tsbUltimo.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbUltimo.AutoSize = False
        Me.tsbUltimo.Image = My.Resources.ResourcesBase.Ultimo
        Me.tsbUltimo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbUltimo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbUltimo.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbUltimo.Name = "tsbUltimo"
        Me.tsbUltimo.Size = New System.Drawing.Size(32, 36)
        Me.tsbUltimo.Text = "Ult"
        Me.tsbUltimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbUltimo.ToolTipText = "Último"
        '
        'tsbSiguiente
        '
        Me.tsbSiguiente.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSiguiente.AutoSize = False
        Me.tsbSiguiente.Image = My.Resources.ResourcesBase.Siguiente
        Me.tsbSiguiente.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbSiguiente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSiguiente.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbSiguiente.Name = "tsbSiguiente"
        Me.tsbSiguiente.Size = New System.Drawing.Size(32, 36)
        Me.tsbSiguiente.Text = "Sig"
        Me.tsbSiguiente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbSiguiente.ToolTipText = "Siguiente"
        '
        'tsbAnterior
        '
        Me.tsbAnterior.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAnterior.AutoSize = False
        Me.tsbAnterior.Image = My.Resources.ResourcesBase.Anterior
        Me.tsbAnterior.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbAnterior.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAnterior.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbAnterior.Name = "tsbAnterior"
        Me.tsbAnterior.Size = New System.Drawing.Size(32, 36)
        Me.tsbAnterior.Text = "Ant"
        Me.tsbAnterior.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbAnterior.ToolTipText = "Anterior"
        '
        'tsbPrimero
        '
        Me.tsbPrimero.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbPrimero.AutoSize = False
        Me.tsbPrimero.Image = My.Resources.ResourcesBase.Inicio
        Me.tsbPrimero.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbPrimero.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrimero.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbPrimero.Name = "tsbPrimero"
        Me.tsbPrimero.Size = New System.Drawing.Size(32, 36)
        Me.tsbPrimero.Text = "Ini"
        Me.tsbPrimero.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbPrimero.ToolTipText = "Primero"
        '
        'tsbAyuda
        '
        Me.tsbAyuda.AutoSize = False
        Me.tsbAyuda.Image = My.Resources.ResourcesBase.F1
        Me.tsbAyuda.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbAyuda.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAyuda.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbAyuda.Name = "tsbAyuda"
        Me.tsbAyuda.Size = New System.Drawing.Size(32, 36)
        Me.tsbAyuda.Tag = ""
        Me.tsbAyuda.Text = "F1"
        Me.tsbAyuda.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbAyuda.ToolTipText = "Ayuda"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 36)
        '
        'tsbEliminar
        '
        Me.tsbEliminar.AutoSize = False
        Me.tsbEliminar.Image = My.Resources.ResourcesBase.F2
        Me.tsbEliminar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbEliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEliminar.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbEliminar.Name = "tsbEliminar"
        Me.tsbEliminar.Size = New System.Drawing.Size(32, 36)
        Me.tsbEliminar.Tag = ""
        Me.tsbEliminar.Text = "F2"
        Me.tsbEliminar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEliminar.ToolTipText = "Borrar"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 36)
        '
        'tsbListados
        '
        Me.tsbListados.AutoSize = False
        Me.tsbListados.Image = My.Resources.ResourcesBase.F3
        Me.tsbListados.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbListados.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbListados.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbListados.Name = "tsbListados"
        Me.tsbListados.Size = New System.Drawing.Size(32, 36)
        Me.tsbListados.Tag = ""
        Me.tsbListados.Text = "F3"
        Me.tsbListados.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbListados.ToolTipText = "Listados"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 36)
        '
        'tsbEditar
        '
        Me.tsbEditar.AutoSize = False
        Me.tsbEditar.Image = My.Resources.ResourcesBase.F4
        Me.tsbEditar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbEditar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEditar.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbEditar.Name = "tsbEditar"
        Me.tsbEditar.Size = New System.Drawing.Size(32, 36)
        Me.tsbEditar.Tag = ""
        Me.tsbEditar.Text = "F4"
        Me.tsbEditar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEditar.ToolTipText = "Editar"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 36)
        '
        'tsbGrabar
        '
        Me.tsbGrabar.AutoSize = False
        Me.tsbGrabar.Image = My.Resources.ResourcesBase.F5
        Me.tsbGrabar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbGrabar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGrabar.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbGrabar.Name = "tsbGrabar"
        Me.tsbGrabar.Size = New System.Drawing.Size(32, 36)
        Me.tsbGrabar.Tag = ""
        Me.tsbGrabar.Text = "F5"
        Me.tsbGrabar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbGrabar.ToolTipText = "Grabar"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 36)
        '
        'tsbCancelar
        '
        Me.tsbCancelar.AutoSize = False
        Me.tsbCancelar.Image = My.Resources.ResourcesBase.F6
        Me.tsbCancelar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbCancelar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancelar.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbCancelar.Name = "tsbCancelar"
        Me.tsbCancelar.Size = New System.Drawing.Size(32, 36)
        Me.tsbCancelar.Tag = ""
        Me.tsbCancelar.Text = "F6"
        Me.tsbCancelar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbCancelar.ToolTipText = "Cancelar"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 36)
        '
        'tsbNuevo
        '
        Me.tsbNuevo.AutoSize = False
        Me.tsbNuevo.Image = My.Resources.ResourcesBase.F7
        Me.tsbNuevo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbNuevo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNuevo.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbNuevo.Name = "tsbNuevo"
        Me.tsbNuevo.Size = New System.Drawing.Size(32, 36)
        Me.tsbNuevo.Tag = ""
        Me.tsbNuevo.Text = "F7"
        Me.tsbNuevo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbNuevo.ToolTipText = "Nuevo"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 36)
        '
        'tsbSiguienteCodigo
        '
        Me.tsbSiguienteCodigo.AutoSize = False
        Me.tsbSiguienteCodigo.Image = My.Resources.ResourcesBase.F8
        Me.tsbSiguienteCodigo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbSiguienteCodigo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSiguienteCodigo.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbSiguienteCodigo.Name = "tsbSiguienteCodigo"
        Me.tsbSiguienteCodigo.Size = New System.Drawing.Size(32, 36)
        Me.tsbSiguienteCodigo.Text = "F8"
        Me.tsbSiguienteCodigo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbSiguienteCodigo.ToolTipText = "Siguiente Código"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 36)
        '
        'tsbTecladoTactil
        '
        Me.tsbTecladoTactil.AutoSize = False
        Me.tsbTecladoTactil.Image = My.Resources.ResourcesBase.F9
        Me.tsbTecladoTactil.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbTecladoTactil.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTecladoTactil.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbTecladoTactil.Name = "tsbTecladoTactil"
        Me.tsbTecladoTactil.Size = New System.Drawing.Size(32, 36)
        Me.tsbTecladoTactil.Text = "F9"
        Me.tsbTecladoTactil.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbTecladoTactil.ToolTipText = "Teclado Táctil"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 36)
        '
        'tsbBuscar
        '
        Me.tsbBuscar.AutoSize = False
        Me.tsbBuscar.Image = My.Resources.ResourcesBase.F11
        Me.tsbBuscar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbBuscar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBuscar.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbBuscar.Name = "tsbBuscar"
        Me.tsbBuscar.Size = New System.Drawing.Size(32, 36)
        Me.tsbBuscar.Text = "F11"
        Me.tsbBuscar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbBuscar.ToolTipText = "Búsqueda"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 36)
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 36)
        '
        'tsbAbrirNuevoForm
        '
        Me.tsbAbrirNuevoForm.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAbrirNuevoForm.AutoSize = False
        Me.tsbAbrirNuevoForm.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbAbrirNuevoForm.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAbrirNuevoForm.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbAbrirNuevoForm.Name = "tsbAbrirNuevoForm"
        Me.tsbAbrirNuevoForm.Size = New System.Drawing.Size(32, 36)
        Me.tsbAbrirNuevoForm.Text = "Fx"
        Me.tsbAbrirNuevoForm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 36)
        '
        'tsbEnlazar
        '
        Me.tsbEnlazar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbEnlazar.AutoSize = False
        Me.tsbEnlazar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbEnlazar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEnlazar.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbEnlazar.Name = "tsbEnlazar"
        Me.tsbEnlazar.Size = New System.Drawing.Size(32, 36)
        Me.tsbEnlazar.Text = "Fx"
        Me.tsbEnlazar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 36)
        '
        'tsbDuplicar
        '
        Me.tsbDuplicar.AutoSize = False
        Me.tsbDuplicar.Image = My.Resources.ResourcesBase.F12
        Me.tsbDuplicar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbDuplicar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDuplicar.Margin = New System.Windows.Forms.Padding(0)
        Me.tsbDuplicar.Name = "tsbDuplicar"
        Me.tsbDuplicar.Size = New System.Drawing.Size(32, 36)
        Me.tsbDuplicar.Text = "F12"
        Me.tsbDuplicar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbDuplicar.ToolTipText = "Duplicar"
        '
        'tsPrincipal
        '
        Me.tsPrincipal.AutoSize = False
        Me.tsPrincipal.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.tsPrincipal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsPrincipal.GripMargin = New System.Windows.Forms.Padding(0)
        Me.tsPrincipal.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSalir, Me.ToolStripSeparator2, Me.tsbUltimo, Me.tsbSiguiente, Me.tsbAnterior, Me.tsbPrimero, Me.tsbAyuda, Me.ToolStripSeparator3, Me.tsbEliminar, Me.ToolStripSeparator4, Me.tsbListados, Me.ToolStripSeparator5, Me.tsbEditar, Me.ToolStripSeparator6, Me.tsbGrabar, Me.ToolStripSeparator7, Me.tsbCancelar, Me.ToolStripSeparator8, Me.tsbNuevo, Me.ToolStripSeparator11, Me.tsbSiguienteCodigo, Me.ToolStripSeparator9, Me.tsbTecladoTactil, Me.ToolStripSeparator1, Me.tsbBuscar, Me.ToolStripSeparator10, Me.ToolStripSeparator12, Me.tsbAbrirNuevoForm, Me.ToolStripSeparator13, Me.tsbEnlazar, Me.ToolStripSeparator14, Me.tsbDuplicar})
        Me.tsPrincipal.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.tsPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.tsPrincipal.Name = "tsPrincipal"
        Me.tsPrincipal.Padding = New System.Windows.Forms.Padding(0, 2, 2, 2)
        Me.tsPrincipal.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.CabeceraMto
        Me.tsPrincipal.Size = New System.Drawing.Size(774, 40)
        Me.tsPrincipal.Stretch = True
        Me.tsPrincipal.TabIndex = 29
        Me.tsPrincipal.Text = " "
        '
        'zFormBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CaptionButtonColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(774, 546)
        Me.ControlBox = True
        Me.KeyPreview = True
        Me.MinimizeBox = True
        Me.Name = "zFormBaseMetro"
        Me.ShowMinimizeBox = True
        Me.Text = "Base Mto"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ErrorProviderBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsPrincipal.ResumeLayout(False)
        Me.tsPrincipal.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents ErrorProviderBase As System.Windows.Forms.ErrorProvider
    Friend WithEvents tsPrincipal As CapaUtil.ToolStripRENVEREL
    Private WithEvents tsbSalir As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbUltimo As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbSiguiente As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbAnterior As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbPrimero As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbAyuda As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbEliminar As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbListados As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbEditar As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbNuevo As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbSiguienteCodigo As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbTecladoTactil As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbBuscar As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbAbrirNuevoForm As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbEnlazar As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbDuplicar As System.Windows.Forms.ToolStripButton


End Class
