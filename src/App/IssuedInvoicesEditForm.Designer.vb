<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IssuedInvoicesEditForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim PresentadorNombreLabel As System.Windows.Forms.Label
        Dim PresentadorNIFLabel As System.Windows.Forms.Label
        Dim RegimenPorDefectoLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NIF = New CapaUtil.TellaNoEditorTexto()
        Me.Nombre = New CapaUtil.TellaNoEditorTexto()
        Me.RegimenCombo = New CapaUtil.TellaNoEditorCombo()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.ServiceProvisionCheck = New CapaUtil.TellaNoEditorCheck()
        Me.DocumentTypeCombo = New CapaUtil.TellaNoEditorCombo()
        Me.CountryCombo = New CapaUtil.TellaNoEditorCombo()
        PresentadorNombreLabel = New System.Windows.Forms.Label()
        PresentadorNIFLabel = New System.Windows.Forms.Label()
        RegimenPorDefectoLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.NIF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegimenCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.DocumentTypeCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 219)
        Me.PanelPie.Size = New System.Drawing.Size(598, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(598, 288)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'PresentadorNombreLabel
        '
        PresentadorNombreLabel.AutoSize = True
        PresentadorNombreLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PresentadorNombreLabel.Location = New System.Drawing.Point(18, 54)
        PresentadorNombreLabel.Name = "PresentadorNombreLabel"
        PresentadorNombreLabel.Size = New System.Drawing.Size(52, 15)
        PresentadorNombreLabel.TabIndex = 60
        PresentadorNombreLabel.Text = "Nombre"
        '
        'PresentadorNIFLabel
        '
        PresentadorNIFLabel.AutoSize = True
        PresentadorNIFLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PresentadorNIFLabel.Location = New System.Drawing.Point(18, 23)
        PresentadorNIFLabel.Name = "PresentadorNIFLabel"
        PresentadorNIFLabel.Size = New System.Drawing.Size(24, 15)
        PresentadorNIFLabel.TabIndex = 58
        PresentadorNIFLabel.Text = "NIF"
        '
        'RegimenPorDefectoLabel
        '
        RegimenPorDefectoLabel.AutoSize = True
        RegimenPorDefectoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RegimenPorDefectoLabel.Location = New System.Drawing.Point(18, 147)
        RegimenPorDefectoLabel.Name = "RegimenPorDefectoLabel"
        RegimenPorDefectoLabel.Size = New System.Drawing.Size(57, 15)
        RegimenPorDefectoLabel.TabIndex = 62
        RegimenPorDefectoLabel.Text = "Régimen"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(18, 85)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(112, 15)
        Label1.TabIndex = 64
        Label1.Text = "País de residencia"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(18, 116)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(115, 15)
        Label2.TabIndex = 66
        Label2.Text = "Tipo de documento"
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance5
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.CausesValidation = False
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(389, 14)
        Me.AcceptButton.Name = "cmdAceptar"
        Me.AcceptButton.PressedAppearance = Appearance5
        Me.AcceptButton.Size = New System.Drawing.Size(183, 39)
        Me.AcceptButton.TabIndex = 18
        Me.AcceptButton.TabStop = False
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance3
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.CausesValidation = False
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(24, 14)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance3
        Me.CancelButton.Size = New System.Drawing.Size(183, 39)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.TabStop = False
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'NIF
        '
        Me.NIF.Location = New System.Drawing.Point(171, 17)
        Me.NIF.Name = "NIF"
        Me.NIF.Size = New System.Drawing.Size(194, 27)
        Me.NIF.TabIndex = 59
        '
        'Nombre
        '
        Me.Nombre.Location = New System.Drawing.Point(171, 48)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(370, 27)
        Me.Nombre.TabIndex = 61
        '
        'RegimenCombo
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.RegimenCombo.Appearance = Appearance1
        Me.RegimenCombo.BackColor = System.Drawing.Color.White
        Me.RegimenCombo.Location = New System.Drawing.Point(171, 141)
        Me.RegimenCombo.Name = "Regimen"
        Me.RegimenCombo.Size = New System.Drawing.Size(370, 27)
        Me.RegimenCombo.TabIndex = 63
        '
        'MainPanel
        '
        Me.MainPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.Controls.Add(Me.ServiceProvisionCheck)
        Me.MainPanel.Controls.Add(Label2)
        Me.MainPanel.Controls.Add(Me.DocumentTypeCombo)
        Me.MainPanel.Controls.Add(Label1)
        Me.MainPanel.Controls.Add(Me.CountryCombo)
        Me.MainPanel.Controls.Add(PresentadorNIFLabel)
        Me.MainPanel.Controls.Add(RegimenPorDefectoLabel)
        Me.MainPanel.Controls.Add(Me.Nombre)
        Me.MainPanel.Controls.Add(Me.RegimenCombo)
        Me.MainPanel.Controls.Add(Me.NIF)
        Me.MainPanel.Controls.Add(PresentadorNombreLabel)
        Me.MainPanel.Location = New System.Drawing.Point(7, 7)
        Me.MainPanel.Name = "Panel"
        Me.MainPanel.Size = New System.Drawing.Size(585, 205)
        Me.MainPanel.TabIndex = 64
        '
        'ServiceProvisionCheck
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.ServiceProvisionCheck.Appearance = Appearance2
        Me.ServiceProvisionCheck.BackColor = System.Drawing.Color.Transparent
        Me.ServiceProvisionCheck.BitAsociado = 0
        Me.ServiceProvisionCheck.BloquearEdicion = False
        Me.ServiceProvisionCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ServiceProvisionCheck.Location = New System.Drawing.Point(18, 173)
        Me.ServiceProvisionCheck.Name = "PrestacionServicio"
        Me.ServiceProvisionCheck.Size = New System.Drawing.Size(166, 20)
        Me.ServiceProvisionCheck.TabIndex = 68
        Me.ServiceProvisionCheck.Text = "Prestación de servicio"
        '
        'DocumentTypeCombo
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.DocumentTypeCombo.Appearance = Appearance4
        Me.DocumentTypeCombo.BackColor = System.Drawing.Color.White
        Me.DocumentTypeCombo.Location = New System.Drawing.Point(171, 110)
        Me.DocumentTypeCombo.Name = "TipoDocumento_Cliente"
        Me.DocumentTypeCombo.Size = New System.Drawing.Size(370, 27)
        Me.DocumentTypeCombo.TabIndex = 67
        '
        'CountryCombo
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.CountryCombo.Appearance = Appearance6
        Me.CountryCombo.BackColor = System.Drawing.Color.White
        Me.CountryCombo.Location = New System.Drawing.Point(171, 79)
        Me.CountryCombo.Name = "CodigoPaisResidencia_Cliente"
        Me.CountryCombo.Size = New System.Drawing.Size(370, 27)
        Me.CountryCombo.TabIndex = 65
        '
        'FormSII_FacturasEmitidasEditar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 288)
        Me.Name = "FormSII_FacturasEmitidasEditar"
        Me.Text = "SII - CONTROL DE FACTURAS EMITIDAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.NIF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegimenCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.DocumentTypeCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NIF As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RegimenCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents DocumentTypeCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents CountryCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents ServiceProvisionCheck As CapaUtil.TellaNoEditorCheck
End Class
