<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntryForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstTextBox As TextBox
    Friend WithEvents SecondTextBox As TextBox
    Friend WithEvents QuantityUpDown As NumericUpDown
    Friend WithEvents FirstLabel As Label
    Friend WithEvents SecondLabel As Label
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents ConfirmButton As Button
    Friend WithEvents StatusLabel As Label
    Friend WithEvents ItemsListBox As ListBox
End Class
