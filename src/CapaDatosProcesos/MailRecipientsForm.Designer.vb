<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MailRecipientsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtEnvioMail", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mail")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelContent = New System.Windows.Forms.Panel()
        Me.GridRecipients = New CapaUtil.TellaNoGrid()
        Me.MailBindingSource = New System.Windows.Forms.BindingSource()
        Me.DataSetBindingSource = New System.Windows.Forms.BindingSource()
        Me.ReportDataSet = New CapaDatosProcesos.DsInformesPuente()
        Me.LabelHistoryTitle = New System.Windows.Forms.Label()
        Me.ButtonAccept = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonCancel = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonDeleteLine = New CapaRecursos.BotonNaranja()
        Me.LabelRecipient = New System.Windows.Forms.Label()
        Me.EditorNewMail = New CapaUtil.TellaNoEditorTexto()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PanelContent.SuspendLayout()
        CType(Me.GridRecipients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditorNewMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ButtonDeleteLine)
        Me.PanelPie.Controls.Add(Me.ButtonAccept)
        Me.PanelPie.Controls.Add(Me.ButtonCancel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 390)
        Me.PanelPie.Size = New System.Drawing.Size(614, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelContent)
        Me.PanelPpal.Size = New System.Drawing.Size(614, 459)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelContent, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'PanelContent
        '
        Me.PanelContent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelContent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContent.Controls.Add(Me.LabelRecipient)
        Me.PanelContent.Controls.Add(Me.EditorNewMail)
        Me.PanelContent.Controls.Add(Me.GridRecipients)
        Me.PanelContent.Controls.Add(Me.LabelHistoryTitle)
        Me.PanelContent.Location = New System.Drawing.Point(3, 5)
        Me.PanelContent.Name = "Panel1"
        Me.PanelContent.Size = New System.Drawing.Size(608, 382)
        Me.PanelContent.TabIndex = 34
        '
        'GridRecipients
        '
        Me.GridRecipients.ArribaAbajo = False
        Me.GridRecipients.AsignarLayoutEdicion = True
        Me.GridRecipients.AsignarLayoutLectura = False
        Me.GridRecipients.BloquearEdicion = False
        Me.GridRecipients.DataSource = Me.MailBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridRecipients.DisplayLayout.Appearance = Appearance1
        Me.GridRecipients.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 233
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 309
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.GridRecipients.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridRecipients.DisplayLayout.MaxColScrollRegions = 1
        Me.GridRecipients.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.GridRecipients.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridRecipients.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridRecipients.DisplayLayout.Override.HeaderAppearance = Appearance5
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridRecipients.DisplayLayout.Override.RowAlternateAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridRecipients.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridRecipients.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance11
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance2
        Me.GridRecipients.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridRecipients.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridRecipients.Location = New System.Drawing.Point(21, 36)
        Me.GridRecipients.Name = "UG"
        Me.GridRecipients.Size = New System.Drawing.Size(563, 258)
        Me.GridRecipients.TabIndex = 68
        '
        'MailBindingSource
        '
        Me.MailBindingSource.DataMember = "DtEnvioMail"
        Me.MailBindingSource.DataSource = Me.DataSetBindingSource
        '
        'DataSetBindingSource
        '
        Me.DataSetBindingSource.DataSource = Me.ReportDataSet
        Me.DataSetBindingSource.Position = 0
        '
        'ReportDataSet
        '
        Me.ReportDataSet.DataSetName = "DsInformesPuente"
        Me.ReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelHistoryTitle
        '
        Me.LabelHistoryTitle.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHistoryTitle.ForeColor = System.Drawing.Color.Black
        Me.LabelHistoryTitle.Location = New System.Drawing.Point(18, 13)
        Me.LabelHistoryTitle.Name = "Label2"
        Me.LabelHistoryTitle.Size = New System.Drawing.Size(164, 20)
        Me.LabelHistoryTitle.TabIndex = 0
        Me.LabelHistoryTitle.Text = "Histórico direcciones"
        '
        'ButtonAccept
        '
        Me.ButtonAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAccept.Appearance = Appearance6
        Me.ButtonAccept.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAccept.ConHover = True
        Me.ButtonAccept.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonAccept.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAccept.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ButtonAccept.Image = Nothing
        Me.ButtonAccept.Location = New System.Drawing.Point(441, 14)
        Me.ButtonAccept.Name = "Aceptar"
        Me.ButtonAccept.PressedAppearance = Appearance6
        Me.ButtonAccept.Size = New System.Drawing.Size(136, 38)
        Me.ButtonAccept.TabIndex = 7
        Me.ButtonAccept.Text = "Aceptar"
        Me.ButtonAccept.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonAccept.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Appearance = Appearance12
        Me.ButtonCancel.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCancel.ConHover = True
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Icono = CapaRecursos.BotonNaranja.IconoBoton.cancelar
        Me.ButtonCancel.Image = Nothing
        Me.ButtonCancel.Location = New System.Drawing.Point(35, 14)
        Me.ButtonCancel.Name = "Cancelar"
        Me.ButtonCancel.PressedAppearance = Appearance12
        Me.ButtonCancel.Size = New System.Drawing.Size(136, 38)
        Me.ButtonCancel.TabIndex = 6
        Me.ButtonCancel.Text = "Cancelar"
        Me.ButtonCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonCancel.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ButtonDeleteLine
        '
        Me.ButtonDeleteLine.BackColor = System.Drawing.Color.Transparent
        Me.ButtonDeleteLine.ConHover = True
        Me.ButtonDeleteLine.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonDeleteLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeleteLine.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.ButtonDeleteLine.Image = Nothing
        Me.ButtonDeleteLine.Location = New System.Drawing.Point(240, 15)
        Me.ButtonDeleteLine.Name = "btnBorrarLinea"
        Me.ButtonDeleteLine.Size = New System.Drawing.Size(132, 37)
        Me.ButtonDeleteLine.TabIndex = 70
        Me.ButtonDeleteLine.Text = "BORRAR LÍNEA"
        Me.ButtonDeleteLine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRecipient
        '
        Me.LabelRecipient.AutoSize = True
        Me.LabelRecipient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecipient.Location = New System.Drawing.Point(18, 329)
        Me.LabelRecipient.Name = "LblNombre"
        Me.LabelRecipient.Size = New System.Drawing.Size(76, 15)
        Me.LabelRecipient.TabIndex = 69
        Me.LabelRecipient.Text = "Destinatario"
        '
        'EditorNewMail
        '
        Me.EditorNewMail.Location = New System.Drawing.Point(100, 323)
        Me.EditorNewMail.Name = "MailNuevo"
        Me.EditorNewMail.Size = New System.Drawing.Size(484, 27)
        Me.EditorNewMail.TabIndex = 70
        '
        'MailRecipientsForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(614, 459)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "zFormParametrosInformesEnvioMail"
        Me.ShowInTaskbar = False
        Me.Text = " "
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelContent.ResumeLayout(False)
        Me.PanelContent.PerformLayout()
        CType(Me.GridRecipients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditorNewMail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelContent As System.Windows.Forms.Panel
    Friend WithEvents LabelHistoryTitle As System.Windows.Forms.Label
    Friend WithEvents ButtonAccept As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonCancel As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridRecipients As CapaUtil.TellaNoGrid
    Friend WithEvents MailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportDataSet As CapaDatosProcesos.DsInformesPuente
    Friend WithEvents ButtonDeleteLine As CapaRecursos.BotonNaranja
    Friend WithEvents LabelRecipient As Label
    Friend WithEvents EditorNewMail As CapaUtil.TellaNoEditorTexto
End Class
