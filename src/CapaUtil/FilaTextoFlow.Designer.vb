<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FilaTextoFlow
    Inherits System.Windows.Forms.FlowLayoutPanel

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
        Me.components = New System.ComponentModel.Container()
        Me.MenuOpciones = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Expandida = New System.Windows.Forms.ToolStripMenuItem()
        Me.Negrita = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorRojo = New System.Windows.Forms.ToolStripMenuItem()
        Me.Alineacion = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlinearIzquierda = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlinearCentrado = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlinearDerecha = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AsignarCampo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.InsertarLinea = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuprimirLinea = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTipCampoAsociado = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuOpciones.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuOpciones
        '
        Me.MenuOpciones.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Expandida, Me.Negrita, Me.ColorRojo, Me.Alineacion, Me.ToolStripSeparator1, Me.AsignarCampo, Me.ToolStripSeparator2, Me.InsertarLinea, Me.SuprimirLinea})
        Me.MenuOpciones.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Table
        Me.MenuOpciones.Name = "MenuOpciones"
        Me.MenuOpciones.ShowImageMargin = False
        Me.MenuOpciones.Size = New System.Drawing.Size(133, 170)
        '
        'Expandida
        '
        Me.Expandida.Name = "Expandida"
        Me.Expandida.Size = New System.Drawing.Size(132, 22)
        Me.Expandida.Text = "Expandida"
        '
        'Negrita
        '
        Me.Negrita.Name = "Negrita"
        Me.Negrita.Size = New System.Drawing.Size(132, 22)
        Me.Negrita.Text = "Negrita"
        '
        'ColorRojo
        '
        Me.ColorRojo.Name = "ColorRojo"
        Me.ColorRojo.Size = New System.Drawing.Size(132, 22)
        Me.ColorRojo.Text = "Color Rojo"
        '
        'Alineacion
        '
        Me.Alineacion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Alineacion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlinearIzquierda, Me.AlinearCentrado, Me.AlinearDerecha})
        Me.Alineacion.Name = "Alineacion"
        Me.Alineacion.Size = New System.Drawing.Size(132, 22)
        Me.Alineacion.Text = "Alineación"
        '
        'AlinearIzquierda
        '
        Me.AlinearIzquierda.Name = "AlinearIzquierda"
        Me.AlinearIzquierda.ShowShortcutKeys = False
        Me.AlinearIzquierda.Size = New System.Drawing.Size(125, 22)
        Me.AlinearIzquierda.Text = "Izquierda"
        '
        'AlinearCentrado
        '
        Me.AlinearCentrado.Name = "AlinearCentrado"
        Me.AlinearCentrado.Size = New System.Drawing.Size(125, 22)
        Me.AlinearCentrado.Text = "Centro"
        '
        'AlinearDerecha
        '
        Me.AlinearDerecha.Name = "AlinearDerecha"
        Me.AlinearDerecha.Size = New System.Drawing.Size(125, 22)
        Me.AlinearDerecha.Text = "Derecha"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(129, 6)
        '
        'AsignarCampo
        '
        Me.AsignarCampo.Name = "AsignarCampo"
        Me.AsignarCampo.Size = New System.Drawing.Size(132, 22)
        Me.AsignarCampo.Text = "Asignar Campo"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(129, 6)
        '
        'InsertarLinea
        '
        Me.InsertarLinea.Name = "InsertarLinea"
        Me.InsertarLinea.Size = New System.Drawing.Size(132, 22)
        Me.InsertarLinea.Text = "Insertar Línea"
        '
        'SuprimirLinea
        '
        Me.SuprimirLinea.Name = "SuprimirLinea"
        Me.SuprimirLinea.Size = New System.Drawing.Size(132, 22)
        Me.SuprimirLinea.Text = "Suprimir Línea"
        '
        'ToolTipCampoAsociado
        '
        Me.ToolTipCampoAsociado.AutomaticDelay = 0
        '
        'FilaTextoFlow
        '
        Me.MenuOpciones.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents MenuOpciones As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AlinearIzquierda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlinearCentrado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlinearDerecha As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents Expandida As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ColorRojo As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents Alineacion As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents AsignarCampo As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents InsertarLinea As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents SuprimirLinea As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTipCampoAsociado As System.Windows.Forms.ToolTip
    Private WithEvents Negrita As System.Windows.Forms.ToolStripMenuItem

End Class
