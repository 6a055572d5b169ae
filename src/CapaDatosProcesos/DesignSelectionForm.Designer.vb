<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DesignSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.DesignPanel = New System.Windows.Forms.Panel
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.DriverTitleLabel = New System.Windows.Forms.Label
        Me.MatricialTitleLabel = New System.Windows.Forms.Label
        Me.MatricialList = New System.Windows.Forms.ListBox
        Me.DriverList = New System.Windows.Forms.ListBox
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.DesignPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 496)
        Me.PanelPie.Size = New System.Drawing.Size(623, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DesignPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(623, 565)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DesignPanel, 0)
        '
        'Panel1
        '
        Me.DesignPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DesignPanel.BackColor = System.Drawing.Color.White
        Me.DesignPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DesignPanel.Controls.Add(Me.TitleLabel)
        Me.DesignPanel.Controls.Add(Me.DriverTitleLabel)
        Me.DesignPanel.Controls.Add(Me.MatricialTitleLabel)
        Me.DesignPanel.Controls.Add(Me.MatricialList)
        Me.DesignPanel.Controls.Add(Me.DriverList)
        Me.DesignPanel.Location = New System.Drawing.Point(4, 3)
        Me.DesignPanel.Name = "Panel1"
        Me.DesignPanel.Size = New System.Drawing.Size(616, 490)
        Me.DesignPanel.TabIndex = 22
        '
        'Titulo
        '
        Me.TitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TitleLabel.Location = New System.Drawing.Point(7, 7)
        Me.TitleLabel.Name = "Titulo"
        Me.TitleLabel.Size = New System.Drawing.Size(600, 27)
        Me.TitleLabel.TabIndex = 24
        Me.TitleLabel.Text = "DISEÑOS DE TICKETS"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTituloDriver
        '
        Me.DriverTitleLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DriverTitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.DriverTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DriverTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverTitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DriverTitleLabel.Location = New System.Drawing.Point(312, 40)
        Me.DriverTitleLabel.Name = "LabelTituloDriver"
        Me.DriverTitleLabel.Size = New System.Drawing.Size(294, 26)
        Me.DriverTitleLabel.TabIndex = 3
        Me.DriverTitleLabel.Text = "Diseño Para Impresora Driver"
        Me.DriverTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTituloMatricial
        '
        Me.MatricialTitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.MatricialTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MatricialTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatricialTitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MatricialTitleLabel.Location = New System.Drawing.Point(8, 40)
        Me.MatricialTitleLabel.Name = "LabelTituloMatricial"
        Me.MatricialTitleLabel.Size = New System.Drawing.Size(294, 26)
        Me.MatricialTitleLabel.TabIndex = 2
        Me.MatricialTitleLabel.Text = "Diseño Para Impresora Lineal"
        Me.MatricialTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Matricial
        '
        Me.MatricialList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MatricialList.BackColor = System.Drawing.Color.White
        Me.MatricialList.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MatricialList.FormattingEnabled = True
        Me.MatricialList.ItemHeight = 19
        Me.MatricialList.Items.AddRange(New Object() {" "})
        Me.MatricialList.Location = New System.Drawing.Point(8, 70)
        Me.MatricialList.Name = "Matricial"
        Me.MatricialList.Size = New System.Drawing.Size(294, 365)
        Me.MatricialList.TabIndex = 1
        '
        'Driver
        '
        Me.DriverList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DriverList.BackColor = System.Drawing.Color.White
        Me.DriverList.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DriverList.FormattingEnabled = True
        Me.DriverList.ItemHeight = 19
        Me.DriverList.Location = New System.Drawing.Point(312, 70)
        Me.DriverList.Name = "Driver"
        Me.DriverList.Size = New System.Drawing.Size(294, 365)
        Me.DriverList.TabIndex = 0
        '
        'Funcion1
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(453, 15)
        Me.ExitButton.Name = "Funcion1"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(122, 37)
        Me.ExitButton.TabIndex = 23
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'FormSeleccionDisenyos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 565)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormSeleccionDisenyos"
        Me.ShowInTaskbar = False
        Me.Text = "DISEÑOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.DesignPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DesignPanel As System.Windows.Forms.Panel
    Friend WithEvents MatricialTitleLabel As System.Windows.Forms.Label
    Friend WithEvents MatricialList As System.Windows.Forms.ListBox
    Friend WithEvents DriverList As System.Windows.Forms.ListBox
    Friend WithEvents DriverTitleLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
End Class
