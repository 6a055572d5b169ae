<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRichTextViewer
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ContentTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ActionButton As CapaRecursos.BotonNaranja

End Class
