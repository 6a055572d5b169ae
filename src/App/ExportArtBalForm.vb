' Declares a form based on CapaUtil.FormBaseVisualConPie; Option Strict Off permits late binding
' and implicit narrowing conversions here.
Option Strict Off
Option Explicit On

Imports CapaDatos.Datos_Exportaciones

Public Class ExportArtBalForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "Declaraciones Locales"

    Private threadValue As Integer
    Private threadFlag As Boolean

#End Region

End Class
