<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTecladoNumericoDos
    Inherits Syncfusion.Windows.Forms.MetroForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Calculadora = New CapaUtil.zCalculadora()
        Me.BtnAceptar = New CapaRecursos.BotonNaranja()
        Me.BtnCancelar = New CapaRecursos.BotonNaranja()
        Me.PanelPie = New System.Windows.Forms.Panel()
        Me.BtnSiguienteCodigo = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.SuspendLayout()
        '
        'Calculadora
        '
        Me.Calculadora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Calculadora.AnguloGradienteTeclas = 40!
        Me.Calculadora.BackColor = System.Drawing.Color.Black
        Me.Calculadora.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Calculadora.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculadora.BordeExternoTeclas = 3
        Me.Calculadora.BordeInternoTeclas = 2
        Me.Calculadora.BorderColor = System.Drawing.Color.Navy
        Me.Calculadora.BorderRadius = 0
        Me.Calculadora.BorderSize = 1
        Me.Calculadora.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculadora.CerosALaIzquierda = False
        Me.Calculadora.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculadora.ColorTexto = System.Drawing.Color.Empty
        Me.Calculadora.EnabledTeclas = True
        Me.Calculadora.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Calculadora.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.SimpleCuadrado
        Me.Calculadora.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculadora.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculadora.LabCal = ""
        Me.Calculadora.Location = New System.Drawing.Point(97, 12)
        Me.Calculadora.MargenDer = 3
        Me.Calculadora.MargenInf = 3
        Me.Calculadora.MargenIzq = 3
        Me.Calculadora.MargenSup = 2
        Me.Calculadora.Name = "Calculadora"
        Me.Calculadora.PantallaHeight = 25
        Me.Calculadora.PantallaVisible = True
        Me.Calculadora.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculadora.RadioTeclas = 4
        Me.Calculadora.SeparacionVerBtn = 0
        Me.Calculadora.SeparacionVerPant = 3
        Me.Calculadora.SeperacionHorBtn = 0
        Me.Calculadora.Size = New System.Drawing.Size(255, 262)
        Me.Calculadora.TabIndex = 0
        Me.Calculadora.TabStop = False
        Me.Calculadora.TamanyoSombraTeclas = 2
        '
        'BtnAceptar
        '
        Me.BtnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.BtnAceptar.ConHover = True
        Me.BtnAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.BtnAceptar.Image = Nothing
        Me.BtnAceptar.Location = New System.Drawing.Point(125, 17)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.Size = New System.Drawing.Size(110, 43)
        Me.BtnAceptar.TabIndex = 64
        Me.BtnAceptar.Text = "Aceptar"
        Me.BtnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.BtnCancelar.ConHover = True
        Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BtnCancelar.Image = Nothing
        Me.BtnCancelar.Location = New System.Drawing.Point(9, 17)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(110, 43)
        Me.BtnCancelar.TabIndex = 65
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelPie
        '
        Me.PanelPie.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PanelPie.Controls.Add(Me.BtnSiguienteCodigo)
        Me.PanelPie.Controls.Add(Me.BtnCancelar)
        Me.PanelPie.Controls.Add(Me.BtnAceptar)
        Me.PanelPie.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelPie.Location = New System.Drawing.Point(0, 286)
        Me.PanelPie.Name = "PanelPie"
        Me.PanelPie.Size = New System.Drawing.Size(447, 72)
        Me.PanelPie.TabIndex = 70
        '
        'BtnSiguienteCodigo
        '
        Me.BtnSiguienteCodigo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSiguienteCodigo.BackColor = System.Drawing.Color.Transparent
        Me.BtnSiguienteCodigo.ConHover = True
        Me.BtnSiguienteCodigo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnSiguienteCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSiguienteCodigo.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.BtnSiguienteCodigo.Image = Nothing
        Me.BtnSiguienteCodigo.Location = New System.Drawing.Point(241, 17)
        Me.BtnSiguienteCodigo.Name = "BtnSiguienteCodigo"
        Me.BtnSiguienteCodigo.Size = New System.Drawing.Size(194, 43)
        Me.BtnSiguienteCodigo.TabIndex = 66
        Me.BtnSiguienteCodigo.Text = "Siguiente Código Disponible"
        Me.BtnSiguienteCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormTecladoNumericoDos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BorderThickness = 4
        Me.CaptionBarColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CaptionFont = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(447, 358)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelPie)
        Me.Controls.Add(Me.Calculadora)
        Me.DropShadow = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MetroColor = System.Drawing.Color.Empty
        Me.MinimizeBox = False
        Me.Name = "FormTecladoNumericoDos"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Título"
        Me.PanelPie.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Calculadora As CapaUtil.zCalculadora
    Friend WithEvents BtnAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents BtnCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents PanelPie As System.Windows.Forms.Panel
    Friend WithEvents BtnSiguienteCodigo As CapaRecursos.BotonNaranja

End Class
