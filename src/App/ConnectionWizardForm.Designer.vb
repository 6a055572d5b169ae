<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConnectionWizardForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Private WithEvents tableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FinishButton As CapaRecursos.BotonNaranja
    Friend WithEvents NextButton As CapaRecursos.BotonNaranja
    Friend WithEvents PreviousButton As CapaRecursos.BotonNaranja
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents BreadcrumbPanel As System.Windows.Forms.FlowLayoutPanel

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.FinishButton = New CapaRecursos.BotonNaranja
        Me.NextButton = New CapaRecursos.BotonNaranja
        Me.PreviousButton = New CapaRecursos.BotonNaranja
        Me.ExitButton = New CapaRecursos.BotonNaranja
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.BreadcrumbPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.tableLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.tableLayoutPanel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 635)
        Me.PanelPie.Size = New System.Drawing.Size(988, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BreadcrumbPanel)
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BreadcrumbPanel, 0)
        '
        'tableLayoutPanel
        '
        Me.tableLayoutPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableLayoutPanel.ColumnCount = 4
        Me.tableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableLayoutPanel.Controls.Add(Me.FinishButton, 3, 1)
        Me.tableLayoutPanel.Controls.Add(Me.NextButton, 2, 1)
        Me.tableLayoutPanel.Controls.Add(Me.PreviousButton, 1, 1)
        Me.tableLayoutPanel.Controls.Add(Me.ExitButton, 0, 1)
        Me.tableLayoutPanel.Location = New System.Drawing.Point(6, 11)
        Me.tableLayoutPanel.Name = "tableLayoutPanel"
        Me.tableLayoutPanel.RowCount = 2
        Me.tableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.tableLayoutPanel.Size = New System.Drawing.Size(977, 50)
        Me.tableLayoutPanel.TabIndex = 1
        '
        'FinishButton
        '
        Me.FinishButton.BackColor = System.Drawing.Color.Transparent
        Me.FinishButton.ConHover = True
        Me.FinishButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FinishButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FinishButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinishButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.FinishButton.Image = Nothing
        Me.FinishButton.Location = New System.Drawing.Point(735, -1)
        Me.FinishButton.Name = "btnFin"
        Me.FinishButton.Size = New System.Drawing.Size(239, 48)
        Me.FinishButton.TabIndex = 8
        Me.FinishButton.Text = "Finalizar"
        Me.FinishButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NextButton
        '
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(491, -1)
        Me.NextButton.Name = "btnSiguiente"
        Me.NextButton.Size = New System.Drawing.Size(238, 48)
        Me.NextButton.TabIndex = 7
        Me.NextButton.Text = "Siguente"
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PreviousButton
        '
        Me.PreviousButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousButton.ConHover = True
        Me.PreviousButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviousButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.PreviousButton.Image = Nothing
        Me.PreviousButton.Location = New System.Drawing.Point(247, -1)
        Me.PreviousButton.Name = "btnAnterior"
        Me.PreviousButton.Size = New System.Drawing.Size(238, 48)
        Me.PreviousButton.TabIndex = 6
        Me.PreviousButton.Text = "Anterior"
        Me.PreviousButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(3, -1)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.Size = New System.Drawing.Size(238, 48)
        Me.ExitButton.TabIndex = 5
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContentPanel
        '
        Me.ContentPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.Location = New System.Drawing.Point(13, 67)
        Me.ContentPanel.Name = "PanelContenido"
        Me.ContentPanel.Size = New System.Drawing.Size(963, 553)
        Me.ContentPanel.TabIndex = 1
        '
        'BreadcrumbPanel
        '
        Me.BreadcrumbPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BreadcrumbPanel.BackColor = System.Drawing.Color.White
        Me.BreadcrumbPanel.Location = New System.Drawing.Point(13, 13)
        Me.BreadcrumbPanel.Name = "FlowLayoutPanelMigas"
        Me.BreadcrumbPanel.Size = New System.Drawing.Size(963, 48)
        Me.BreadcrumbPanel.TabIndex = 2
        '
        'ConnectionWizardForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(988, 704)
        Me.ControlBox = True
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "FormWizard"
        Me.Text = "FormWizardConexion"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.tableLayoutPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
