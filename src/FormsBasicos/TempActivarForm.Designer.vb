<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TempActivarForm
    Inherits TouchKeyboardForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Cx2Editor = New CapaUtil.TellaNoEditorTexto()
        Me.Cx1Editor = New CapaUtil.TellaNoEditorTexto()
        Me.Lx1Label = New System.Windows.Forms.Label()
        Me.Cx3Editor = New CapaUtil.TellaNoEditorTexto()
        Me.Cx14Editor = New CapaUtil.TellaNoEditorTexto()
        Me.Cx6Editor = New CapaUtil.TellaNoEditorTexto()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lx2DateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.PanelPpal.SuspendLayout()
        CType(Me.Cx2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cx1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cx3Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cx14Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cx6Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lx2DateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 151)
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(0, 454)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Lx2DateEditor)
        Me.PanelPpal.Controls.Add(Me.Label18)
        Me.PanelPpal.Controls.Add(Me.Label17)
        Me.PanelPpal.Controls.Add(Me.Label16)
        Me.PanelPpal.Controls.Add(Me.Label15)
        Me.PanelPpal.Controls.Add(Me.Cx2Editor)
        Me.PanelPpal.Controls.Add(Me.Cx1Editor)
        Me.PanelPpal.Controls.Add(Me.Lx1Label)
        Me.PanelPpal.Controls.Add(Me.Cx3Editor)
        Me.PanelPpal.Controls.Add(Me.Cx14Editor)
        Me.PanelPpal.Controls.Add(Me.Cx6Editor)
        Me.PanelPpal.Controls.Add(Me.Label13)
        Me.PanelPpal.Controls.Add(Me.Label12)
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Controls.Add(Me.Label1)
        Me.PanelPpal.Size = New System.Drawing.Size(857, 509)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label12, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label13, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx6Editor, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx14Editor, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx3Editor, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx1Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx1Editor, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx2Editor, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label15, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label16, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label17, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label18, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx2DateEditor, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(469, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 14)
        Me.Label18.TabIndex = 197
        Me.Label18.Text = "xxx"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(436, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 14)
        Me.Label17.TabIndex = 196
        Me.Label17.Text = "xxx"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(387, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 14)
        Me.Label16.TabIndex = 195
        Me.Label16.Text = "xxx"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(295, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 14)
        Me.Label15.TabIndex = 194
        Me.Label15.Text = "xxx"
        '
        'Cx2Editor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Me.Cx2Editor.Appearance = Appearance1
        Me.Cx2Editor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cx2Editor.Location = New System.Drawing.Point(436, 24)
        Me.Cx2Editor.MaxLength = 1
        Me.Cx2Editor.Name = "Cx2"
        Me.Cx2Editor.Size = New System.Drawing.Size(25, 27)
        Me.Cx2Editor.TabIndex = 164
        '
        'Cx1Editor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 12.0!
        Me.Cx1Editor.Appearance = Appearance2
        Me.Cx1Editor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cx1Editor.Location = New System.Drawing.Point(295, 24)
        Me.Cx1Editor.MaxLength = 6
        Me.Cx1Editor.Name = "Cx1"
        Me.Cx1Editor.Size = New System.Drawing.Size(89, 27)
        Me.Cx1Editor.TabIndex = 163
        '
        'Lx1Label
        '
        Me.Lx1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx1Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lx1Label.Location = New System.Drawing.Point(387, 24)
        Me.Lx1Label.Name = "Lx1"
        Me.Lx1Label.Size = New System.Drawing.Size(46, 27)
        Me.Lx1Label.TabIndex = 192
        Me.Lx1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cx3Editor
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 12.0!
        Me.Cx3Editor.Appearance = Appearance3
        Me.Cx3Editor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cx3Editor.Location = New System.Drawing.Point(468, 24)
        Me.Cx3Editor.MaxLength = 5
        Me.Cx3Editor.Name = "Cx3"
        Me.Cx3Editor.Size = New System.Drawing.Size(103, 27)
        Me.Cx3Editor.TabIndex = 165
        '
        'Cx14Editor
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Me.Cx14Editor.Appearance = Appearance4
        Me.Cx14Editor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cx14Editor.Location = New System.Drawing.Point(295, 121)
        Me.Cx14Editor.MaxLength = 20
        Me.Cx14Editor.Name = "Cx14"
        Me.Cx14Editor.Size = New System.Drawing.Size(298, 27)
        Me.Cx14Editor.TabIndex = 176
        '
        'Cx6Editor
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 12.0!
        Me.Cx6Editor.Appearance = Appearance5
        Me.Cx6Editor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cx6Editor.Location = New System.Drawing.Point(295, 56)
        Me.Cx6Editor.MaxLength = 60
        Me.Cx6Editor.Name = "Cx6"
        Me.Cx6Editor.Size = New System.Drawing.Size(446, 27)
        Me.Cx6Editor.TabIndex = 168
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(91, 91)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 19)
        Me.Label13.TabIndex = 188
        Me.Label13.Text = "xxx"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(91, 125)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 19)
        Me.Label12.TabIndex = 187
        Me.Label12.Text = "xxx"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(91, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 19)
        Me.Label2.TabIndex = 178
        Me.Label2.Text = "xxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(91, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 19)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "xxx"
        '
        'Lx2DateEditor
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.Lx2DateEditor.Appearance = Appearance6
        Me.Lx2DateEditor.DataFilter = ZFiltroGridFecha1
        Me.Lx2DateEditor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx2DateEditor.Location = New System.Drawing.Point(295, 88)
        Me.Lx2DateEditor.Name = "Lx2"
        Me.Lx2DateEditor.Size = New System.Drawing.Size(116, 27)
        Me.Lx2DateEditor.TabIndex = 198
        '
        'TempActivarForm
        '
        Me.ClientSize = New System.Drawing.Size(857, 509)
        Me.Name = "FormLx_TempActivar"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.Cx2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cx1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cx3Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cx14Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cx6Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lx2DateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Cx2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cx1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Lx1Label As System.Windows.Forms.Label
    Friend WithEvents Cx3Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cx14Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cx6Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lx2DateEditor As CapaUtil.TellaNoEditorFecha
End Class
