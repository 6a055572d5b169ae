<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CommentHeaderForm

    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.KeyboardControl = New CapaUtil.zTecladoTactil()
        Me.CommentPanel = New System.Windows.Forms.Panel()
        Me.Comment3Box = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Comment2Box = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Comment1Box = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoteLabel1 = New System.Windows.Forms.Label()
        Me.NoteLabel2 = New System.Windows.Forms.Label()
        Me.NoteLabel3 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.CommentPanel.SuspendLayout()
        CType(Me.Comment3Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comment2Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comment1Box, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 416)
        Me.PanelPie.Size = New System.Drawing.Size(678, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CommentPanel)
        Me.PanelPpal.Controls.Add(Me.KeyboardControl)
        Me.PanelPpal.Size = New System.Drawing.Size(678, 485)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CommentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'KeyboardControl
        '
        Me.KeyboardControl.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardControl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardControl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardControl.Location = New System.Drawing.Point(6, 175)
        Me.KeyboardControl.Name = "Teclado"
        Me.KeyboardControl.Size = New System.Drawing.Size(666, 240)
        Me.KeyboardControl.TabIndex = 21
        Me.KeyboardControl.zColorFondoTitulo = System.Drawing.Color.White
        Me.KeyboardControl.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.KeyboardControl.zControlTexto = Nothing
        Me.KeyboardControl.zCursores = True
        Me.KeyboardControl.zEntradaTexto = False
        Me.KeyboardControl.zEnviarPulsacionToParentOwner = False
        Me.KeyboardControl.zPosicionFija = False
        Me.KeyboardControl.zTitulo = "Descripción Teclado"
        Me.KeyboardControl.zVisualizarTitulo = False
        '
        'CommentPanel
        '
        Me.CommentPanel.BackColor = System.Drawing.Color.White
        Me.CommentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CommentPanel.Controls.Add(Me.NoteLabel3)
        Me.CommentPanel.Controls.Add(Me.NoteLabel2)
        Me.CommentPanel.Controls.Add(Me.NoteLabel1)
        Me.CommentPanel.Controls.Add(Me.Comment3Box)
        Me.CommentPanel.Controls.Add(Me.Label4)
        Me.CommentPanel.Controls.Add(Me.Comment2Box)
        Me.CommentPanel.Controls.Add(Me.Label3)
        Me.CommentPanel.Controls.Add(Me.Comment1Box)
        Me.CommentPanel.Controls.Add(Me.Label2)
        Me.CommentPanel.Location = New System.Drawing.Point(6, 7)
        Me.CommentPanel.Name = "Panel1"
        Me.CommentPanel.Size = New System.Drawing.Size(666, 162)
        Me.CommentPanel.TabIndex = 22
        '
        'Comment3Box
        '
        Me.Comment3Box.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comment3Box.Location = New System.Drawing.Point(184, 100)
        Me.Comment3Box.MaxLength = 40
        Me.Comment3Box.Name = "Co3"
        Me.Comment3Box.Size = New System.Drawing.Size(439, 22)
        Me.Comment3Box.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(41, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 22)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "3 - Comentario"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Comment2Box
        '
        Me.Comment2Box.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comment2Box.Location = New System.Drawing.Point(184, 62)
        Me.Comment2Box.MaxLength = 40
        Me.Comment2Box.Name = "Co2"
        Me.Comment2Box.Size = New System.Drawing.Size(439, 22)
        Me.Comment2Box.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(41, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 22)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "2 - Comentario"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Comment1Box
        '
        Me.Comment1Box.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comment1Box.Location = New System.Drawing.Point(184, 23)
        Me.Comment1Box.MaxLength = 40
        Me.Comment1Box.Name = "Co1"
        Me.Comment1Box.Size = New System.Drawing.Size(439, 22)
        Me.Comment1Box.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(41, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 22)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "1 - Comentario"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(80, 16)
        Me.CancelButton.Name = "FuncionCancelar"
        Me.CancelButton.PressedAppearance = Appearance1
        Me.CancelButton.Size = New System.Drawing.Size(140, 35)
        Me.CancelButton.TabIndex = 51
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(450, 16)
        Me.AcceptButton.Name = "FuncionAceptar"
        Me.AcceptButton.PressedAppearance = appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(140, 35)
        Me.AcceptButton.TabIndex = 50
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'NoteLabel1
        '
        Me.NoteLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoteLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel1.Location = New System.Drawing.Point(184, 125)
        Me.NoteLabel1.Name = "LblNota1"
        Me.NoteLabel1.Size = New System.Drawing.Size(439, 22)
        Me.NoteLabel1.TabIndex = 9
        Me.NoteLabel1.Text = "1"
        Me.NoteLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NoteLabel1.Visible = False
        '
        'NoteLabel2
        '
        Me.NoteLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoteLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel2.Location = New System.Drawing.Point(162, 138)
        Me.NoteLabel2.Name = "LblNota2"
        Me.NoteLabel2.Size = New System.Drawing.Size(439, 22)
        Me.NoteLabel2.TabIndex = 10
        Me.NoteLabel2.Text = "1"
        Me.NoteLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NoteLabel2.Visible = False
        '
        'NoteLabel3
        '
        Me.NoteLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoteLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel3.Location = New System.Drawing.Point(129, 125)
        Me.NoteLabel3.Name = "LblNota3"
        Me.NoteLabel3.Size = New System.Drawing.Size(439, 22)
        Me.NoteLabel3.TabIndex = 11
        Me.NoteLabel3.Text = "1"
        Me.NoteLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NoteLabel3.Visible = False
        '
        'CommentHeaderForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(678, 485)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvComentariosCabecera"
        Me.ShowInTaskbar = False
        Me.Text = "COMENTARIOS CABECERA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.CommentPanel.ResumeLayout(False)
        Me.CommentPanel.PerformLayout()
        CType(Me.Comment3Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comment2Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comment1Box, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents KeyboardControl As CapaUtil.zTecladoTactil
    Friend WithEvents CommentPanel As Windows.Forms.Panel
    Friend WithEvents Comment1Box As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Comment3Box As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents Comment2Box As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoteLabel1 As Windows.Forms.Label
    Friend WithEvents NoteLabel3 As Windows.Forms.Label
    Friend WithEvents NoteLabel2 As Windows.Forms.Label
End Class
