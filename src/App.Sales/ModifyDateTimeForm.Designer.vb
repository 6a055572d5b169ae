<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModifyDateTimeForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.DataPanel = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.MinutesSearchButton = New CapaUtil.TellaNoBotonClick
        Me.MinutesDisplay = New CapaUtil.TellaNoLabelFormat
        Me.Label2 = New System.Windows.Forms.Label
        Me.HourSearchButton = New CapaUtil.TellaNoBotonClick
        Me.HourDisplay = New CapaUtil.TellaNoLabelFormat
        Me.DateCaption = New System.Windows.Forms.Label
        Me.DateSearchButton = New CapaUtil.TellaNoBotonClick
        Me.Fecha = New CapaUtil.TellaNoLabelFormat
        Me.Calculator = New CapaUtil.zCalculadora
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.DataPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 326)
        Me.PanelPie.Size = New System.Drawing.Size(606, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DataPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(606, 395)
        Me.PanelPpal.Controls.SetChildIndex(Me.DataPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'DataPanel
        '
        Me.DataPanel.BackColor = System.Drawing.Color.White
        Me.DataPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataPanel.Controls.Add(Me.Label3)
        Me.DataPanel.Controls.Add(Me.MinutesSearchButton)
        Me.DataPanel.Controls.Add(Me.MinutesDisplay)
        Me.DataPanel.Controls.Add(Me.Label2)
        Me.DataPanel.Controls.Add(Me.HourSearchButton)
        Me.DataPanel.Controls.Add(Me.HourDisplay)
        Me.DataPanel.Controls.Add(Me.DateCaption)
        Me.DataPanel.Controls.Add(Me.DateSearchButton)
        Me.DataPanel.Controls.Add(Me.Fecha)
        Me.DataPanel.Controls.Add(Me.Calculator)
        Me.DataPanel.Location = New System.Drawing.Point(7, 12)
        Me.DataPanel.Name = "Panel1"
        Me.DataPanel.Size = New System.Drawing.Size(596, 303)
        Me.DataPanel.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(297, 170)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 25)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "MINUTOS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MinutesSearchButton
        '
        Me.MinutesSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.MinutesSearchButton.CausesValidation = False
        Me.MinutesSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinutesSearchButton.Location = New System.Drawing.Point(502, 170)
        Me.MinutesSearchButton.Name = "BuscarMinutos"
        Me.MinutesSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.MinutesSearchButton.TabIndex = 104
        Me.MinutesSearchButton.TabStop = False
        Me.MinutesSearchButton.Text = ". . ."
        Me.MinutesSearchButton.UseVisualStyleBackColor = False
        '
        'MinutesDisplay
        '
        Me.MinutesDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MinutesDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinutesDisplay.Location = New System.Drawing.Point(376, 170)
        Me.MinutesDisplay.Name = "Minutos"
        Me.MinutesDisplay.Size = New System.Drawing.Size(120, 23)
        Me.MinutesDisplay.TabIndex = 103
        Me.MinutesDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinutesDisplay.Value = Nothing
        Me.MinutesDisplay.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloHoraMinSec
        Me.MinutesDisplay.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(297, 117)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 25)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = "HORA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HourSearchButton
        '
        Me.HourSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.HourSearchButton.CausesValidation = False
        Me.HourSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HourSearchButton.Location = New System.Drawing.Point(502, 117)
        Me.HourSearchButton.Name = "BuscarHora"
        Me.HourSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.HourSearchButton.TabIndex = 98
        Me.HourSearchButton.TabStop = False
        Me.HourSearchButton.Text = ". . ."
        Me.HourSearchButton.UseVisualStyleBackColor = False
        '
        'HourDisplay
        '
        Me.HourDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HourDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HourDisplay.Location = New System.Drawing.Point(376, 117)
        Me.HourDisplay.Name = "Hora"
        Me.HourDisplay.Size = New System.Drawing.Size(120, 23)
        Me.HourDisplay.TabIndex = 97
        Me.HourDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HourDisplay.Value = Nothing
        Me.HourDisplay.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloHoraMinSec
        Me.HourDisplay.VerFechaLimite = New Date(CType(0, Long))
        '
        'DateCaption
        '
        Me.DateCaption.BackColor = System.Drawing.Color.Transparent
        Me.DateCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaption.Location = New System.Drawing.Point(297, 66)
        Me.DateCaption.Name = "Label1"
        Me.DateCaption.Size = New System.Drawing.Size(73, 25)
        Me.DateCaption.TabIndex = 96
        Me.DateCaption.Text = "FECHA"
        Me.DateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateSearchButton
        '
        Me.DateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.DateSearchButton.CausesValidation = False
        Me.DateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateSearchButton.Location = New System.Drawing.Point(502, 66)
        Me.DateSearchButton.Name = "BuscarFecha"
        Me.DateSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.DateSearchButton.TabIndex = 95
        Me.DateSearchButton.TabStop = False
        Me.DateSearchButton.Text = ". . ."
        Me.DateSearchButton.UseVisualStyleBackColor = False
        '
        'Fecha
        '
        Me.Fecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha.Location = New System.Drawing.Point(376, 66)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(120, 23)
        Me.Fecha.TabIndex = 1
        Me.Fecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Fecha.Value = Nothing
        Me.Fecha.VerFechaLimite = New Date(CType(0, Long))
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(8, 15)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "Calcul"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(234, 266)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance1
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.Check
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(110, 17)
        Me.AcceptButton.Name = "Aceptar"
        Me.AcceptButton.PressedAppearance = Appearance1
        Me.AcceptButton.Size = New System.Drawing.Size(116, 33)
        Me.AcceptButton.TabIndex = 101
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = Global.CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(379, 17)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(116, 33)
        Me.ExitButton.TabIndex = 100
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'FormModifFechaHora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 395)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormModifFechaHora"
        Me.ShowInTaskbar = False
        Me.Text = "MODIFICACIÓN DE FECHA Y HORA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.DataPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents Fecha As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HourSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HourDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateCaption As System.Windows.Forms.Label
    Friend WithEvents DateSearchButton As CapaUtil.TellaNoBotonClick
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MinutesSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MinutesDisplay As CapaUtil.TellaNoLabelFormat
End Class
