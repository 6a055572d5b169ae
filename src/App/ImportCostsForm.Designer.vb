<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportCostsForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

        'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
        'Se puede modificar usando el Diseñador de Windows Forms.  
        'No lo modifique con el editor de código.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ProcessingLabel = New System.Windows.Forms.Label()
        Me.ImportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.FilePathBox = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ZeroAmountsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ZeroAmountsButton)
        Me.PanelPie.Controls.Add(Me.ImportButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 178)
        Me.PanelPie.Size = New System.Drawing.Size(787, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ProcessingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(787, 247)
        Me.PanelPpal.Controls.SetChildIndex(Me.ProcessingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ProcessingLabel
        '
        Me.ProcessingLabel.BackColor = System.Drawing.Color.Black
        Me.ProcessingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProcessingLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessingLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProcessingLabel.Location = New System.Drawing.Point(7, 5)
        Me.ProcessingLabel.Name = "lblProcesando"
        Me.ProcessingLabel.Size = New System.Drawing.Size(773, 38)
        Me.ProcessingLabel.TabIndex = 71
        Me.ProcessingLabel.Text = "PROCESANDO..."
        Me.ProcessingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProcessingLabel.Visible = False
        '
        'ImportButton
        '
        Me.ImportButton.Appearance = Appearance1
        Me.ImportButton.BackColor = System.Drawing.Color.Transparent
        Me.ImportButton.ConHover = True
        Me.ImportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ImportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.ImportButton.Image = Nothing
        Me.ImportButton.Location = New System.Drawing.Point(622, 16)
        Me.ImportButton.Name = "btnImportar"
        Me.ImportButton.PressedAppearance = Appearance1
        Me.ImportButton.Size = New System.Drawing.Size(141, 35)
        Me.ImportButton.TabIndex = 9
        Me.ImportButton.Text = "Importar"
        Me.ImportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(21, 16)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(141, 35)
        Me.ExitButton.TabIndex = 6
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.BrowseButton)
        Me.Panel1.Controls.Add(Me.FilePathBox)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(7, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(772, 122)
        Me.Panel1.TabIndex = 72
        '
        'BrowseButton
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowseButton.CausesValidation = False
        Me.BrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(602, 41)
        Me.BrowseButton.Name = "BuscarRuta"
        Me.BrowseButton.Size = New System.Drawing.Size(45, 23)
        Me.BrowseButton.TabIndex = 103
        Me.BrowseButton.TabStop = False
        Me.BrowseButton.Text = ". . ."
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'FilePathBox
        '
        Me.FilePathBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FilePathBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilePathBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilePathBox.Location = New System.Drawing.Point(195, 41)
        Me.FilePathBox.Name = "RutaFichero"
        Me.FilePathBox.Size = New System.Drawing.Size(401, 23)
        Me.FilePathBox.TabIndex = 102
        Me.FilePathBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FilePathBox.Value = Nothing
        Me.FilePathBox.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(107, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 23)
        Me.Label5.TabIndex = 101
        Me.Label5.Text = "Ruta Fichero"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZeroAmountsButton
        '
        Me.ZeroAmountsButton.Appearance = Appearance3
        Me.ZeroAmountsButton.BackColor = System.Drawing.Color.Transparent
        Me.ZeroAmountsButton.ConHover = True
        Me.ZeroAmountsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZeroAmountsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeroAmountsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.ZeroAmountsButton.Image = Nothing
        Me.ZeroAmountsButton.Location = New System.Drawing.Point(251, 16)
        Me.ZeroAmountsButton.Name = "ImportesACero"
        Me.ZeroAmountsButton.PressedAppearance = Appearance3
        Me.ZeroAmountsButton.Size = New System.Drawing.Size(280, 35)
        Me.ZeroAmountsButton.TabIndex = 10
        Me.ZeroAmountsButton.Text = "Actualizar importes a Cero"
        Me.ZeroAmountsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZeroAmountsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'ImportCostsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 247)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormImportarPreusCost"
        Me.Text = "IMPORTACIÓN DE DATOS DE GALNETOR"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProcessingLabel As System.Windows.Forms.Label
    Friend WithEvents ImportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FilePathBox As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ZeroAmountsButton As CapaUtil.TellaNoBotonSinFoco
End Class
