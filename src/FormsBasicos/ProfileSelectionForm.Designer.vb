<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProfileSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance5 As New Infragistics.Win.Appearance
        Dim Appearance6 As New Infragistics.Win.Appearance
        Dim Appearance1 As New Infragistics.Win.Appearance
        Dim Appearance14 As New Infragistics.Win.Appearance
        Dim Appearance2 As New Infragistics.Win.Appearance
        Dim Appearance3 As New Infragistics.Win.Appearance
        Dim Appearance4 As New Infragistics.Win.Appearance
        Dim Appearance8 As New Infragistics.Win.Appearance
        Dim Appearance7 As New Infragistics.Win.Appearance
        Me.ButtonNone = New CapaUtil.TellaNoBotonClick()
        Me.ButtonAll = New CapaUtil.TellaNoBotonClick()
        Me.ProfilesGrid = New CapaUtil.TellaNoGrid()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ProfilesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 326)
        Me.PanelPie.Size = New System.Drawing.Size(346, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(346, 395)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ButtonNone
        '
        Me.ButtonNone.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNone.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNone.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNone.Image = Nothing
        Me.ButtonNone.Location = New System.Drawing.Point(180, 274)
        Me.ButtonNone.Name = "btn_ninguno"
        Me.ButtonNone.Size = New System.Drawing.Size(35, 32)
        Me.ButtonNone.TabIndex = 86
        Me.ButtonNone.Tag = "2"
        Me.ButtonNone.Text = "N"
        Me.ButtonNone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNone.UseVisualStyleBackColor = True
        '
        'ButtonAll
        '
        Me.ButtonAll.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAll.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonAll.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAll.Image = Nothing
        Me.ButtonAll.Location = New System.Drawing.Point(130, 274)
        Me.ButtonAll.Name = "btn_todo"
        Me.ButtonAll.Size = New System.Drawing.Size(35, 32)
        Me.ButtonAll.TabIndex = 85
        Me.ButtonAll.Tag = "2"
        Me.ButtonAll.Text = "T"
        Me.ButtonAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonAll.UseVisualStyleBackColor = True
        '
        'ProfilesGrid
        '
        Me.ProfilesGrid.ArribaAbajo = False
        Me.ProfilesGrid.AsignarLayoutEdicion = False
        Me.ProfilesGrid.AsignarLayoutLectura = True
        Me.ProfilesGrid.BloquearEdicion = False
        Me.ProfilesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        Me.ProfilesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ProfilesGrid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.ProfilesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ProfilesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.ProfilesGrid.DisplayLayout.Override.RowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Me.ProfilesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance3
        Me.ProfilesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ProfilesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Me.ProfilesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance4.BackColor = System.Drawing.Color.SlateGray
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9!
        Appearance4.ForeColor = System.Drawing.Color.White
        Me.ProfilesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance4
        Me.ProfilesGrid.Location = New System.Drawing.Point(6, 6)
        Me.ProfilesGrid.Name = "ug_perfiles"
        Me.ProfilesGrid.Size = New System.Drawing.Size(322, 262)
        Me.ProfilesGrid.TabIndex = 66
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance8
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(11, 14)
        Me.CancelButton.Name = "btn_cancelar"
        Me.CancelButton.PressedAppearance = Appearance8
        Me.CancelButton.Size = New System.Drawing.Size(138, 38)
        Me.CancelButton.TabIndex = 87
        Me.CancelButton.Tag = "2"
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance7
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(195, 14)
        Me.AcceptButton.Name = "btn_aceptar"
        Me.AcceptButton.PressedAppearance = Appearance7
        Me.AcceptButton.Size = New System.Drawing.Size(138, 38)
        Me.AcceptButton.TabIndex = 88
        Me.AcceptButton.Tag = "2"
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ProfilesGrid)
        Me.Panel1.Controls.Add(Me.ButtonNone)
        Me.Panel1.Controls.Add(Me.ButtonAll)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(334, 314)
        Me.Panel1.TabIndex = 87
        '
        'ProfileSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9!, 18!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(346, 395)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormEscogerPerfiles"
        Me.ShowInTaskbar = False
        Me.Text = "Perfiles de Terminal"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ProfilesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonNone As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonAll As CapaUtil.TellaNoBotonClick
    Friend WithEvents ProfilesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
