<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PreviewControlsForm
    Inherits AboutForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PreviewPicture As System.Windows.Forms.PictureBox
    Friend WithEvents PreviousButton As CapaRecursos.BotonNaranja
    Friend WithEvents NextButton As CapaRecursos.BotonNaranja
End Class
