' Esta clase se utiliza para darla de alta en el sistema las teminales de los distintos tipos de grabadoras
Partial Public Class RecorderConfigForm


End Class
