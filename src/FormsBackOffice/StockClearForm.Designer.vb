<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockClearForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LotsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PriceEscandallosCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PriceAgreedCheck = New CapaUtil.TellaNoEditorCheck()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SalesMovementsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 323)
        Me.PanelPie.Size = New System.Drawing.Size(794, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.Label3)
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Size = New System.Drawing.Size(794, 392)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gray
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(782, 227)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "AQUÍ VA LA EXPLICACIÓN DE LO QUE SE VA A BORRAR"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(6, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(782, 31)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "¡¡¡ ATENCIÓN !!!     ¡¡¡ ATENCIÓN !!!     ¡¡¡ ATENCIÓN !!!"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LotsCheck
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.LotsCheck.Appearance = Appearance3
        Me.LotsCheck.BackColor = System.Drawing.Color.Transparent
        Me.LotsCheck.BitAsociado = 0
        Me.LotsCheck.BloquearEdicion = False
        Me.LotsCheck.Location = New System.Drawing.Point(13, 42)
        Me.LotsCheck.Name = "LotesTellaNoEditorCheck"
        Me.LotsCheck.Size = New System.Drawing.Size(250, 25)
        Me.LotsCheck.TabIndex = 4
        Me.LotsCheck.Text = "Borrar los Lotes"
        '
        'PriceEscandallosCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.PriceEscandallosCheck.Appearance = Appearance1
        Me.PriceEscandallosCheck.BackColor = System.Drawing.Color.Transparent
        Me.PriceEscandallosCheck.BitAsociado = 0
        Me.PriceEscandallosCheck.BloquearEdicion = False
        Me.PriceEscandallosCheck.Location = New System.Drawing.Point(505, 42)
        Me.PriceEscandallosCheck.Name = "PreciosEscandallosTellaNoEditorCheck"
        Me.PriceEscandallosCheck.Size = New System.Drawing.Size(250, 25)
        Me.PriceEscandallosCheck.TabIndex = 2
        Me.PriceEscandallosCheck.Text = "Borrar los Precios de los Escandallos"
        '
        'PriceAgreedCheck
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.PriceAgreedCheck.Appearance = Appearance2
        Me.PriceAgreedCheck.BackColor = System.Drawing.Color.Transparent
        Me.PriceAgreedCheck.BitAsociado = 0
        Me.PriceAgreedCheck.BloquearEdicion = False
        Me.PriceAgreedCheck.Location = New System.Drawing.Point(505, 11)
        Me.PriceAgreedCheck.Name = "PreciosPactadosTellaNoEditorCheck"
        Me.PriceAgreedCheck.Size = New System.Drawing.Size(239, 25)
        Me.PriceAgreedCheck.TabIndex = 1
        Me.PriceAgreedCheck.Text = "Borrar los Precios Pactados"
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance4
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(560, 16)
        Me.AcceptButton.Name = "TellaNoBotonSinFoco2"
        Me.AcceptButton.PressedAppearance = Appearance4
        Me.AcceptButton.Size = New System.Drawing.Size(178, 35)
        Me.AcceptButton.TabIndex = 3
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance5
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(55, 16)
        Me.CancelButton.Name = "TellaNoBotonSinFoco1"
        Me.CancelButton.PressedAppearance = Appearance5
        Me.CancelButton.Size = New System.Drawing.Size(178, 35)
        Me.CancelButton.TabIndex = 2
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance6
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(307, 16)
        Me.HelpButton.Name = "Button1"
        Me.HelpButton.PressedAppearance = Appearance6
        Me.HelpButton.Size = New System.Drawing.Size(178, 35)
        Me.HelpButton.TabIndex = 1
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SalesMovementsCheck)
        Me.Panel1.Controls.Add(Me.LotsCheck)
        Me.Panel1.Controls.Add(Me.PriceAgreedCheck)
        Me.Panel1.Controls.Add(Me.PriceEscandallosCheck)
        Me.Panel1.Location = New System.Drawing.Point(6, 236)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(782, 79)
        Me.Panel1.TabIndex = 4
        '
        'SalesMovementsCheck
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.SalesMovementsCheck.Appearance = Appearance7
        Me.SalesMovementsCheck.BackColor = System.Drawing.Color.Transparent
        Me.SalesMovementsCheck.BitAsociado = 0
        Me.SalesMovementsCheck.BloquearEdicion = False
        Me.SalesMovementsCheck.Location = New System.Drawing.Point(13, 11)
        Me.SalesMovementsCheck.Name = "ResumenVentasTellaNoEditorCheck"
        Me.SalesMovementsCheck.Size = New System.Drawing.Size(255, 25)
        Me.SalesMovementsCheck.TabIndex = 6
        Me.SalesMovementsCheck.Text = "Borrar Movimientos de Ventas en Stock"
        '
        'StockClearForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 392)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormBorradorStock"
        Me.ShowInTaskbar = False
        Me.Text = "BORRADOR TOTAL DE STOCK"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PriceEscandallosCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PriceAgreedCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LotsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Panel1 As Panel
    Friend WithEvents SalesMovementsCheck As CapaUtil.TellaNoEditorCheck
End Class
