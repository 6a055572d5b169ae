<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PrintMenuParamsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CodMenuBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents DescMenuLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TitleBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FinalText1Box As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FinalText3Box As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FinalText2Box As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchMenuButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SearchMenuButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalText3Box = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FinalText2Box = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FinalText1Box = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TitleBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CodMenuBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.DescMenuLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.FinalText3Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalText2Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalText1Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitleBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodMenuBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 257)
        Me.PanelPie.Size = New System.Drawing.Size(616, 52)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(616, 309)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SearchMenuButton)
        Me.Panel1.Controls.Add(Me.FinalText3Box)
        Me.Panel1.Controls.Add(Me.FinalText2Box)
        Me.Panel1.Controls.Add(Me.FinalText1Box)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TitleBox)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.CodMenuBox)
        Me.Panel1.Controls.Add(Me.DescMenuLabel)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(604, 245)
        Me.Panel1.TabIndex = 23
        '
        'SearchMenuButton
        '
        Me.SearchMenuButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchMenuButton.CausesValidation = False
        Me.SearchMenuButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchMenuButton.Location = New System.Drawing.Point(287, 33)
        Me.SearchMenuButton.Name = "BuscarMenu"
        Me.SearchMenuButton.Size = New System.Drawing.Size(47, 22)
        Me.SearchMenuButton.TabIndex = 464
        Me.SearchMenuButton.TabStop = False
        Me.SearchMenuButton.Text = ". . ."
        Me.SearchMenuButton.UseVisualStyleBackColor = False
        '
        'FinalText3Box
        '
        Me.FinalText3Box.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalText3Box.Location = New System.Drawing.Point(204, 188)
        Me.FinalText3Box.MaxLength = 0
        Me.FinalText3Box.Name = "TextoFinal3"
        Me.FinalText3Box.Size = New System.Drawing.Size(368, 22)
        Me.FinalText3Box.TabIndex = 112
        '
        'FinalText2Box
        '
        Me.FinalText2Box.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalText2Box.Location = New System.Drawing.Point(204, 160)
        Me.FinalText2Box.MaxLength = 0
        Me.FinalText2Box.Name = "TextoFinal2"
        Me.FinalText2Box.Size = New System.Drawing.Size(368, 22)
        Me.FinalText2Box.TabIndex = 111
        '
        'FinalText1Box
        '
        Me.FinalText1Box.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalText1Box.Location = New System.Drawing.Point(204, 132)
        Me.FinalText1Box.MaxLength = 0
        Me.FinalText1Box.Name = "TextoFinal1"
        Me.FinalText1Box.Size = New System.Drawing.Size(368, 22)
        Me.FinalText1Box.TabIndex = 110
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(175, 23)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "Texto al Final de la Impresión"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TitleBox
        '
        Me.TitleBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleBox.Location = New System.Drawing.Point(204, 82)
        Me.TitleBox.MaxLength = 0
        Me.TitleBox.Name = "Titulo"
        Me.TitleBox.Size = New System.Drawing.Size(368, 22)
        Me.TitleBox.TabIndex = 108
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(175, 23)
        Me.Label3.TabIndex = 107
        Me.Label3.Text = "Título del Menú"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CodMenuBox
        '
        Me.CodMenuBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodMenuBox.Location = New System.Drawing.Point(204, 33)
        Me.CodMenuBox.MaxLength = 6
        Me.CodMenuBox.Name = "CodMenu"
        Me.CodMenuBox.Size = New System.Drawing.Size(79, 22)
        Me.CodMenuBox.TabIndex = 104
        '
        'DescMenuLabel
        '
        Me.DescMenuLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescMenuLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescMenuLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescMenuLabel.Location = New System.Drawing.Point(340, 33)
        Me.DescMenuLabel.Name = "DescMenu"
        Me.DescMenuLabel.Size = New System.Drawing.Size(232, 22)
        Me.DescMenuLabel.TabIndex = 102
        Me.DescMenuLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DescMenuLabel.Value = Nothing
        Me.DescMenuLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(23, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 23)
        Me.Label7.TabIndex = 101
        Me.Label7.Text = "Código Menú"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance7
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(11, 7)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance7
        Me.ExitButton.Size = New System.Drawing.Size(141, 34)
        Me.ExitButton.TabIndex = 99
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance8
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(462, 7)
        Me.PrintButton.Name = "Imprimir"
        Me.PrintButton.PressedAppearance = Appearance8
        Me.PrintButton.Size = New System.Drawing.Size(141, 34)
        Me.PrintButton.TabIndex = 98
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'PrintMenuParamsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(616, 309)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormParamImpresionMenu"
        Me.ShowInTaskbar = False
        Me.Text = "IMPRESIÓN MENÚ"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.FinalText3Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalText2Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalText1Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitleBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodMenuBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
