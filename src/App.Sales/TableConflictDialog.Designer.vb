Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TableConflictDialog
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ReservaXmesa", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripcionSalon")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DiaYHora")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comensales")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodCliente")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ReservationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReservas = New CapaDatos.DsReservas()
        Me.ReservaXmesaUltraGrid = New CapaUtil.TellaNoGrid()
        Me.YesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ConflictLabel = New System.Windows.Forms.Label()
        Me.ConflictPanel = New System.Windows.Forms.Panel()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        CType(Me.ReservationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReservas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservaXmesaUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConflictPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReservationBindingSource
        '
        Me.ReservationBindingSource.DataMember = "ReservaXmesa"
        Me.ReservationBindingSource.DataSource = Me.DsReservas
        '
        'DsReservas
        '
        Me.DsReservas.DataSetName = "DsReservas"
        Me.DsReservas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReservaXmesaUltraGrid
        '
        Me.ReservaXmesaUltraGrid.ArribaAbajo = False
        Me.ReservaXmesaUltraGrid.AsignarLayoutEdicion = False
        Me.ReservaXmesaUltraGrid.AsignarLayoutLectura = False
        Me.ReservaXmesaUltraGrid.BloquearEdicion = False
        Me.ReservaXmesaUltraGrid.DataSource = Me.ReservationBindingSource
        '
        'ReservaXmesaUltraGrid.DisplayLayout
        '
        Me.ReservaXmesaUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn1.AutoEdit = False
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 36
        UltraGridColumn20.AutoEdit = False
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn20.Header.VisiblePosition = 3
        UltraGridColumn20.Hidden = True
        UltraGridColumn2.AutoEdit = False
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.Header.Caption = "Código"
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn2.Width = 71
        UltraGridColumn3.AutoEdit = False
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Width = 41
        UltraGridColumn4.AutoEdit = False
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.Format = "t"
        UltraGridColumn4.Header.Caption = "Hora"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 40
        UltraGridColumn5.AutoEdit = False
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn5.Width = 177
        UltraGridColumn10.AutoEdit = False
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn10.Header.VisiblePosition = 7
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.AutoEdit = False
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn11.Header.VisiblePosition = 8
        UltraGridColumn11.Hidden = True
        UltraGridColumn6.AutoEdit = False
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.Header.Caption = "Pax"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 30
        UltraGridColumn12.AutoEdit = False
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn12.Header.VisiblePosition = 9
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.AutoEdit = False
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.Header.VisiblePosition = 10
        UltraGridColumn13.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 11
        UltraGridColumn21.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn20, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn10, UltraGridColumn11, UltraGridColumn6, UltraGridColumn12, UltraGridColumn13, UltraGridColumn21})
        Me.ReservaXmesaUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ReservaXmesaUltraGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ReservaXmesaUltraGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ReservaXmesaUltraGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.ReservaXmesaUltraGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.ExtendRowSelector
        Me.ReservaXmesaUltraGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ReservaXmesaUltraGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReservaXmesaUltraGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.None
        Me.ReservaXmesaUltraGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReservaXmesaUltraGrid.Location = New System.Drawing.Point(13, 15)
        Me.ReservaXmesaUltraGrid.Name = "ReservaXmesaUltraGrid"
        Me.ReservaXmesaUltraGrid.Size = New System.Drawing.Size(436, 107)
        Me.ReservaXmesaUltraGrid.TabIndex = 1
        '
        'ZBotonSI
        '
        Me.YesButton.Appearance = Appearance2
        Me.YesButton.BackColor = System.Drawing.Color.Transparent
        Me.YesButton.ConHover = True
        Me.YesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.YesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.YesButton.Image = Nothing
        Me.YesButton.Location = New System.Drawing.Point(87, 6)
        Me.YesButton.Name = "ZBotonSI"
        Me.YesButton.PressedAppearance = Appearance2
        Me.YesButton.Size = New System.Drawing.Size(87, 30)
        Me.YesButton.TabIndex = 2
        Me.YesButton.Text = "SI"
        Me.YesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.YesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonNO
        '
        Me.NoButton.Appearance = Appearance1
        Me.NoButton.BackColor = System.Drawing.Color.Transparent
        Me.NoButton.ConHover = True
        Me.NoButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.ninguno
        Me.NoButton.Image = Nothing
        Me.NoButton.Location = New System.Drawing.Point(281, 6)
        Me.NoButton.Name = "ZBotonNO"
        Me.NoButton.PressedAppearance = Appearance1
        Me.NoButton.Size = New System.Drawing.Size(87, 30)
        Me.NoButton.TabIndex = 3
        Me.NoButton.Text = "NO"
        Me.NoButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label1
        '
        Me.ConflictLabel.BackColor = System.Drawing.Color.White
        Me.ConflictLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConflictLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConflictLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ConflictLabel.Location = New System.Drawing.Point(13, 134)
        Me.ConflictLabel.Name = "Label1"
        Me.ConflictLabel.Size = New System.Drawing.Size(436, 36)
        Me.ConflictLabel.TabIndex = 4
        Me.ConflictLabel.Text = "Existe conflicto para la mesa Insertada.¿Desea reservar la mesa de todas formas?"
        Me.ConflictLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.ConflictPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConflictPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConflictPanel.Controls.Add(Me.ButtonPanel)
        Me.ConflictPanel.Controls.Add(Me.ReservaXmesaUltraGrid)
        Me.ConflictPanel.Controls.Add(Me.ConflictLabel)
        Me.ConflictPanel.Location = New System.Drawing.Point(6, 9)
        Me.ConflictPanel.Name = "Panel1"
        Me.ConflictPanel.Size = New System.Drawing.Size(456, 221)
        Me.ConflictPanel.TabIndex = 5
        '
        'Panel2
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonPanel.Controls.Add(Me.NoButton)
        Me.ButtonPanel.Controls.Add(Me.YesButton)
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 176)
        Me.ButtonPanel.Name = "Panel2"
        Me.ButtonPanel.Size = New System.Drawing.Size(454, 43)
        Me.ButtonPanel.TabIndex = 5
        '
        'FormTPVReservasXMesa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(468, 238)
        Me.ControlBox = False
        Me.Controls.Add(Me.ConflictPanel)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimumSize = New System.Drawing.Size(442, 155)
        Me.Name = "FormTPVReservasXMesa"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.ReservationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReservas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservaXmesaUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConflictPanel.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReservationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NoButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DsReservas As CapaDatos.DsReservas
    Friend WithEvents YesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ConflictLabel As System.Windows.Forms.Label
    Friend WithEvents ConflictPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents ReservaXmesaUltraGrid As CapaUtil.TellaNoGrid
End Class
