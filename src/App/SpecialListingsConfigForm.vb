Partial Public Class SpecialListingsConfigForm

End Class
