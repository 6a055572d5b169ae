<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTexto
    Inherits FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.GroupBoxTexto = New System.Windows.Forms.GroupBox()
        Me.TextBoxTexto = New System.Windows.Forms.TextBox()
        Me.ButtonFuente = New CapaUtil.TellaNoBotonClick()
        Me.GroupBoxAlineacion = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSetAlineacion = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ButtonCambiar = New CapaRecursos.BotonNaranja()
        Me.ButtonSalir = New CapaRecursos.BotonNaranja()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ButtonAplicarYSalir = New CapaRecursos.BotonNaranja()
        Me.GroupBoxMultilinea = New System.Windows.Forms.GroupBox()
        Me.CheckBoxAutomatico = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMultilinea = New System.Windows.Forms.CheckBox()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBoxTexto.SuspendLayout()
        Me.GroupBoxAlineacion.SuspendLayout()
        CType(Me.UltraOptionSetAlineacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxMultilinea.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ButtonAplicarYSalir)
        Me.PanelPie.Controls.Add(Me.ButtonSalir)
        Me.PanelPie.Controls.Add(Me.ButtonCambiar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 254)
        Me.PanelPie.Size = New System.Drawing.Size(418, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GroupBoxMultilinea)
        Me.PanelPpal.Controls.Add(Me.GroupBoxAlineacion)
        Me.PanelPpal.Controls.Add(Me.GroupBoxTexto)
        Me.PanelPpal.Size = New System.Drawing.Size(418, 323)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBoxTexto, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBoxAlineacion, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBoxMultilinea, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'GroupBoxTexto
        '
        Me.GroupBoxTexto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxTexto.Controls.Add(Me.TextBoxTexto)
        Me.GroupBoxTexto.Controls.Add(Me.ButtonFuente)
        Me.GroupBoxTexto.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTexto.Location = New System.Drawing.Point(11, 9)
        Me.GroupBoxTexto.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBoxTexto.MinimumSize = New System.Drawing.Size(396, 66)
        Me.GroupBoxTexto.Name = "GroupBoxTexto"
        Me.GroupBoxTexto.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxTexto.Size = New System.Drawing.Size(396, 134)
        Me.GroupBoxTexto.TabIndex = 36
        Me.GroupBoxTexto.TabStop = False
        Me.GroupBoxTexto.Text = "Texto"
        '
        'TextBoxTexto
        '
        Me.TextBoxTexto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTexto.Location = New System.Drawing.Point(4, 58)
        Me.TextBoxTexto.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBoxTexto.Multiline = True
        Me.TextBoxTexto.Name = "TextBoxTexto"
        Me.TextBoxTexto.Size = New System.Drawing.Size(388, 72)
        Me.TextBoxTexto.TabIndex = 24
        Me.TextBoxTexto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonFuente
        '
        Me.ButtonFuente.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFuente.CausesValidation = False
        Me.ButtonFuente.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFuente.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.ButtonFuente.Location = New System.Drawing.Point(5, 21)
        Me.ButtonFuente.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonFuente.Name = "ButtonFuente"
        Me.ButtonFuente.Size = New System.Drawing.Size(82, 33)
        Me.ButtonFuente.TabIndex = 25
        Me.ButtonFuente.TabStop = False
        Me.ButtonFuente.Text = "Fuente"
        Me.ButtonFuente.UseVisualStyleBackColor = True
        '
        'GroupBoxAlineacion
        '
        Me.GroupBoxAlineacion.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GroupBoxAlineacion.Controls.Add(Me.UltraOptionSetAlineacion)
        Me.GroupBoxAlineacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxAlineacion.Location = New System.Drawing.Point(11, 147)
        Me.GroupBoxAlineacion.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxAlineacion.Name = "GroupBoxAlineacion"
        Me.GroupBoxAlineacion.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxAlineacion.Size = New System.Drawing.Size(396, 46)
        Me.GroupBoxAlineacion.TabIndex = 40
        Me.GroupBoxAlineacion.TabStop = False
        Me.GroupBoxAlineacion.Text = "Alineación"
        '
        'UltraOptionSetAlineacion
        '
        Me.UltraOptionSetAlineacion.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetAlineacion.CheckedIndex = 1
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.UltraOptionSetAlineacion.ItemAppearance = Appearance2
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Izquierda"
        ValueListItem2.DataValue = CType(2, Short)
        ValueListItem2.DisplayText = "Centro"
        ValueListItem3.DataValue = CType(1, Short)
        ValueListItem3.DisplayText = "Derecha"
        Me.UltraOptionSetAlineacion.Items.Add(ValueListItem1)
        Me.UltraOptionSetAlineacion.Items.Add(ValueListItem2)
        Me.UltraOptionSetAlineacion.Items.Add(ValueListItem3)
        Me.UltraOptionSetAlineacion.ItemSpacingHorizontal = 20
        Me.UltraOptionSetAlineacion.Location = New System.Drawing.Point(73, 20)
        Me.UltraOptionSetAlineacion.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraOptionSetAlineacion.Name = "UltraOptionSetAlineacion"
        Me.UltraOptionSetAlineacion.Size = New System.Drawing.Size(250, 19)
        Me.UltraOptionSetAlineacion.TabIndex = 39
        Me.UltraOptionSetAlineacion.Text = "Centro"
        '
        'ButtonCambiar
        '
        Me.ButtonCambiar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonCambiar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCambiar.ConHover = True
        Me.ButtonCambiar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonCambiar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCambiar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aplicar
        Me.ButtonCambiar.Image = Nothing
        Me.ButtonCambiar.Location = New System.Drawing.Point(290, 12)
        Me.ButtonCambiar.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonCambiar.Name = "ButtonCambiar"
        Me.ButtonCambiar.Size = New System.Drawing.Size(112, 43)
        Me.ButtonCambiar.TabIndex = 38
        Me.ButtonCambiar.Text = "Aplicar"
        Me.ButtonCambiar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSalir
        '
        Me.ButtonSalir.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonSalir.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSalir.ConHover = True
        Me.ButtonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ButtonSalir.Image = Nothing
        Me.ButtonSalir.Location = New System.Drawing.Point(15, 12)
        Me.ButtonSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.Size = New System.Drawing.Size(110, 43)
        Me.ButtonSalir.TabIndex = 41
        Me.ButtonSalir.Text = "Salir"
        Me.ButtonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FontDialog1
        '
        Me.FontDialog1.ShowApply = True
        Me.FontDialog1.ShowColor = True
        '
        'ButtonAplicarYSalir
        '
        Me.ButtonAplicarYSalir.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonAplicarYSalir.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAplicarYSalir.ConHover = True
        Me.ButtonAplicarYSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonAplicarYSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAplicarYSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ButtonAplicarYSalir.Image = Nothing
        Me.ButtonAplicarYSalir.Location = New System.Drawing.Point(133, 12)
        Me.ButtonAplicarYSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonAplicarYSalir.Name = "ButtonAplicarYSalir"
        Me.ButtonAplicarYSalir.Size = New System.Drawing.Size(150, 43)
        Me.ButtonAplicarYSalir.TabIndex = 42
        Me.ButtonAplicarYSalir.Text = "Aplicar y Salir"
        Me.ButtonAplicarYSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxMultilinea
        '
        Me.GroupBoxMultilinea.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GroupBoxMultilinea.Controls.Add(Me.CheckBoxAutomatico)
        Me.GroupBoxMultilinea.Controls.Add(Me.CheckBoxMultilinea)
        Me.GroupBoxMultilinea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxMultilinea.Location = New System.Drawing.Point(11, 194)
        Me.GroupBoxMultilinea.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxMultilinea.Name = "GroupBoxMultilinea"
        Me.GroupBoxMultilinea.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxMultilinea.Size = New System.Drawing.Size(396, 45)
        Me.GroupBoxMultilinea.TabIndex = 41
        Me.GroupBoxMultilinea.TabStop = False
        '
        'CheckBoxAutomatico
        '
        Me.CheckBoxAutomatico.AutoSize = True
        Me.CheckBoxAutomatico.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAutomatico.Location = New System.Drawing.Point(235, 15)
        Me.CheckBoxAutomatico.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxAutomatico.Name = "CheckBoxAutomatico"
        Me.CheckBoxAutomatico.Size = New System.Drawing.Size(91, 19)
        Me.CheckBoxAutomatico.TabIndex = 44
        Me.CheckBoxAutomatico.Text = "Automático"
        Me.CheckBoxAutomatico.UseVisualStyleBackColor = True
        '
        'CheckBoxMultilinea
        '
        Me.CheckBoxMultilinea.AutoSize = True
        Me.CheckBoxMultilinea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMultilinea.Location = New System.Drawing.Point(70, 15)
        Me.CheckBoxMultilinea.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxMultilinea.Name = "CheckBoxMultilinea"
        Me.CheckBoxMultilinea.Size = New System.Drawing.Size(80, 19)
        Me.CheckBoxMultilinea.TabIndex = 43
        Me.CheckBoxMultilinea.Text = "Multilínea"
        Me.CheckBoxMultilinea.UseVisualStyleBackColor = True
        '
        'FormTexto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 323)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(430, 280)
        Me.Name = "FormTexto"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Texto"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBoxTexto.ResumeLayout(False)
        Me.GroupBoxTexto.PerformLayout()
        Me.GroupBoxAlineacion.ResumeLayout(False)
        CType(Me.UltraOptionSetAlineacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxMultilinea.ResumeLayout(False)
        Me.GroupBoxMultilinea.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxTexto As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxAlineacion As System.Windows.Forms.GroupBox
    Friend WithEvents UltraOptionSetAlineacion As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ButtonCambiar As CapaRecursos.BotonNaranja
    Friend WithEvents TextBoxTexto As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSalir As CapaRecursos.BotonNaranja
    Friend WithEvents ButtonFuente As CapaUtil.TellaNoBotonClick
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ButtonAplicarYSalir As CapaRecursos.BotonNaranja
    Friend WithEvents GroupBoxMultilinea As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxMultilinea As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutomatico As System.Windows.Forms.CheckBox
End Class
