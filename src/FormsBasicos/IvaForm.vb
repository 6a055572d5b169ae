Partial Public Class IvaForm

End Class
