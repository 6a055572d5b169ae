<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDefinirTaburetes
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TrackBarTamanyo = New System.Windows.Forms.TrackBar()
        Me.ZBotonMenosTamanyo = New CapaUtil.TellaNoBotonClick()
        Me.ZBotonMasTamanyo = New CapaUtil.TellaNoBotonClick()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SalonDemo = New CapaUtil.Salon()
        Me.UltraMaskedEditNumTaburetes = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ZBotonMostrarNumTaburetes = New CapaUtil.TellaNoBotonClick()
        Me.zCalculadora1 = New CapaUtil.zCalculadora()
        Me.ZBotonAceptar = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonCancelar = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBarTamanyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ZBotonCancelar)
        Me.PanelPie.Controls.Add(Me.ZBotonAceptar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 430)
        Me.PanelPie.Size = New System.Drawing.Size(546, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(546, 499)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TrackBarTamanyo)
        Me.GroupBox3.Controls.Add(Me.ZBotonMenosTamanyo)
        Me.GroupBox3.Controls.Add(Me.ZBotonMasTamanyo)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(519, 79)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "TAMAÑO"
        '
        'TrackBarTamanyo
        '
        Me.TrackBarTamanyo.Location = New System.Drawing.Point(67, 26)
        Me.TrackBarTamanyo.Margin = New System.Windows.Forms.Padding(4)
        Me.TrackBarTamanyo.Maximum = 50
        Me.TrackBarTamanyo.Minimum = 35
        Me.TrackBarTamanyo.Name = "TrackBarTamanyo"
        Me.TrackBarTamanyo.Size = New System.Drawing.Size(384, 45)
        Me.TrackBarTamanyo.TabIndex = 7
        Me.TrackBarTamanyo.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBarTamanyo.Value = 42
        '
        'ZBotonMenosTamanyo
        '
        Me.ZBotonMenosTamanyo.CausesValidation = False
        Me.ZBotonMenosTamanyo.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonMenosTamanyo.Location = New System.Drawing.Point(11, 25)
        Me.ZBotonMenosTamanyo.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonMenosTamanyo.Name = "ZBotonMenosTamanyo"
        Me.ZBotonMenosTamanyo.Size = New System.Drawing.Size(49, 44)
        Me.ZBotonMenosTamanyo.TabIndex = 13
        Me.ZBotonMenosTamanyo.TabStop = False
        Me.ZBotonMenosTamanyo.Text = "-"
        Me.ZBotonMenosTamanyo.UseVisualStyleBackColor = True
        '
        'ZBotonMasTamanyo
        '
        Me.ZBotonMasTamanyo.CausesValidation = False
        Me.ZBotonMasTamanyo.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonMasTamanyo.Location = New System.Drawing.Point(459, 25)
        Me.ZBotonMasTamanyo.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonMasTamanyo.Name = "ZBotonMasTamanyo"
        Me.ZBotonMasTamanyo.Size = New System.Drawing.Size(49, 44)
        Me.ZBotonMasTamanyo.TabIndex = 14
        Me.ZBotonMasTamanyo.TabStop = False
        Me.ZBotonMasTamanyo.Text = "+"
        Me.ZBotonMasTamanyo.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SalonDemo)
        Me.GroupBox1.Location = New System.Drawing.Point(290, 93)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(235, 317)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PREVISUALIZACIÓN"
        '
        'SalonDemo
        '
        Me.SalonDemo.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SalonDemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SalonDemo.Location = New System.Drawing.Point(4, 18)
        Me.SalonDemo.MinimumSize = New System.Drawing.Size(101, 102)
        Me.SalonDemo.MostrarComensalesSentados = False
        Me.SalonDemo.Name = "SalonDemo"
        Me.SalonDemo.PosicionAutomaticaAlInsertar = True
        Me.SalonDemo.Size = New System.Drawing.Size(227, 295)
        Me.SalonDemo.TabIndex = 0
        Me.SalonDemo.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.SalonDemo.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.SalonDemo.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SalonDemo.zControlSeleccionado = Nothing
        Me.SalonDemo.zDetalleTextura = 1.0R
        Me.SalonDemo.zIntensidadColor = 64
        Me.SalonDemo.zModoEdicion = True
        Me.SalonDemo.zRecursoFondoSalon = CapaUtil.Salon.EnumRecursosFondoSalon.Tile25
        Me.SalonDemo.zRutaImagenFondo = ""
        '
        'UltraMaskedEditNumTaburetes
        '
        Me.UltraMaskedEditNumTaburetes.AutoSize = False
        Me.UltraMaskedEditNumTaburetes.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Integer
        Me.UltraMaskedEditNumTaburetes.InputMask = "nn"
        Me.UltraMaskedEditNumTaburetes.Location = New System.Drawing.Point(163, 21)
        Me.UltraMaskedEditNumTaburetes.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraMaskedEditNumTaburetes.MaxValue = CType(99, Short)
        Me.UltraMaskedEditNumTaburetes.MinValue = CType(2, Short)
        Me.UltraMaskedEditNumTaburetes.Name = "UltraMaskedEditNumTaburetes"
        Me.UltraMaskedEditNumTaburetes.Nullable = False
        Me.UltraMaskedEditNumTaburetes.Size = New System.Drawing.Size(39, 28)
        Me.UltraMaskedEditNumTaburetes.TabIndex = 26
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 15)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "TABURETES A INSERTAR"
        '
        'ZBotonMostrarNumTaburetes
        '
        Me.ZBotonMostrarNumTaburetes.CausesValidation = False
        Me.ZBotonMostrarNumTaburetes.Location = New System.Drawing.Point(210, 21)
        Me.ZBotonMostrarNumTaburetes.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonMostrarNumTaburetes.Name = "ZBotonMostrarNumTaburetes"
        Me.ZBotonMostrarNumTaburetes.Size = New System.Drawing.Size(54, 28)
        Me.ZBotonMostrarNumTaburetes.TabIndex = 27
        Me.ZBotonMostrarNumTaburetes.TabStop = False
        Me.ZBotonMostrarNumTaburetes.Text = ". . ."
        Me.ZBotonMostrarNumTaburetes.UseVisualStyleBackColor = True
        '
        'zCalculadora1
        '
        Me.zCalculadora1.AnguloGradienteTeclas = 40.0!
        Me.zCalculadora1.BackColor = System.Drawing.Color.Black
        Me.zCalculadora1.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.zCalculadora1.BackColorPantalla = System.Drawing.Color.Black
        Me.zCalculadora1.BordeExternoTeclas = 3
        Me.zCalculadora1.BordeInternoTeclas = 2
        Me.zCalculadora1.BorderColor = System.Drawing.Color.Black
        Me.zCalculadora1.BorderRadius = 0
        Me.zCalculadora1.BorderSize = 1
        Me.zCalculadora1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.zCalculadora1.CerosALaIzquierda = False
        Me.zCalculadora1.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.zCalculadora1.ColorTexto = System.Drawing.Color.Empty
        Me.zCalculadora1.EnabledTeclas = True
        Me.zCalculadora1.EstiloTeclas = zModTiposTPV.EstilosTecla.Grafico
        Me.zCalculadora1.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.SimpleCuadradoSinDecimales
        Me.zCalculadora1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zCalculadora1.ForeColorPantalla = System.Drawing.Color.White
        Me.zCalculadora1.FormasTeclas = zModTiposTPV.FormasTecla.Cuadrada
        Me.zCalculadora1.LabCal = ""
        Me.zCalculadora1.Location = New System.Drawing.Point(11, 55)
        Me.zCalculadora1.MargenDer = 3
        Me.zCalculadora1.MargenInf = 4
        Me.zCalculadora1.MargenIzq = 3
        Me.zCalculadora1.MargenSup = 3
        Me.zCalculadora1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.zCalculadora1.Name = "zCalculadora1"
        Me.zCalculadora1.PantallaHeight = 25
        Me.zCalculadora1.PantallaVisible = True
        Me.zCalculadora1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.zCalculadora1.RadioTeclas = 4
        Me.zCalculadora1.SeparacionVerBtn = 0
        Me.zCalculadora1.SeparacionVerPant = 5
        Me.zCalculadora1.SeperacionHorBtn = 0
        Me.zCalculadora1.Size = New System.Drawing.Size(253, 244)
        Me.zCalculadora1.TabIndex = 0
        Me.zCalculadora1.TabStop = False
        Me.zCalculadora1.TamanyoSombraTeclas = 2
        '
        'ZBotonAceptar
        '
        Me.ZBotonAceptar.Appearance = Appearance1
        Me.ZBotonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonAceptar.ConHover = True
        Me.ZBotonAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ZBotonAceptar.Image = Nothing
        Me.ZBotonAceptar.Location = New System.Drawing.Point(378, 15)
        Me.ZBotonAceptar.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonAceptar.Name = "ZBotonAceptar"
        Me.ZBotonAceptar.PressedAppearance = Appearance1
        Me.ZBotonAceptar.Size = New System.Drawing.Size(142, 36)
        Me.ZBotonAceptar.TabIndex = 30
        Me.ZBotonAceptar.Text = "ACEPTAR"
        Me.ZBotonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonAceptar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ZBotonCancelar
        '
        Me.ZBotonCancelar.Appearance = Appearance2
        Me.ZBotonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonCancelar.ConHover = True
        Me.ZBotonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ZBotonCancelar.Image = Nothing
        Me.ZBotonCancelar.Location = New System.Drawing.Point(23, 15)
        Me.ZBotonCancelar.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonCancelar.Name = "ZBotonCancelar"
        Me.ZBotonCancelar.PressedAppearance = Appearance2
        Me.ZBotonCancelar.Size = New System.Drawing.Size(142, 36)
        Me.ZBotonCancelar.TabIndex = 29
        Me.ZBotonCancelar.Text = "CANCELAR"
        Me.ZBotonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonCancelar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ZBotonMostrarNumTaburetes)
        Me.GroupBox4.Controls.Add(Me.UltraMaskedEditNumTaburetes)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.zCalculadora1)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 93)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(277, 317)
        Me.GroupBox4.TabIndex = 67
        Me.GroupBox4.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(533, 418)
        Me.Panel1.TabIndex = 68
        '
        'FormDefinirTaburetes
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(546, 499)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(550, 500)
        Me.Name = "FormDefinirTaburetes"
        Me.ShowInTaskbar = False
        Me.Text = "DEFINIR TABURETES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TrackBarTamanyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBarTamanyo As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents SalonDemo As CapaUtil.Salon
    Friend WithEvents UltraMaskedEditNumTaburetes As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ZBotonCancelar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ZBotonAceptar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents zCalculadora1 As CapaUtil.zCalculadora
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ZBotonMenosTamanyo As CapaUtil.TellaNoBotonClick
    Friend WithEvents ZBotonMasTamanyo As CapaUtil.TellaNoBotonClick
    Friend WithEvents ZBotonMostrarNumTaburetes As CapaUtil.TellaNoBotonClick
End Class
