Imports CapaUtil

Partial Public Class PedidosProgramadosForm
    Inherits zFormBase
End Class
