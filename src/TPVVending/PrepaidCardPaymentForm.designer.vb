Imports Traducciones.Traduc
Imports CapaDatos.cTarjetasPrepago


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrepaidCardPaymentForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents PollTimer As System.Windows.Forms.Timer
    Friend WithEvents ConfirmButton As CapaUtil.BotonTextoImagen
    Friend WithEvents CardPicture As System.Windows.Forms.PictureBox

End Class
