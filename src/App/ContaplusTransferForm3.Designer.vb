<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContaplusTransferForm3
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TipoDeTraspaso = New CapaUtil.TellaNoEditorOption()
        Me.BuscarRuta = New CapaUtil.TellaNoBotonClick()
        Me.RutaFichero = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FechaFinal = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FechaInicial = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.BuscarFechaFinal = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BuscarFechaInicial = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Historico = New CapaUtil.TellaNoBotonSinFoco()
        Me.Ayuda = New CapaUtil.TellaNoBotonSinFoco()
        Me.Salir = New CapaUtil.TellaNoBotonSinFoco()
        Me.Traspasar = New CapaUtil.TellaNoBotonSinFoco()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TipoDeTraspaso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaFinal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.Historico)
        Me.PanelPie.Controls.Add(Me.Salir)
        Me.PanelPie.Controls.Add(Me.Ayuda)
        Me.PanelPie.Controls.Add(Me.Traspasar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 178)
        Me.PanelPie.Size = New System.Drawing.Size(882, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(882, 247)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TipoDeTraspaso)
        Me.Panel1.Controls.Add(Me.BuscarRuta)
        Me.Panel1.Controls.Add(Me.RutaFichero)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.FechaFinal)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Controls.Add(Me.BuscarFechaFinal)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.BuscarFechaInicial)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(870, 166)
        Me.Panel1.TabIndex = 22
        '
        'TipoDeTraspaso
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.TipoDeTraspaso.Appearance = Appearance1
        Me.TipoDeTraspaso.BackColor = System.Drawing.Color.Transparent
        Me.TipoDeTraspaso.BloquearEdicion = False
        Me.TipoDeTraspaso.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TipoDeTraspaso.CheckedIndex = 0
        Me.TipoDeTraspaso.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Traspaso Sage 50"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Traspaso Contaplus Versión 2013 Release 16"
        Me.TipoDeTraspaso.Items.Add(ValueListItem1)
        Me.TipoDeTraspaso.Items.Add(ValueListItem2)
        Me.TipoDeTraspaso.ItemSpacingVertical = 2
        Me.TipoDeTraspaso.Location = New System.Drawing.Point(581, 26)
        Me.TipoDeTraspaso.Name = "TipoDeTraspaso"
        Me.TipoDeTraspaso.Size = New System.Drawing.Size(275, 48)
        Me.TipoDeTraspaso.TabIndex = 102
        Me.TipoDeTraspaso.Text = "Traspaso Sage 50"
        '
        'BuscarRuta
        '
        Me.BuscarRuta.BackColor = System.Drawing.Color.Transparent
        Me.BuscarRuta.CausesValidation = False
        Me.BuscarRuta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarRuta.Location = New System.Drawing.Point(507, 95)
        Me.BuscarRuta.Name = "BuscarRuta"
        Me.BuscarRuta.Size = New System.Drawing.Size(45, 23)
        Me.BuscarRuta.TabIndex = 100
        Me.BuscarRuta.TabStop = False
        Me.BuscarRuta.Text = ". . ."
        Me.BuscarRuta.UseVisualStyleBackColor = True
        '
        'RutaFichero
        '
        Me.RutaFichero.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RutaFichero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RutaFichero.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RutaFichero.Location = New System.Drawing.Point(100, 95)
        Me.RutaFichero.Name = "RutaFichero"
        Me.RutaFichero.Size = New System.Drawing.Size(401, 23)
        Me.RutaFichero.TabIndex = 86
        Me.RutaFichero.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RutaFichero.Value = Nothing
        Me.RutaFichero.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 23)
        Me.Label5.TabIndex = 85
        Me.Label5.Text = "Ruta Fichero"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FechaFinal
        '
        Me.FechaFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaFinal.Location = New System.Drawing.Point(401, 37)
        Me.FechaFinal.MaxLength = 10
        Me.FechaFinal.Name = "FechaFinal"
        Me.FechaFinal.Size = New System.Drawing.Size(100, 22)
        Me.FechaFinal.TabIndex = 68
        '
        'FechaInicial
        '
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(125, 37)
        Me.FechaInicial.MaxLength = 10
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(100, 22)
        Me.FechaInicial.TabIndex = 67
        '
        'BuscarFechaFinal
        '
        Me.BuscarFechaFinal.BackColor = System.Drawing.Color.Transparent
        Me.BuscarFechaFinal.CausesValidation = False
        Me.BuscarFechaFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarFechaFinal.Location = New System.Drawing.Point(507, 37)
        Me.BuscarFechaFinal.Name = "BuscarFecha2"
        Me.BuscarFechaFinal.Size = New System.Drawing.Size(45, 22)
        Me.BuscarFechaFinal.TabIndex = 72
        Me.BuscarFechaFinal.TabStop = False
        Me.BuscarFechaFinal.Text = ". . ."
        Me.BuscarFechaFinal.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(305, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 22)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Fecha Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BuscarFechaInicial
        '
        Me.BuscarFechaInicial.BackColor = System.Drawing.Color.Transparent
        Me.BuscarFechaInicial.CausesValidation = False
        Me.BuscarFechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarFechaInicial.Location = New System.Drawing.Point(231, 37)
        Me.BuscarFechaInicial.Name = "BuscarFecha1"
        Me.BuscarFechaInicial.Size = New System.Drawing.Size(45, 22)
        Me.BuscarFechaInicial.TabIndex = 70
        Me.BuscarFechaInicial.TabStop = False
        Me.BuscarFechaInicial.Text = ". . ."
        Me.BuscarFechaInicial.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 22)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Fecha Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Historico
        '
        Me.Historico.Appearance = Appearance3
        Me.Historico.BackColor = System.Drawing.Color.Transparent
        Me.Historico.ConHover = True
        Me.Historico.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Historico.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Historico.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.Historico.Image = Nothing
        Me.Historico.Location = New System.Drawing.Point(461, 17)
        Me.Historico.Name = "Historico"
        Me.Historico.PressedAppearance = Appearance3
        Me.Historico.Size = New System.Drawing.Size(152, 33)
        Me.Historico.TabIndex = 100
        Me.Historico.Text = "Histórico"
        Me.Historico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Historico.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'Ayuda
        '
        Me.Ayuda.Appearance = Appearance4
        Me.Ayuda.BackColor = System.Drawing.Color.Transparent
        Me.Ayuda.ConHover = True
        Me.Ayuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Ayuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ayuda.Icono = CapaRecursos.BotonNaranja.IconoBoton.AYUDA
        Me.Ayuda.Image = Nothing
        Me.Ayuda.Location = New System.Drawing.Point(268, 17)
        Me.Ayuda.Name = "Ayuda"
        Me.Ayuda.PressedAppearance = Appearance4
        Me.Ayuda.Size = New System.Drawing.Size(152, 33)
        Me.Ayuda.TabIndex = 97
        Me.Ayuda.Text = "Ayuda"
        Me.Ayuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ayuda.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Salir
        '
        Me.Salir.Appearance = Appearance5
        Me.Salir.BackColor = System.Drawing.Color.Transparent
        Me.Salir.ConHover = True
        Me.Salir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Salir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Salir.Icono = CapaRecursos.BotonNaranja.IconoBoton.SALIR
        Me.Salir.Image = Nothing
        Me.Salir.Location = New System.Drawing.Point(75, 17)
        Me.Salir.Name = "Salir"
        Me.Salir.PressedAppearance = Appearance5
        Me.Salir.Size = New System.Drawing.Size(152, 33)
        Me.Salir.TabIndex = 95
        Me.Salir.Text = "Salir"
        Me.Salir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Salir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Traspasar
        '
        Me.Traspasar.Appearance = Appearance6
        Me.Traspasar.BackColor = System.Drawing.Color.Transparent
        Me.Traspasar.ConHover = True
        Me.Traspasar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Traspasar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Traspasar.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.Traspasar.Image = Nothing
        Me.Traspasar.Location = New System.Drawing.Point(654, 17)
        Me.Traspasar.Name = "Traspasar"
        Me.Traspasar.PressedAppearance = Appearance6
        Me.Traspasar.Size = New System.Drawing.Size(152, 33)
        Me.Traspasar.TabIndex = 96
        Me.Traspasar.Text = "Traspasar"
        Me.Traspasar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Traspasar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'ContaplusTransferForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 247)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormTraspasoContabilidadRemesasHos"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO A CONTAPLUS REMESAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TipoDeTraspaso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaFinal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#Disable Warning IDE1006 ' Estilos de nombres
    Friend WithEvents Panel1 As Panel
    Friend WithEvents FechaFinal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FechaInicial As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents BuscarFechaFinal As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As Label
    Friend WithEvents BuscarFechaInicial As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As Label
    Friend WithEvents RutaFichero As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As Label
    Friend WithEvents Ayuda As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Salir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Traspasar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BuscarRuta As CapaUtil.TellaNoBotonClick
    Friend WithEvents FolderDialog As FolderBrowserDialog
    Friend WithEvents TipoDeTraspaso As CapaUtil.TellaNoEditorOption
    Friend WithEvents Historico As CapaUtil.TellaNoBotonSinFoco
#Enable Warning IDE1006 ' Estilos de nombres
End Class
