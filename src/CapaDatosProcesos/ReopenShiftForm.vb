Imports Infragistics.Shared
Imports System.Windows.Forms
Imports Infragistics.Win
Imports System.Drawing

Partial Public Class ReopenShiftForm

#Region "Propiedades Datos generales"

#End Region
End Class
