' Declares a public class with one private zClsFoco field, compiled with Option Strict Off so late
' binding and implicit narrowing conversions are allowed.
Option Strict Off

Imports CapaUtil

Public Class ExportAlternativeCodesForm

#Region "Formulario"

    Private focusHandler As zClsFoco

#End Region

End Class
