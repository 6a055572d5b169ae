''' <summary>
''' Form type derived from CapaUtil.zFormBase, with no code of its own in this declaration.
''' </summary>
Public Class CentralOrderTemplateForm
    Inherits CapaUtil.zFormBase

End Class
