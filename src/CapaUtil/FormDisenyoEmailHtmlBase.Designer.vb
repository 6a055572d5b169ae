Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDisenyoEmailHtmlBase
    Inherits FormDisenyoHtmlBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDisenyoEmailHtmlBase))
        Me.GroupBoxAsuntoEmail = New System.Windows.Forms.GroupBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.insertarCampoAsociado_asunto = New TellaNoBotonClick()
        Me.asunto = New CapaUtil.BdpWebBrowser()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBoxAsuntoEmail.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GroupBoxAsuntoEmail)
        Me.PanelPpal.Size = New System.Drawing.Size(786, 719)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBoxAsuntoEmail, 0)
        '
        'GroupBoxAsuntoEmail
        '
        Me.GroupBoxAsuntoEmail.Controls.Add(Me.Panel6)
        Me.GroupBoxAsuntoEmail.Controls.Add(Me.asunto)
        Me.GroupBoxAsuntoEmail.Location = New System.Drawing.Point(24, 602)
        Me.GroupBoxAsuntoEmail.Name = "GroupBoxAsuntoEmail"
        Me.GroupBoxAsuntoEmail.Size = New System.Drawing.Size(739, 106)
        Me.GroupBoxAsuntoEmail.TabIndex = 55
        Me.GroupBoxAsuntoEmail.TabStop = False
        Me.GroupBoxAsuntoEmail.Text = "Asunto email"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.insertarCampoAsociado_asunto)
        Me.Panel6.Location = New System.Drawing.Point(650, 24)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(77, 72)
        Me.Panel6.TabIndex = 52
        '
        'insertarCampoAsociado_asunto
        '
        Me.insertarCampoAsociado_asunto.CausesValidation = False
        Me.insertarCampoAsociado_asunto.Image = My.Resources.Resources.old_ico_bd_enlace_32
        Me.insertarCampoAsociado_asunto.Location = New System.Drawing.Point(7, 6)
        Me.insertarCampoAsociado_asunto.Name = "insertarCampoAsociado_asunto"
        Me.insertarCampoAsociado_asunto.Size = New System.Drawing.Size(63, 60)
        Me.insertarCampoAsociado_asunto.TabIndex = 50
        Me.insertarCampoAsociado_asunto.TabStop = False
        Me.insertarCampoAsociado_asunto.UseVisualStyleBackColor = True
        '
        'asunto
        '
        Me.asunto.AllowNavigation = False
        Me.asunto.AllowWebBrowserDrop = False
        Me.asunto.BodyHTML = Nothing
        Me.asunto.ContenidoEditable = True
        Me.asunto.IsDefaultContextMenuEnabled = True
        Me.asunto.Location = New System.Drawing.Point(11, 24)
        Me.asunto.MinimumSize = New System.Drawing.Size(20, 20)
        Me.asunto.Name = "asunto"
        Me.asunto.ScriptErrorsSuppressed = True
        Me.asunto.Scripts = resources.GetString("asunto.Scripts")
        Me.asunto.Size = New System.Drawing.Size(633, 72)
        Me.asunto.TabIndex = 51
        '
        'FormDisenyoEmailHtmlBase
        '
        Me.ClientSize = New System.Drawing.Size(786, 719)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FormDisenyoEmailHtmlBase"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBoxAsuntoEmail.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBoxAsuntoEmail As GroupBox
    Friend WithEvents insertarCampoAsociado_asunto As TellaNoBotonClick
    Friend WithEvents asunto As BdpWebBrowser
    Friend WithEvents Panel6 As Panel
End Class
