<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommandPanelForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EditorOption = New CapaUtil.TellaNoEditorOption()
        Me.FirstButtonClick = New CapaUtil.TellaNoBotonClick()
        Me.SecondButtonClick = New CapaUtil.TellaNoBotonClick()
        Me.SuspendLayout()
        '
        'Me
        '
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EditorOption)
        Me.Controls.Add(Me.FirstButtonClick)
        Me.Controls.Add(Me.SecondButtonClick)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Opción"
        '
        'EditorOption
        '
        Me.EditorOption.Location = New System.Drawing.Point(162, 12)
        Me.EditorOption.Name = "EditorOption"
        Me.EditorOption.Size = New System.Drawing.Size(220, 44)
        Me.EditorOption.TabIndex = 1
        '
        'FirstButtonClick
        '
        Me.FirstButtonClick.Location = New System.Drawing.Point(12, 68)
        Me.FirstButtonClick.Name = "FirstButtonClick"
        Me.FirstButtonClick.Size = New System.Drawing.Size(100, 28)
        Me.FirstButtonClick.TabIndex = 2
        Me.FirstButtonClick.Text = "Aceptar"
        Me.FirstButtonClick.Modo = CapaUtil.ModoControl.Aceptar
        '
        'SecondButtonClick
        '
        Me.SecondButtonClick.Location = New System.Drawing.Point(12, 96)
        Me.SecondButtonClick.Name = "SecondButtonClick"
        Me.SecondButtonClick.Size = New System.Drawing.Size(100, 28)
        Me.SecondButtonClick.TabIndex = 3
        Me.SecondButtonClick.Text = "Cancelar"
        Me.SecondButtonClick.Modo = CapaUtil.ModoControl.Cancelar
        '
        'CommandPanelForm
        '
        Me.ClientSize = New System.Drawing.Size(360, 150)
        Me.Name = "CommandPanelForm"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FirstButtonClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents EditorOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents SecondButtonClick As CapaUtil.TellaNoBotonClick
End Class
