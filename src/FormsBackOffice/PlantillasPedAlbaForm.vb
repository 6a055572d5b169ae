Partial Public Class PlantillasPedAlbaForm
    Inherits CapaUtil.zFormBase

End Class
