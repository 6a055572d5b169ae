Partial Public Class AutomaticClosureConfigForm

End Class
