' Designer part of this partial form, declaring only its component container.
Option Explicit On

Partial Public Class ImportTeldalinForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "DISENHADOR"

    Private components As System.ComponentModel.IContainer

#End Region

End Class
