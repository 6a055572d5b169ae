Partial Public Class FiscalCoreConfigForm
    Inherits CapaUtil.zFormBase
End Class
