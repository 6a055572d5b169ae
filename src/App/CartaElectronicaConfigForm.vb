' Declares a public class with no members here, and imports namespaces under the aliases infra and
' Recursos.
Imports System.Windows.Forms
Imports CapaDatos
Imports CapaUtil
Imports infra = Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Recursos = My.Resources

Public Class CartaElectronicaConfigForm
End Class
