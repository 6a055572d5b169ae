<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConsolaControl
    Inherits FormBaseVisualAS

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
        Me.cmdEditar = New CapaRecursos.BotonNaranja()
        Me.btnPuertoEscuchaIP = New CapaRecursos.BotonNaranja()
        Me.cmdNuevo = New CapaRecursos.BotonNaranja()
        Me.cmdBorrarToken = New CapaRecursos.BotonNaranja()
        Me.ListViewTokens = New System.Windows.Forms.ListView()
        Me.InfoPuertoEscucha = New System.Windows.Forms.Label()
        Me.lblPuerto = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ErrorProviderBase = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CheckAutoArranqueWindows = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdTest = New CapaRecursos.BotonNaranja()
        Me.cmdOcultar = New CapaRecursos.BotonNaranja()
        Me.cmdSalir = New CapaRecursos.BotonNaranja()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.TituloPanelGeneral = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelLogs = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ErrorProviderBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel3)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(617, 520)
        '
        'cmdEditar
        '
        Me.cmdEditar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cmdEditar.BackColor = System.Drawing.Color.Transparent
        Me.cmdEditar.ConHover = True
        Me.cmdEditar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdEditar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.cmdEditar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEditar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.cmdEditar.Image = Nothing
        Me.cmdEditar.Location = New System.Drawing.Point(381, 261)
        Me.cmdEditar.Name = "cmdEditar"
        Me.cmdEditar.Size = New System.Drawing.Size(130, 35)
        Me.cmdEditar.TabIndex = 24
        Me.cmdEditar.Text = "Editar"
        Me.cmdEditar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPuertoEscuchaIP
        '
        Me.btnPuertoEscuchaIP.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnPuertoEscuchaIP.BackColor = System.Drawing.Color.Transparent
        Me.btnPuertoEscuchaIP.ConHover = True
        Me.btnPuertoEscuchaIP.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPuertoEscuchaIP.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.btnPuertoEscuchaIP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPuertoEscuchaIP.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.btnPuertoEscuchaIP.Image = Nothing
        Me.btnPuertoEscuchaIP.Location = New System.Drawing.Point(250, 47)
        Me.btnPuertoEscuchaIP.Name = "btnPuertoEscuchaIP"
        Me.btnPuertoEscuchaIP.Size = New System.Drawing.Size(42, 25)
        Me.btnPuertoEscuchaIP.TabIndex = 25
        Me.btnPuertoEscuchaIP.Text = ". . ."
        Me.btnPuertoEscuchaIP.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmdNuevo
        '
        Me.cmdNuevo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cmdNuevo.BackColor = System.Drawing.Color.Transparent
        Me.cmdNuevo.ConHover = True
        Me.cmdNuevo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdNuevo.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.cmdNuevo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNuevo.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.cmdNuevo.Image = Nothing
        Me.cmdNuevo.Location = New System.Drawing.Point(216, 261)
        Me.cmdNuevo.Name = "cmdNuevo"
        Me.cmdNuevo.Size = New System.Drawing.Size(130, 35)
        Me.cmdNuevo.TabIndex = 23
        Me.cmdNuevo.Text = "Nuevo"
        Me.cmdNuevo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdBorrarToken
        '
        Me.cmdBorrarToken.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cmdBorrarToken.BackColor = System.Drawing.Color.Transparent
        Me.cmdBorrarToken.ConHover = True
        Me.cmdBorrarToken.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdBorrarToken.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.cmdBorrarToken.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBorrarToken.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.cmdBorrarToken.Image = Nothing
        Me.cmdBorrarToken.Location = New System.Drawing.Point(51, 261)
        Me.cmdBorrarToken.Name = "cmdBorrarToken"
        Me.cmdBorrarToken.Size = New System.Drawing.Size(130, 35)
        Me.cmdBorrarToken.TabIndex = 22
        Me.cmdBorrarToken.Text = "Borrar"
        Me.cmdBorrarToken.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListViewTokens
        '
        Me.ListViewTokens.HideSelection = False
        Me.ListViewTokens.Location = New System.Drawing.Point(16, 111)
        Me.ListViewTokens.Name = "ListViewTokens"
        Me.ListViewTokens.Size = New System.Drawing.Size(530, 142)
        Me.ListViewTokens.TabIndex = 71
        Me.ListViewTokens.UseCompatibleStateImageBehavior = False
        '
        'InfoPuertoEscucha
        '
        Me.InfoPuertoEscucha.BackColor = System.Drawing.Color.White
        Me.InfoPuertoEscucha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPuertoEscucha.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoPuertoEscucha.Location = New System.Drawing.Point(186, 47)
        Me.InfoPuertoEscucha.Name = "InfoPuertoEscucha"
        Me.InfoPuertoEscucha.Size = New System.Drawing.Size(57, 25)
        Me.InfoPuertoEscucha.TabIndex = 1
        Me.InfoPuertoEscucha.Text = "xxx"
        Me.InfoPuertoEscucha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuerto
        '
        Me.lblPuerto.AutoSize = True
        Me.lblPuerto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuerto.Location = New System.Drawing.Point(16, 51)
        Me.lblPuerto.Name = "lblPuerto"
        Me.lblPuerto.Size = New System.Drawing.Size(143, 16)
        Me.lblPuerto.TabIndex = 0
        Me.lblPuerto.Text = "Puerto de escucha IP"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "Agente de Sincronización"
        Me.NotifyIcon1.Visible = True
        '
        'ErrorProviderBase
        '
        Me.ErrorProviderBase.ContainerControl = Me
        '
        'CheckAutoArranqueWindows
        '
        Me.CheckAutoArranqueWindows.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckAutoArranqueWindows.Enabled = False
        Me.CheckAutoArranqueWindows.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckAutoArranqueWindows.Location = New System.Drawing.Point(13, 66)
        Me.CheckAutoArranqueWindows.Name = "CheckAutoArranqueWindows"
        Me.CheckAutoArranqueWindows.Size = New System.Drawing.Size(238, 20)
        Me.CheckAutoArranqueWindows.TabIndex = 14
        Me.CheckAutoArranqueWindows.Text = "Arrancar al iniciar Windows"
        Me.CheckAutoArranqueWindows.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.cmdTest)
        Me.Panel1.Controls.Add(Me.cmdOcultar)
        Me.Panel1.Controls.Add(Me.cmdSalir)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 456)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(617, 64)
        Me.Panel1.TabIndex = 21
        '
        'cmdTest
        '
        Me.cmdTest.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTest.BackColor = System.Drawing.Color.Transparent
        Me.cmdTest.ConHover = True
        Me.cmdTest.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdTest.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTest.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.cmdTest.Image = Nothing
        Me.cmdTest.Location = New System.Drawing.Point(32, 14)
        Me.cmdTest.Name = "cmdTest"
        Me.cmdTest.Size = New System.Drawing.Size(130, 45)
        Me.cmdTest.TabIndex = 21
        Me.cmdTest.Text = "Test"
        Me.cmdTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdTest.Visible = False
        '
        'cmdOcultar
        '
        Me.cmdOcultar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOcultar.BackColor = System.Drawing.Color.Transparent
        Me.cmdOcultar.ConHover = True
        Me.cmdOcultar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdOcultar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOcultar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ocultar
        Me.cmdOcultar.Image = Nothing
        Me.cmdOcultar.Location = New System.Drawing.Point(300, 12)
        Me.cmdOcultar.Name = "cmdOcultar"
        Me.cmdOcultar.Size = New System.Drawing.Size(130, 45)
        Me.cmdOcultar.TabIndex = 20
        Me.cmdOcultar.Text = "Ocultar"
        Me.cmdOcultar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSalir
        '
        Me.cmdSalir.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSalir.BackColor = System.Drawing.Color.Transparent
        Me.cmdSalir.ConHover = True
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.cmdSalir.Image = Nothing
        Me.cmdSalir.Location = New System.Drawing.Point(474, 12)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(130, 45)
        Me.cmdSalir.TabIndex = 19
        Me.cmdSalir.Text = "Salir"
        Me.cmdSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(171, 16)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Lista de tokens de acceso"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.LabelLogs)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.lblVersion)
        Me.Panel2.Controls.Add(Me.TituloPanelGeneral)
        Me.Panel2.Controls.Add(Me.CheckAutoArranqueWindows)
        Me.Panel2.Location = New System.Drawing.Point(26, 18)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(568, 96)
        Me.Panel2.TabIndex = 22
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 16)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "Versión"
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(235, 41)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(79, 20)
        Me.lblVersion.TabIndex = 75
        Me.lblVersion.Text = "xxx"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TituloPanelGeneral
        '
        Me.TituloPanelGeneral.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.TituloPanelGeneral.Dock = System.Windows.Forms.DockStyle.Top
        Me.TituloPanelGeneral.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TituloPanelGeneral.ForeColor = System.Drawing.Color.Black
        Me.TituloPanelGeneral.Location = New System.Drawing.Point(0, 0)
        Me.TituloPanelGeneral.Name = "TituloPanelGeneral"
        Me.TituloPanelGeneral.Size = New System.Drawing.Size(566, 30)
        Me.TituloPanelGeneral.TabIndex = 73
        Me.TituloPanelGeneral.Text = "Información y configuración general"
        Me.TituloPanelGeneral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.cmdEditar)
        Me.Panel3.Controls.Add(Me.lblPuerto)
        Me.Panel3.Controls.Add(Me.btnPuertoEscuchaIP)
        Me.Panel3.Controls.Add(Me.InfoPuertoEscucha)
        Me.Panel3.Controls.Add(Me.cmdNuevo)
        Me.Panel3.Controls.Add(Me.ListViewTokens)
        Me.Panel3.Controls.Add(Me.cmdBorrarToken)
        Me.Panel3.Location = New System.Drawing.Point(26, 129)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(568, 308)
        Me.Panel3.TabIndex = 23
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(566, 30)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "Configuración Agente Central"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLogs
        '
        Me.LabelLogs.AutoSize = True
        Me.LabelLogs.BackColor = System.Drawing.Color.Yellow
        Me.LabelLogs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLogs.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLogs.Location = New System.Drawing.Point(508, 70)
        Me.LabelLogs.Name = "LabelLogs"
        Me.LabelLogs.Size = New System.Drawing.Size(40, 18)
        Me.LabelLogs.TabIndex = 76
        Me.LabelLogs.Text = "Logs"
        Me.LabelLogs.Visible = False
        '
        'FormConsolaControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CaptionBarHeight = 45
        Me.CaptionFont = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(617, 520)
        Me.KeyPreview = True
        Me.Name = "FormConsolaControl"
        Me.ShowInTaskbar = False
        Me.Text = "AGENTE DE SINCRONIZACIÓN"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ErrorProviderBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InfoPuertoEscucha As Label
    Friend WithEvents lblPuerto As Label
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Private WithEvents ErrorProviderBase As ErrorProvider
    Friend WithEvents CheckAutoArranqueWindows As CheckBox
    Friend WithEvents ListViewTokens As ListView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents cmdTest As CapaRecursos.BotonNaranja
    Friend WithEvents cmdOcultar As CapaRecursos.BotonNaranja
    Friend WithEvents cmdSalir As CapaRecursos.BotonNaranja
    Friend WithEvents cmdEditar As CapaRecursos.BotonNaranja
    Friend WithEvents btnPuertoEscuchaIP As CapaRecursos.BotonNaranja
    Friend WithEvents cmdNuevo As CapaRecursos.BotonNaranja
    Friend WithEvents cmdBorrarToken As CapaRecursos.BotonNaranja
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TituloPanelGeneral As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lblVersion As Label
    Friend WithEvents LabelLogs As Label
End Class
