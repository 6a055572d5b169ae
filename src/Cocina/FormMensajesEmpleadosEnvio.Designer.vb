Imports CapaUtil
Imports CapaRecursos
Imports CapaDatosCocina

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMensajesEmpleadosEnvio
    Inherits CapaUtil.FormBaseVisual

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
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelCancelar = New System.Windows.Forms.Panel()
        Me.BtnEnviarUnico = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnCancelar = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelTeclado = New System.Windows.Forms.Panel()
        Me.Teclado = New CapaUtil.zTecladoTactil()
        Me.TxtMensaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.PanelDestinatarios = New System.Windows.Forms.Panel()
        Me.BtnDestinatarioTodos = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnDestinatario9 = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnDestinatario8 = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnDestinatario7 = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnDestinatario6 = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnDestinatario5 = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnDestinatario4 = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnDestinatario3 = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnDestinatario2 = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnDestinatario1 = New CapaUtil.TellaNoBotonSinFoco()
        Me.VerConexionesTellaNoBotonSinFoco = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.PanelCancelar.SuspendLayout()
        Me.PanelTeclado.SuspendLayout()
        CType(Me.TxtMensaje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDestinatarios.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelDestinatarios)
        Me.PanelPpal.Controls.Add(Me.PanelTeclado)
        Me.PanelPpal.Controls.Add(Me.PanelCancelar)
        Me.PanelPpal.Size = New System.Drawing.Size(897, 458)
        '
        'PanelCancelar
        '
        Me.PanelCancelar.BackColor = System.Drawing.Color.White
        Me.PanelCancelar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCancelar.Controls.Add(Me.VerConexionesTellaNoBotonSinFoco)
        Me.PanelCancelar.Controls.Add(Me.BtnEnviarUnico)
        Me.PanelCancelar.Controls.Add(Me.BtnCancelar)
        Me.PanelCancelar.Location = New System.Drawing.Point(12, 298)
        Me.PanelCancelar.Name = "PanelCancelar"
        Me.PanelCancelar.Size = New System.Drawing.Size(680, 75)
        Me.PanelCancelar.TabIndex = 36
        '
        'BtnEnviarUnico
        '
        Me.BtnEnviarUnico.Appearance = Appearance1
        Me.BtnEnviarUnico.BackColor = System.Drawing.Color.Transparent
        Me.BtnEnviarUnico.ConHover = True
        Me.BtnEnviarUnico.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnEnviarUnico.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.BtnEnviarUnico.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnviarUnico.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.BtnEnviarUnico.Image = Nothing
        Me.BtnEnviarUnico.Location = New System.Drawing.Point(474, 6)
        Me.BtnEnviarUnico.Name = "BtnEnviarUnico"
        Me.BtnEnviarUnico.PressedAppearance = Appearance1
        Me.BtnEnviarUnico.Size = New System.Drawing.Size(140, 56)
        Me.BtnEnviarUnico.TabIndex = 52
        Me.BtnEnviarUnico.Text = "Enviar a Destinatario"
        Me.BtnEnviarUnico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnEnviarUnico.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Appearance = Appearance2
        Me.BtnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.BtnCancelar.ConHover = True
        Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnCancelar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.BtnCancelar.Image = Nothing
        Me.BtnCancelar.Location = New System.Drawing.Point(262, 6)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.PressedAppearance = Appearance2
        Me.BtnCancelar.Size = New System.Drawing.Size(140, 56)
        Me.BtnCancelar.TabIndex = 51
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnCancelar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'PanelTeclado
        '
        Me.PanelTeclado.BackColor = System.Drawing.Color.White
        Me.PanelTeclado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTeclado.Controls.Add(Me.Teclado)
        Me.PanelTeclado.Controls.Add(Me.TxtMensaje)
        Me.PanelTeclado.Location = New System.Drawing.Point(12, 9)
        Me.PanelTeclado.Name = "PanelTeclado"
        Me.PanelTeclado.Size = New System.Drawing.Size(680, 281)
        Me.PanelTeclado.TabIndex = 37
        '
        'Teclado
        '
        Me.Teclado.BackColor = System.Drawing.SystemColors.Control
        Me.Teclado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Teclado.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Teclado.Location = New System.Drawing.Point(6, 34)
        Me.Teclado.Name = "Teclado"
        Me.Teclado.Size = New System.Drawing.Size(666, 240)
        Me.Teclado.TabIndex = 36
        Me.Teclado.zColorFondoTitulo = System.Drawing.Color.White
        Me.Teclado.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.Teclado.zControlTexto = Me.TxtMensaje
        Me.Teclado.zCursores = True
        Me.Teclado.zEntradaTexto = False
        Me.Teclado.zEnviarPulsacionToParentOwner = False
        Me.Teclado.zPosicionFija = False
        Me.Teclado.zTitulo = "Descripción Teclado"
        Me.Teclado.zVisualizarTitulo = False
        '
        'TxtMensaje
        '
        Appearance3.BackColor = System.Drawing.Color.Black
        Appearance3.ForeColor = System.Drawing.Color.White
        Me.TxtMensaje.Appearance = Appearance3
        Me.TxtMensaje.AutoSize = False
        Me.TxtMensaje.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
        Me.TxtMensaje.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMensaje.Location = New System.Drawing.Point(6, 5)
        Me.TxtMensaje.Name = "TxtMensaje"
        Me.TxtMensaje.Size = New System.Drawing.Size(666, 25)
        Me.TxtMensaje.SupportThemes = False
        Me.TxtMensaje.TabIndex = 4
        Me.TxtMensaje.Text = "Bla bla bla bla..."
        '
        'PanelDestinatarios
        '
        Me.PanelDestinatarios.BackColor = System.Drawing.Color.White
        Me.PanelDestinatarios.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDestinatarios.Controls.Add(Me.BtnDestinatarioTodos)
        Me.PanelDestinatarios.Controls.Add(Me.BtnDestinatario9)
        Me.PanelDestinatarios.Controls.Add(Me.BtnDestinatario8)
        Me.PanelDestinatarios.Controls.Add(Me.BtnDestinatario7)
        Me.PanelDestinatarios.Controls.Add(Me.BtnDestinatario6)
        Me.PanelDestinatarios.Controls.Add(Me.BtnDestinatario5)
        Me.PanelDestinatarios.Controls.Add(Me.BtnDestinatario4)
        Me.PanelDestinatarios.Controls.Add(Me.BtnDestinatario3)
        Me.PanelDestinatarios.Controls.Add(Me.BtnDestinatario2)
        Me.PanelDestinatarios.Controls.Add(Me.Label2)
        Me.PanelDestinatarios.Controls.Add(Me.BtnDestinatario1)
        Me.PanelDestinatarios.Location = New System.Drawing.Point(702, 9)
        Me.PanelDestinatarios.Name = "PanelDestinatarios"
        Me.PanelDestinatarios.Size = New System.Drawing.Size(183, 439)
        Me.PanelDestinatarios.TabIndex = 38
        '
        'BtnDestinatarioTodos
        '
        Me.BtnDestinatarioTodos.Appearance = Appearance4
        Me.BtnDestinatarioTodos.BackColor = System.Drawing.Color.Transparent
        Me.BtnDestinatarioTodos.ConHover = True
        Me.BtnDestinatarioTodos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDestinatarioTodos.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.BtnDestinatarioTodos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDestinatarioTodos.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.BtnDestinatarioTodos.Image = Nothing
        Me.BtnDestinatarioTodos.Location = New System.Drawing.Point(5, 396)
        Me.BtnDestinatarioTodos.Name = "BtnDestinatarioTodos"
        Me.BtnDestinatarioTodos.PressedAppearance = Appearance4
        Me.BtnDestinatarioTodos.Size = New System.Drawing.Size(171, 35)
        Me.BtnDestinatarioTodos.TabIndex = 61
        Me.BtnDestinatarioTodos.Text = "Todos"
        Me.BtnDestinatarioTodos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDestinatarioTodos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'BtnDestinatario9
        '
        Me.BtnDestinatario9.Appearance = Appearance5
        Me.BtnDestinatario9.BackColor = System.Drawing.Color.Transparent
        Me.BtnDestinatario9.ConHover = True
        Me.BtnDestinatario9.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDestinatario9.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.BtnDestinatario9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDestinatario9.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.BtnDestinatario9.Image = Nothing
        Me.BtnDestinatario9.Location = New System.Drawing.Point(5, 346)
        Me.BtnDestinatario9.Name = "BtnDestinatario9"
        Me.BtnDestinatario9.PressedAppearance = Appearance5
        Me.BtnDestinatario9.Size = New System.Drawing.Size(171, 35)
        Me.BtnDestinatario9.TabIndex = 60
        Me.BtnDestinatario9.Text = "Destinatario 9"
        Me.BtnDestinatario9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDestinatario9.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'BtnDestinatario8
        '
        Me.BtnDestinatario8.Appearance = Appearance6
        Me.BtnDestinatario8.BackColor = System.Drawing.Color.Transparent
        Me.BtnDestinatario8.ConHover = True
        Me.BtnDestinatario8.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDestinatario8.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.BtnDestinatario8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDestinatario8.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.BtnDestinatario8.Image = Nothing
        Me.BtnDestinatario8.Location = New System.Drawing.Point(5, 306)
        Me.BtnDestinatario8.Name = "BtnDestinatario8"
        Me.BtnDestinatario8.PressedAppearance = Appearance6
        Me.BtnDestinatario8.Size = New System.Drawing.Size(171, 35)
        Me.BtnDestinatario8.TabIndex = 59
        Me.BtnDestinatario8.Text = "Destinatario 8"
        Me.BtnDestinatario8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDestinatario8.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'BtnDestinatario7
        '
        Me.BtnDestinatario7.Appearance = Appearance7
        Me.BtnDestinatario7.BackColor = System.Drawing.Color.Transparent
        Me.BtnDestinatario7.ConHover = True
        Me.BtnDestinatario7.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDestinatario7.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.BtnDestinatario7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDestinatario7.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.BtnDestinatario7.Image = Nothing
        Me.BtnDestinatario7.Location = New System.Drawing.Point(5, 266)
        Me.BtnDestinatario7.Name = "BtnDestinatario7"
        Me.BtnDestinatario7.PressedAppearance = Appearance7
        Me.BtnDestinatario7.Size = New System.Drawing.Size(171, 35)
        Me.BtnDestinatario7.TabIndex = 58
        Me.BtnDestinatario7.Text = "Destinatario 7"
        Me.BtnDestinatario7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDestinatario7.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'BtnDestinatario6
        '
        Me.BtnDestinatario6.Appearance = Appearance8
        Me.BtnDestinatario6.BackColor = System.Drawing.Color.Transparent
        Me.BtnDestinatario6.ConHover = True
        Me.BtnDestinatario6.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDestinatario6.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.BtnDestinatario6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDestinatario6.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.BtnDestinatario6.Image = Nothing
        Me.BtnDestinatario6.Location = New System.Drawing.Point(5, 226)
        Me.BtnDestinatario6.Name = "BtnDestinatario6"
        Me.BtnDestinatario6.PressedAppearance = Appearance8
        Me.BtnDestinatario6.Size = New System.Drawing.Size(171, 35)
        Me.BtnDestinatario6.TabIndex = 57
        Me.BtnDestinatario6.Text = "Destinatario 6"
        Me.BtnDestinatario6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDestinatario6.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'BtnDestinatario5
        '
        Me.BtnDestinatario5.Appearance = Appearance9
        Me.BtnDestinatario5.BackColor = System.Drawing.Color.Transparent
        Me.BtnDestinatario5.ConHover = True
        Me.BtnDestinatario5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDestinatario5.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.BtnDestinatario5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDestinatario5.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.BtnDestinatario5.Image = Nothing
        Me.BtnDestinatario5.Location = New System.Drawing.Point(5, 186)
        Me.BtnDestinatario5.Name = "BtnDestinatario5"
        Me.BtnDestinatario5.PressedAppearance = Appearance9
        Me.BtnDestinatario5.Size = New System.Drawing.Size(171, 35)
        Me.BtnDestinatario5.TabIndex = 56
        Me.BtnDestinatario5.Text = "Destinatario 5"
        Me.BtnDestinatario5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDestinatario5.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'BtnDestinatario4
        '
        Me.BtnDestinatario4.Appearance = Appearance10
        Me.BtnDestinatario4.BackColor = System.Drawing.Color.Transparent
        Me.BtnDestinatario4.ConHover = True
        Me.BtnDestinatario4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDestinatario4.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.BtnDestinatario4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDestinatario4.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.BtnDestinatario4.Image = Nothing
        Me.BtnDestinatario4.Location = New System.Drawing.Point(5, 146)
        Me.BtnDestinatario4.Name = "BtnDestinatario4"
        Me.BtnDestinatario4.PressedAppearance = Appearance10
        Me.BtnDestinatario4.Size = New System.Drawing.Size(171, 35)
        Me.BtnDestinatario4.TabIndex = 55
        Me.BtnDestinatario4.Text = "Destinatario 4"
        Me.BtnDestinatario4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDestinatario4.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'BtnDestinatario3
        '
        Me.BtnDestinatario3.Appearance = Appearance11
        Me.BtnDestinatario3.BackColor = System.Drawing.Color.Transparent
        Me.BtnDestinatario3.ConHover = True
        Me.BtnDestinatario3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDestinatario3.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.BtnDestinatario3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDestinatario3.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.BtnDestinatario3.Image = Nothing
        Me.BtnDestinatario3.Location = New System.Drawing.Point(5, 106)
        Me.BtnDestinatario3.Name = "BtnDestinatario3"
        Me.BtnDestinatario3.PressedAppearance = Appearance11
        Me.BtnDestinatario3.Size = New System.Drawing.Size(171, 35)
        Me.BtnDestinatario3.TabIndex = 54
        Me.BtnDestinatario3.Text = "Destinatario 3"
        Me.BtnDestinatario3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDestinatario3.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'BtnDestinatario2
        '
        Me.BtnDestinatario2.Appearance = Appearance12
        Me.BtnDestinatario2.BackColor = System.Drawing.Color.Transparent
        Me.BtnDestinatario2.ConHover = True
        Me.BtnDestinatario2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDestinatario2.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.BtnDestinatario2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDestinatario2.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.BtnDestinatario2.Image = Nothing
        Me.BtnDestinatario2.Location = New System.Drawing.Point(5, 65)
        Me.BtnDestinatario2.Name = "BtnDestinatario2"
        Me.BtnDestinatario2.PressedAppearance = Appearance12
        Me.BtnDestinatario2.Size = New System.Drawing.Size(171, 35)
        Me.BtnDestinatario2.TabIndex = 53
        Me.BtnDestinatario2.Text = "Destinatario 2"
        Me.BtnDestinatario2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDestinatario2.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 16)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Enviar a"
        '
        'BtnDestinatario1
        '
        Me.BtnDestinatario1.Appearance = Appearance13
        Me.BtnDestinatario1.BackColor = System.Drawing.Color.Transparent
        Me.BtnDestinatario1.ConHover = True
        Me.BtnDestinatario1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnDestinatario1.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.BtnDestinatario1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDestinatario1.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.BtnDestinatario1.Image = Nothing
        Me.BtnDestinatario1.Location = New System.Drawing.Point(5, 25)
        Me.BtnDestinatario1.Name = "BtnDestinatario1"
        Me.BtnDestinatario1.PressedAppearance = Appearance13
        Me.BtnDestinatario1.Size = New System.Drawing.Size(171, 35)
        Me.BtnDestinatario1.TabIndex = 51
        Me.BtnDestinatario1.Text = "Destinatario 1"
        Me.BtnDestinatario1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnDestinatario1.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'VerConexionesTellaNoBotonSinFoco
        '
        Me.VerConexionesTellaNoBotonSinFoco.Appearance = Appearance14
        Me.VerConexionesTellaNoBotonSinFoco.BackColor = System.Drawing.Color.Transparent
        Me.VerConexionesTellaNoBotonSinFoco.ConHover = True
        Me.VerConexionesTellaNoBotonSinFoco.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VerConexionesTellaNoBotonSinFoco.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.VerConexionesTellaNoBotonSinFoco.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerConexionesTellaNoBotonSinFoco.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.VerConexionesTellaNoBotonSinFoco.Image = Nothing
        Me.VerConexionesTellaNoBotonSinFoco.Location = New System.Drawing.Point(65, 6)
        Me.VerConexionesTellaNoBotonSinFoco.Name = "VerConexionesTellaNoBotonSinFoco"
        Me.VerConexionesTellaNoBotonSinFoco.PressedAppearance = Appearance14
        Me.VerConexionesTellaNoBotonSinFoco.Size = New System.Drawing.Size(140, 56)
        Me.VerConexionesTellaNoBotonSinFoco.TabIndex = 53
        Me.VerConexionesTellaNoBotonSinFoco.Text = "Terminales conectados"
        Me.VerConexionesTellaNoBotonSinFoco.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VerConexionesTellaNoBotonSinFoco.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Empleado
        '
        'FormMensajesEmpleadosEnvio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(897, 458)
        Me.KeyPreview = True
        Me.Name = "FormMensajesEmpleadosEnvio"
        Me.ShowInTaskbar = False
        Me.Text = "ENVÍO DE MENSAJES"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelCancelar.ResumeLayout(False)
        Me.PanelTeclado.ResumeLayout(False)
        CType(Me.TxtMensaje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDestinatarios.ResumeLayout(False)
        Me.PanelDestinatarios.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelCancelar As System.Windows.Forms.Panel
    Friend WithEvents BtnCancelar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PanelTeclado As System.Windows.Forms.Panel
    Friend WithEvents TxtMensaje As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Teclado As CapaUtil.zTecladoTactil
    Friend WithEvents PanelDestinatarios As System.Windows.Forms.Panel
    Friend WithEvents BtnDestinatarioTodos As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnDestinatario9 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnDestinatario8 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnDestinatario7 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnDestinatario6 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnDestinatario5 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnDestinatario4 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnDestinatario3 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnDestinatario2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnDestinatario1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnEnviarUnico As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VerConexionesTellaNoBotonSinFoco As CapaUtil.TellaNoBotonSinFoco
End Class
