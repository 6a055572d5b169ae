Partial Public Class PlantillaTacForm

End Class
