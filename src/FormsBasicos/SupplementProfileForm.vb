Partial Public Class SupplementProfileForm

End Class
