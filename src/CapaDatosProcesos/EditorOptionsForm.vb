Partial Public Class EditorOptionsForm

End Class
