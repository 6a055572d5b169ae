Partial Public Class RecalcPointsForm

End Class
