''' <summary>
''' Form state holding a private confirmation flag and a CheckedListBox reference.
''' </summary>
Public Class CheckedListSelectorForm

    Private _confirmed As Boolean
    Private _sourceList As System.Windows.Forms.CheckedListBox

End Class
