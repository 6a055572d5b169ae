' Adds one private CapaUtil.zClsFoco field to this partial class.
Partial Public Class ExportFamiliesForm
    Private focusManager As CapaUtil.zClsFoco

End Class
