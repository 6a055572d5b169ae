<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReceivedMessagesForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReadButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MessagesGrid = New CapaUtil.TellaNoGrid()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        CType(Me.MessagesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SendButton)
        Me.PanelPie.Controls.Add(Me.ReadButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 310)
        Me.PanelPie.Size = New System.Drawing.Size(683, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(683, 379)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance6
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(489, 17)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance6
        Me.ExitButton.Size = New System.Drawing.Size(140, 33)
        Me.ExitButton.TabIndex = 53
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'SendButton
        '
        Me.SendButton.Appearance = Appearance10
        Me.SendButton.BackColor = System.Drawing.Color.Transparent
        Me.SendButton.ConHover = True
        Me.SendButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SendButton.Image = Nothing
        Me.SendButton.Location = New System.Drawing.Point(270, 17)
        Me.SendButton.Name = "BtnEnviar"
        Me.SendButton.PressedAppearance = Appearance10
        Me.SendButton.Size = New System.Drawing.Size(140, 33)
        Me.SendButton.TabIndex = 52
        Me.SendButton.Text = "Enviar Mensajes"
        Me.SendButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ReadButton
        '
        Me.ReadButton.Appearance = Appearance11
        Me.ReadButton.BackColor = System.Drawing.Color.Transparent
        Me.ReadButton.ConHover = True
        Me.ReadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ReadButton.Image = Nothing
        Me.ReadButton.Location = New System.Drawing.Point(51, 17)
        Me.ReadButton.Name = "BtnLeer"
        Me.ReadButton.PressedAppearance = Appearance11
        Me.ReadButton.Size = New System.Drawing.Size(140, 33)
        Me.ReadButton.TabIndex = 51
        Me.ReadButton.Text = "Leer Mensaje"
        Me.ReadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.DownButton)
        Me.ContentPanel.Controls.Add(Me.EndButton)
        Me.ContentPanel.Controls.Add(Me.UpButton)
        Me.ContentPanel.Controls.Add(Me.HomeButton)
        Me.ContentPanel.Controls.Add(Me.MessagesGrid)
        Me.ContentPanel.Location = New System.Drawing.Point(12, 9)
        Me.ContentPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ContentPanel.Name = "Panel4"
        Me.ContentPanel.Size = New System.Drawing.Size(658, 293)
        Me.ContentPanel.TabIndex = 38
        '
        'DownButton
        '
        Me.DownButton.Appearance = Appearance1
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(607, 194)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance1
        Me.DownButton.Size = New System.Drawing.Size(40, 40)
        Me.DownButton.TabIndex = 63
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'EndButton
        '
        Me.EndButton.Appearance = Appearance2
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(607, 240)
        Me.EndButton.Name = "BtnFin"
        Me.EndButton.PressedAppearance = Appearance2
        Me.EndButton.Size = New System.Drawing.Size(40, 40)
        Me.EndButton.TabIndex = 62
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'UpButton
        '
        Me.UpButton.Appearance = Appearance3
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(607, 56)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance3
        Me.UpButton.Size = New System.Drawing.Size(40, 40)
        Me.UpButton.TabIndex = 60
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'HomeButton
        '
        Me.HomeButton.Appearance = Appearance4
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(607, 10)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance4
        Me.HomeButton.Size = New System.Drawing.Size(40, 40)
        Me.HomeButton.TabIndex = 59
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'MessagesGrid
        '
        Me.MessagesGrid.ArribaAbajo = False
        Me.MessagesGrid.AsignarLayoutEdicion = False
        Me.MessagesGrid.AsignarLayoutLectura = False
        Me.MessagesGrid.BloquearEdicion = False
        Appearance5.BorderColor = System.Drawing.Color.Black
        Me.MessagesGrid.DisplayLayout.Appearance = Appearance5
        Me.MessagesGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MessagesGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.MessagesGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.MessagesGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance7.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.BorderColor = System.Drawing.SystemColors.Window
        Me.MessagesGrid.DisplayLayout.GroupByBox.Appearance = Appearance7
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.MessagesGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance8
        Me.MessagesGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MessagesGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance9.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance9.BackColor2 = System.Drawing.SystemColors.Control
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
        Me.MessagesGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance9
        Me.MessagesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.MessagesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.MessagesGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.MessagesGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.MessagesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.MessagesGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.MessagesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.MessagesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.MessagesGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.MessagesGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Me.MessagesGrid.DisplayLayout.Override.CardAreaAppearance = Appearance23
        Me.MessagesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.MessagesGrid.DisplayLayout.Override.CellPadding = 0
        Appearance24.BackColor = System.Drawing.SystemColors.Control
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.MessagesGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance24
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Appearance13.BackColor2 = System.Drawing.Color.SlateGray
        Appearance13.ForeColor = System.Drawing.Color.Black
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        Me.MessagesGrid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.MessagesGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance22.BackColor = System.Drawing.Color.Lavender
        Me.MessagesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance22
        Appearance18.BackColor = System.Drawing.Color.Lavender
        Appearance18.ForeColor = System.Drawing.Color.Black
        Me.MessagesGrid.DisplayLayout.Override.RowAppearance = Appearance18
        Me.MessagesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.MessagesGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.MessagesGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance12
        Me.MessagesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.MessagesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.MessagesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.MessagesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.MessagesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.MessagesGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.MessagesGrid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessagesGrid.Location = New System.Drawing.Point(12, 10)
        Me.MessagesGrid.Name = "GridMensajes"
        Me.MessagesGrid.Size = New System.Drawing.Size(584, 270)
        Me.MessagesGrid.TabIndex = 53
        Me.MessagesGrid.Text = "UltraGrid1"
        '
        'FormTpvMensajesHandyRecibidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 379)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvMensajesHandyRecibidos"
        Me.ShowInTaskbar = False
        Me.Text = "MENSAJES RECIBIDOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        CType(Me.MessagesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ContentPanel As Panel
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MessagesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
End Class
