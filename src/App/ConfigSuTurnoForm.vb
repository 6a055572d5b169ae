''' <summary>
''' Declares a form with no members of its own, inheriting everything from CapaUtil.zFormBase.
''' </summary>
Public Class ConfigSuTurnoForm

    Inherits CapaUtil.zFormBase


End Class
