Partial Public Class ComentariosForm

End Class
