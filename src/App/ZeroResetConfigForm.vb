' Declares a form class derived from CapaUtil.zFormBase, adding no members here.
Imports System.Windows.Forms
Imports CapaDatos

Public Class ZeroResetConfigForm
    Inherits CapaUtil.zFormBase

End Class
