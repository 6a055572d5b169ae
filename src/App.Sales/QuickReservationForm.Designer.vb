Imports CapaDatos
Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class QuickReservationForm
    Inherits FormBaseVisualConPie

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
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil()
        Me.DataPanel = New System.Windows.Forms.Panel()
        Me.TableEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.TableCaption = New System.Windows.Forms.Label()
        Me.GuestCountEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.CustomerButton = New CapaUtil.TellaNoBotonClick()
        Me.EmailEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.EmailCaption = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PhoneEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CustomerNameEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NotesEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RoomEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.RoomCaption = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.DataPanel.SuspendLayout()
        CType(Me.TableEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuestCountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhoneEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerNameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 426)
        Me.PanelPie.Size = New System.Drawing.Size(678, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DataPanel)
        Me.PanelPpal.Controls.Add(Me.TouchKeyboard)
        Me.PanelPpal.Size = New System.Drawing.Size(678, 495)
        Me.PanelPpal.Controls.SetChildIndex(Me.TouchKeyboard, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DataPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'TouchKeyboard
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(6, 180)
        Me.TouchKeyboard.Name = "Teclado"
        Me.TouchKeyboard.Size = New System.Drawing.Size(666, 240)
        Me.TouchKeyboard.TabIndex = 21
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Nothing
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = False
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'DataPanel
        '
        Me.DataPanel.BackColor = System.Drawing.Color.White
        Me.DataPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataPanel.Controls.Add(Me.RoomEditor)
        Me.DataPanel.Controls.Add(Me.RoomCaption)
        Me.DataPanel.Controls.Add(Me.NotesEditor)
        Me.DataPanel.Controls.Add(Me.Label6)
        Me.DataPanel.Controls.Add(Me.TableEditor)
        Me.DataPanel.Controls.Add(Me.TableCaption)
        Me.DataPanel.Controls.Add(Me.GuestCountEditor)
        Me.DataPanel.Controls.Add(Me.CustomerButton)
        Me.DataPanel.Controls.Add(Me.EmailEditor)
        Me.DataPanel.Controls.Add(Me.EmailCaption)
        Me.DataPanel.Controls.Add(Me.Label4)
        Me.DataPanel.Controls.Add(Me.PhoneEditor)
        Me.DataPanel.Controls.Add(Me.Label3)
        Me.DataPanel.Controls.Add(Me.CustomerNameEditor)
        Me.DataPanel.Controls.Add(Me.Label2)
        Me.DataPanel.Location = New System.Drawing.Point(6, 7)
        Me.DataPanel.Name = "Panel1"
        Me.DataPanel.Size = New System.Drawing.Size(666, 167)
        Me.DataPanel.TabIndex = 22
        '
        'TableEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 10.0!
        Me.TableEditor.Appearance = Appearance1
        Me.TableEditor.AutoSize = False
        Me.TableEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TableEditor.Location = New System.Drawing.Point(450, 62)
        Me.TableEditor.MaskInput = "nnn"
        Me.TableEditor.Name = "nMesa"
        Me.TableEditor.Size = New System.Drawing.Size(44, 22)
        Me.TableEditor.TabIndex = 181
        Me.TableEditor.Value = Nothing
        '
        'TableCaption
        '
        Me.TableCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableCaption.Location = New System.Drawing.Point(400, 62)
        Me.TableCaption.Name = "Label5"
        Me.TableCaption.Size = New System.Drawing.Size(44, 22)
        Me.TableCaption.TabIndex = 180
        Me.TableCaption.Text = "Mesa"
        Me.TableCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GuestCountEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 10.0!
        Me.GuestCountEditor.Appearance = Appearance2
        Me.GuestCountEditor.AutoSize = False
        Me.GuestCountEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GuestCountEditor.Location = New System.Drawing.Point(590, 62)
        Me.GuestCountEditor.MaskInput = "nnn"
        Me.GuestCountEditor.Name = "nComensales"
        Me.GuestCountEditor.Size = New System.Drawing.Size(45, 22)
        Me.GuestCountEditor.TabIndex = 179
        Me.GuestCountEditor.Value = Nothing
        '
        'CustomerButton
        '
        Me.CustomerButton.BackColor = System.Drawing.Color.Transparent
        Me.CustomerButton.CausesValidation = False
        Me.CustomerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerButton.Location = New System.Drawing.Point(590, 22)
        Me.CustomerButton.Name = "BtnCliente"
        Me.CustomerButton.Size = New System.Drawing.Size(45, 22)
        Me.CustomerButton.TabIndex = 178
        Me.CustomerButton.TabStop = False
        Me.CustomerButton.Text = ". . ."
        Me.CustomerButton.UseVisualStyleBackColor = False
        '
        'EmailEditor
        '
        Me.EmailEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailEditor.Location = New System.Drawing.Point(140, 101)
        Me.EmailEditor.MaxLength = 40
        Me.EmailEditor.Name = "nMail"
        Me.EmailEditor.Size = New System.Drawing.Size(495, 22)
        Me.EmailEditor.TabIndex = 10
        '
        'EmailCaption
        '
        Me.EmailCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailCaption.Location = New System.Drawing.Point(24, 101)
        Me.EmailCaption.Name = "Label1"
        Me.EmailCaption.Size = New System.Drawing.Size(110, 22)
        Me.EmailCaption.TabIndex = 9
        Me.EmailCaption.Text = "Mail"
        Me.EmailCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(500, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 22)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Comensales"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PhoneEditor
        '
        Me.PhoneEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneEditor.Location = New System.Drawing.Point(140, 62)
        Me.PhoneEditor.MaxLength = 40
        Me.PhoneEditor.Name = "nTelefono"
        Me.PhoneEditor.Size = New System.Drawing.Size(136, 22)
        Me.PhoneEditor.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 22)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Teléfono"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CustomerNameEditor
        '
        Me.CustomerNameEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameEditor.Location = New System.Drawing.Point(140, 23)
        Me.CustomerNameEditor.MaxLength = 40
        Me.CustomerNameEditor.Name = "nNombreCliente"
        Me.CustomerNameEditor.Size = New System.Drawing.Size(444, 22)
        Me.CustomerNameEditor.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 22)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Nombre Cliente"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance3
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(80, 16)
        Me.CancelButton.Name = "FuncionCancelar"
        Me.CancelButton.PressedAppearance = Appearance3
        Me.CancelButton.Size = New System.Drawing.Size(140, 35)
        Me.CancelButton.TabIndex = 51
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance4
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(450, 16)
        Me.AcceptButton.Name = "FuncionAceptar"
        Me.AcceptButton.PressedAppearance = Appearance4
        Me.AcceptButton.Size = New System.Drawing.Size(140, 35)
        Me.AcceptButton.TabIndex = 50
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'NotesEditor
        '
        Me.NotesEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesEditor.Location = New System.Drawing.Point(140, 135)
        Me.NotesEditor.MaxLength = 40
        Me.NotesEditor.Name = "nObservaciones"
        Me.NotesEditor.Size = New System.Drawing.Size(495, 22)
        Me.NotesEditor.TabIndex = 183
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 22)
        Me.Label6.TabIndex = 182
        Me.Label6.Text = "Observaciones"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RoomEditor
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 10.0!
        Me.RoomEditor.Appearance = Appearance5
        Me.RoomEditor.AutoSize = False
        Me.RoomEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RoomEditor.Location = New System.Drawing.Point(349, 62)
        Me.RoomEditor.MaskInput = "nnn"
        Me.RoomEditor.Name = "nSalon"
        Me.RoomEditor.Size = New System.Drawing.Size(45, 22)
        Me.RoomEditor.TabIndex = 185
        Me.RoomEditor.Value = Nothing
        '
        'RoomCaption
        '
        Me.RoomCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoomCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomCaption.Location = New System.Drawing.Point(299, 62)
        Me.RoomCaption.Name = "Label7"
        Me.RoomCaption.Size = New System.Drawing.Size(44, 22)
        Me.RoomCaption.TabIndex = 184
        Me.RoomCaption.Text = "Salón"
        Me.RoomCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QuickReservationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(678, 495)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvReservasRapidasCrear"
        Me.ShowInTaskbar = False
        Me.Text = "DATOS RESERVA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.DataPanel.ResumeLayout(False)
        Me.DataPanel.PerformLayout()
        CType(Me.TableEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuestCountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhoneEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerNameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents CustomerNameEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PhoneEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EmailEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents EmailCaption As System.Windows.Forms.Label
    Friend WithEvents CustomerButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GuestCountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TableEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TableCaption As System.Windows.Forms.Label
    Friend WithEvents RoomEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RoomCaption As System.Windows.Forms.Label
    Friend WithEvents NotesEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
