<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListPickerForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultsListBox As System.Windows.Forms.ListBox
    Friend WithEvents OptionOneRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionTwoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
End Class
