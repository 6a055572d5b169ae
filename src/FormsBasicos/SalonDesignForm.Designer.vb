<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalonDesignForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim AppearanceO As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.NumberEdit = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ShowSalonsButton = New CapaUtil.TellaNoBotonClick()
        Me.InsertFromCalculatorButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SaveButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 361)
        Me.PanelPie.Size = New System.Drawing.Size(401, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(401, 430)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'NumberEdit
        '
        AppearanceO.FontData.BoldAsString = "True"
        AppearanceO.FontData.Name = "Arial"
        AppearanceO.FontData.SizeInPoints = 9.0!
        Me.NumberEdit.Appearance = AppearanceO
        Me.NumberEdit.AutoSize = False
        Me.NumberEdit.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Integer
        Me.NumberEdit.InputMask = "nnn"
        Me.NumberEdit.Location = New System.Drawing.Point(130, 23)
        Me.NumberEdit.Name = "UltraMaskedEdit1"
        Me.NumberEdit.Size = New System.Drawing.Size(52, 27)
        Me.NumberEdit.TabIndex = 5
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = CType(3, Short)
        Me.Calculator.BordeInternoTeclas = CType(2, Short)
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(84, 20)
        Me.Calculator.MargenDer = CType(3, Short)
        Me.Calculator.MargenInf = CType(4, Short)
        Me.Calculator.MargenIzq = CType(3, Short)
        Me.Calculator.MargenSup = CType(3, Short)
        Me.Calculator.Name = "ZCalculadora1"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(213, 234)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = CType(2, Short)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ShowSalonsButton)
        Me.GroupBox1.Controls.Add(Me.InsertFromCalculatorButton)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.NumberEdit)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 272)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(375, 68)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        '
        'ShowSalonsButton
        '
        Me.ShowSalonsButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowSalonsButton.CausesValidation = False
        Me.ShowSalonsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowSalonsButton.Location = New System.Drawing.Point(251, 23)
        Me.ShowSalonsButton.Name = "ZBotonMostrarSalones"
        Me.ShowSalonsButton.Size = New System.Drawing.Size(110, 27)
        Me.ShowSalonsButton.TabIndex = 463
        Me.ShowSalonsButton.TabStop = False
        Me.ShowSalonsButton.Text = "Salón Existente"
        Me.ShowSalonsButton.UseVisualStyleBackColor = False
        '
        'InsertFromCalculatorButton
        '
        Me.InsertFromCalculatorButton.BackColor = System.Drawing.Color.Transparent
        Me.InsertFromCalculatorButton.CausesValidation = False
        Me.InsertFromCalculatorButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertFromCalculatorButton.Location = New System.Drawing.Point(188, 25)
        Me.InsertFromCalculatorButton.Name = "ZBotonInsertarDesdeCalculadora"
        Me.InsertFromCalculatorButton.Size = New System.Drawing.Size(47, 22)
        Me.InsertFromCalculatorButton.TabIndex = 462
        Me.InsertFromCalculatorButton.TabStop = False
        Me.InsertFromCalculatorButton.Text = ". . ."
        Me.InsertFromCalculatorButton.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Número de Salón"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Calculator)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(375, 271)
        Me.GroupBox2.TabIndex = 66
        Me.GroupBox2.TabStop = False
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(18, 13)
        Me.CancelButton.Name = "ZBotonCancelar"
        Me.CancelButton.PressedAppearance = Appearance2
        Me.CancelButton.Size = New System.Drawing.Size(118, 41)
        Me.CancelButton.TabIndex = 87
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance4
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SaveButton.Image = Nothing
        Me.SaveButton.Location = New System.Drawing.Point(263, 13)
        Me.SaveButton.Name = "ZBotonAceptar"
        Me.SaveButton.PressedAppearance = Appearance4
        Me.SaveButton.Size = New System.Drawing.Size(118, 41)
        Me.SaveButton.TabIndex = 88
        Me.SaveButton.Text = "Guardar"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(389, 348)
        Me.Panel1.TabIndex = 67
        '
        'FormDisenyoSalonGuardarCargar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(401, 430)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(403, 443)
        Me.Name = "FormDisenyoSalonGuardarCargar"
        Me.ShowInTaskbar = False
        Me.Text = "Guardar Diseño"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NumberEdit As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ShowSalonsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InsertFromCalculatorButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
