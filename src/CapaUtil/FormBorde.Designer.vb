<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBorde
    Inherits CapaUtil.FormBaseVisualConPie

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.UltraOptionAnchura = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.UltraOptionTrama = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ButtonAceptar = New CapaRecursos.BotonNaranja()
        Me.ButtonCancelar = New CapaRecursos.BotonNaranja()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ButtonColor = New CapaRecursos.BotonNaranja()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UltraOptionAnchura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.UltraOptionTrama, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ButtonCancelar)
        Me.PanelPie.Controls.Add(Me.ButtonAceptar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 316)
        Me.PanelPie.Size = New System.Drawing.Size(352, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel13)
        Me.PanelPpal.Size = New System.Drawing.Size(352, 385)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel13, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel12)
        Me.GroupBox1.Controls.Add(Me.UltraOptionAnchura)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(188, 199)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Anchura"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(10, 48)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(100, 24)
        Me.Panel12.TabIndex = 2
        '
        'UltraOptionAnchura
        '
        Me.UltraOptionAnchura.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionAnchura.CheckedIndex = 0
        Me.UltraOptionAnchura.ItemAppearance = Appearance1
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "SIN"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "1px"
        ValueListItem3.DataValue = CType(2, Short)
        ValueListItem3.DisplayText = "2px"
        ValueListItem4.DataValue = CType(4, Short)
        ValueListItem4.DisplayText = "4px"
        ValueListItem5.DataValue = CType(6, Short)
        ValueListItem5.DisplayText = "6px"
        ValueListItem6.DataValue = CType(8, Short)
        ValueListItem6.DisplayText = "8px"
        Me.UltraOptionAnchura.Items.Add(ValueListItem1)
        Me.UltraOptionAnchura.Items.Add(ValueListItem2)
        Me.UltraOptionAnchura.Items.Add(ValueListItem3)
        Me.UltraOptionAnchura.Items.Add(ValueListItem4)
        Me.UltraOptionAnchura.Items.Add(ValueListItem5)
        Me.UltraOptionAnchura.Items.Add(ValueListItem6)
        Me.UltraOptionAnchura.ItemSpacingVertical = 14
        Me.UltraOptionAnchura.Location = New System.Drawing.Point(116, 15)
        Me.UltraOptionAnchura.Name = "UltraOptionAnchura"
        Me.UltraOptionAnchura.Size = New System.Drawing.Size(70, 175)
        Me.UltraOptionAnchura.TabIndex = 2
        Me.UltraOptionAnchura.Text = "SIN"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(10, 77)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(100, 24)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(10, 106)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(100, 24)
        Me.Panel3.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(10, 135)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(100, 24)
        Me.Panel4.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(10, 165)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(100, 24)
        Me.Panel5.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(10, 19)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(100, 24)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel7)
        Me.GroupBox2.Controls.Add(Me.Panel6)
        Me.GroupBox2.Controls.Add(Me.Panel8)
        Me.GroupBox2.Controls.Add(Me.Panel9)
        Me.GroupBox2.Controls.Add(Me.Panel10)
        Me.GroupBox2.Controls.Add(Me.UltraOptionTrama)
        Me.GroupBox2.Location = New System.Drawing.Point(199, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(135, 199)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Trama"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(6, 61)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(100, 24)
        Me.Panel7.TabIndex = 7
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(6, 33)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(100, 24)
        Me.Panel6.TabIndex = 4
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(6, 89)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(100, 24)
        Me.Panel8.TabIndex = 8
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(6, 117)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(100, 24)
        Me.Panel9.TabIndex = 5
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(6, 146)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(100, 24)
        Me.Panel10.TabIndex = 6
        '
        'UltraOptionTrama
        '
        Me.UltraOptionTrama.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionTrama.CheckedIndex = 0
        Me.UltraOptionTrama.ItemAppearance = Appearance2
        ValueListItem7.DataValue = CType(0, Short)
        ValueListItem7.DisplayText = " "
        ValueListItem8.DataValue = CType(1, Short)
        ValueListItem8.DisplayText = " "
        ValueListItem9.DataValue = CType(2, Short)
        ValueListItem9.DisplayText = " "
        ValueListItem10.DataValue = CType(3, Short)
        ValueListItem10.DisplayText = " "
        ValueListItem11.DataValue = CType(4, Short)
        ValueListItem11.DisplayText = " "
        Me.UltraOptionTrama.Items.Add(ValueListItem7)
        Me.UltraOptionTrama.Items.Add(ValueListItem8)
        Me.UltraOptionTrama.Items.Add(ValueListItem9)
        Me.UltraOptionTrama.Items.Add(ValueListItem10)
        Me.UltraOptionTrama.Items.Add(ValueListItem11)
        Me.UltraOptionTrama.ItemSpacingVertical = 14
        Me.UltraOptionTrama.Location = New System.Drawing.Point(112, 29)
        Me.UltraOptionTrama.Name = "UltraOptionTrama"
        Me.UltraOptionTrama.Size = New System.Drawing.Size(15, 139)
        Me.UltraOptionTrama.TabIndex = 3
        Me.UltraOptionTrama.Text = " "
        '
        'ButtonAceptar
        '
        Me.ButtonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAceptar.ConHover = True
        Me.ButtonAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Boton_Aceptar
        Me.ButtonAceptar.Image = Nothing
        Me.ButtonAceptar.Location = New System.Drawing.Point(210, 14)
        Me.ButtonAceptar.Name = "ButtonAceptar"
        Me.ButtonAceptar.Size = New System.Drawing.Size(120, 39)
        Me.ButtonAceptar.TabIndex = 2
        Me.ButtonAceptar.Text = "Aceptar"
        Me.ButtonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonCancelar
        '
        Me.ButtonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCancelar.ConHover = True
        Me.ButtonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Boton_Cancelar
        Me.ButtonCancelar.Image = Nothing
        Me.ButtonCancelar.Location = New System.Drawing.Point(20, 14)
        Me.ButtonCancelar.Name = "ButtonCancelar"
        Me.ButtonCancelar.Size = New System.Drawing.Size(116, 39)
        Me.ButtonCancelar.TabIndex = 3
        Me.ButtonCancelar.Text = "Cancelar"
        Me.ButtonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonColor
        '
        Me.ButtonColor.BackColor = System.Drawing.Color.Transparent
        Me.ButtonColor.ConHover = True
        Me.ButtonColor.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonColor.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ButtonColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonColor.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.ButtonColor.Image = Nothing
        Me.ButtonColor.Location = New System.Drawing.Point(131, 210)
        Me.ButtonColor.Name = "ButtonColor"
        Me.ButtonColor.Size = New System.Drawing.Size(81, 39)
        Me.ButtonColor.TabIndex = 4
        Me.ButtonColor.Text = "Color"
        Me.ButtonColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(83, 16)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(230, 31)
        Me.Panel11.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 15)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Muestra:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Panel11)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 248)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(329, 53)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.Controls.Add(Me.GroupBox1)
        Me.Panel13.Controls.Add(Me.GroupBox2)
        Me.Panel13.Controls.Add(Me.ButtonColor)
        Me.Panel13.Controls.Add(Me.GroupBox3)
        Me.Panel13.Location = New System.Drawing.Point(6, 6)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(340, 304)
        Me.Panel13.TabIndex = 10
        '
        'FormBorde
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 385)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(310, 340)
        Me.Name = "FormBorde"
        Me.ShowInTaskbar = False
        Me.Text = "Propiedades del Borde"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.UltraOptionAnchura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.UltraOptionTrama, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents UltraOptionAnchura As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents UltraOptionTrama As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents ButtonAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents ButtonCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ButtonColor As CapaRecursos.BotonNaranja
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
End Class
