' Declares a form class that adds no members of its own to CapaUtil.zFormBase.
Option Strict On

Public Class FormConfigGstock
    Inherits CapaUtil.zFormBase

End Class
