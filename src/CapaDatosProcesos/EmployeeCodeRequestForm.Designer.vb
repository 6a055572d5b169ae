Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmployeeCodeRequestForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.LeftPanel = New System.Windows.Forms.Panel()
        Me.SearchButton = New CapaUtil.TellaNoBotonClick()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 379)
        Me.PanelPie.Size = New System.Drawing.Size(336, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.SearchButton)
        Me.PanelPpal.Controls.Add(Me.MessageLabel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Controls.Add(Me.LeftPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(336, 448)
        Me.PanelPpal.Controls.SetChildIndex(Me.LeftPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MessageLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SearchButton, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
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
        Me.Calculator.Location = New System.Drawing.Point(56, 60)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(225, 257)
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
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(174, 15)
        Me.AcceptButton.Name = "Seleccionar"
        Me.AcceptButton.PressedAppearance = Appearance1
        Me.AcceptButton.Size = New System.Drawing.Size(144, 41)
        Me.AcceptButton.TabIndex = 1
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(16, 15)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.PressedAppearance = Appearance2
        Me.CancelButton.Size = New System.Drawing.Size(142, 41)
        Me.CancelButton.TabIndex = 2
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'MessageLabel
        '
        Me.MessageLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(22, 3)
        Me.MessageLabel.Name = "LabelMensaje"
        Me.MessageLabel.Size = New System.Drawing.Size(292, 54)
        Me.MessageLabel.TabIndex = 26
        Me.MessageLabel.Text = "CÓDIGO EMPLEADO A COPIAR"
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LeftPanel
        '
        Me.LeftPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LeftPanel.BackColor = System.Drawing.Color.White
        Me.LeftPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftPanel.Location = New System.Drawing.Point(4, 3)
        Me.LeftPanel.Name = "Panel1"
        Me.LeftPanel.Size = New System.Drawing.Size(0, 455)
        Me.LeftPanel.TabIndex = 27
        '
        'SearchButton
        '
        Me.SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchButton.CausesValidation = False
        Me.SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.Location = New System.Drawing.Point(113, 329)
        Me.SearchButton.Name = "Buscar"
        Me.SearchButton.Size = New System.Drawing.Size(111, 38)
        Me.SearchButton.TabIndex = 27
        Me.SearchButton.TabStop = False
        Me.SearchButton.Text = ". . . "
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'zFormPedirDatos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 448)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "zFormPedirDatos"
        Me.Text = "TÍTULO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents LeftPanel As System.Windows.Forms.Panel
    Friend WithEvents SearchButton As CapaUtil.TellaNoBotonClick
End Class
